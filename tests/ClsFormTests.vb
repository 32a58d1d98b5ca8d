Option Strict Off
Option Explicit On

Imports Xunit
Public Class ClsFormTests
	
	'the example's seven commands, one a line, as the box shows them
	Private Const Shown As String = "F," & vbCrLf & "PM-0," & vbCrLf & "A1M4," & vbCrLf & "S1M-13," & vbCrLf & "I1M1200," & vbCrLf & "I1M-1200," & vbCrLf & "rsm"
	
	<Fact> Public Sub StartLoadsBothDllsAndCloseUnloadsThem()
		Dim Frm As New FrmAutoReversePotSpeed
		
		'start: Load runs InitMain
		Frm.Show()
		Assert.NotNull(VXM)
		Assert.NotNull(VxmFilter)
		Assert.NotNull(Pause)
		
		'close: Closing runs EndMain
		Frm.Close()
		Assert.Null(VXM)
		Assert.Null(VxmFilter)
		Assert.Null(Pause)
	End Sub
	
	<Fact> Public Sub RunExampleShowsAndSendsCommands()
		Dim Frm As New FrmAutoReversePotSpeed
		
		'an empty file stands for COM1
		System.IO.File.WriteAllText("COM1", "")
		Try
			Frm.Show()
			Frm.CmdExampleRun.PerformClick()
			Assert.Equal(Shown, Frm.TxtCommandsSent.Text)
			Assert.Equal("F" & Shown & "Q", System.IO.File.ReadAllText("COM1"))
		Finally
			Frm.Close()
			System.IO.File.Delete("COM1")
		End Try
	End Sub
	
	<Fact> Public Sub RunExampleWithNoPortStillShowsCommands()
		Dim Frm As New FrmAutoReversePotSpeed
		
		'no COM1: the port can't be opened
		System.IO.File.Delete("COM1")
		Frm.Show()
		Frm.CmdExampleRun.PerformClick()
		Assert.Equal(Shown, Frm.TxtCommandsSent.Text)
		Frm.Close()
	End Sub
	
End Class
