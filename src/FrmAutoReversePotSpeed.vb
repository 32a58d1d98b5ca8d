Option Strict Off
Option Explicit On

Imports System
Friend Class FrmAutoReversePotSpeed
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As FrmAutoReversePotSpeed
	Private Shared m_InitializingDefInstance As Boolean
	
	<System.STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(New FrmAutoReversePotSpeed())
	End Sub
	
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' Set only while DefInstance is constructing, so that construction becomes the default
			' instance.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	Public Shared Property DefInstance() As FrmAutoReversePotSpeed
		Get
			' A disposed form is replaced by a new one rather than returned.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New FrmAutoReversePotSpeed()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As FrmAutoReversePotSpeed)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub FrmAutoReversePotSpeed_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' VXM and VxmFilter stay Nothing until this runs, so the button depends on Load having
		' happened.
		InitMain()
	End Sub
	
	Private Sub FrmAutoReversePotSpeed_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		EndMain()
	End Sub
	
	Private Sub CmdExampleRun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdExampleRun.Click
		'This sub creates the commands that program and then executes
		'  AutoReverse with Potentiometer Set Speed
		Dim Commands As String
		
		'Setup output commands:
		Commands = "F,PM-0,A1M4,S1M-13,I1M1200,I1M-1200,rsm"
		
		'Auto format and output to form
		With Me
			.TxtCommandsSent.Text = VxmFilter.AutoFormatCommands(Commands, 1)
			' Send the formatted text read back from the box, so the controller receives exactly
			' what is shown.
			Commands = .TxtCommandsSent.Text
		End With
		
		With VXM
			
			'Open com1 port with 9600 baud
			.PortOpen(1, 9600)
			
			'Bring driver online
			VXM.BringOnline()
			
			'Run commands
			.SendCommandsToPort(Commands)
			
			'Bring driver offline
			VXM.BringOffline()
			
			'Close com port (don't care about return)
			.PortClose()
		End With
	End Sub
End Class
