Option Strict Off
Option Explicit On

' Stand-in for the controller maker's commands DLL: formats commands only.
Public Class ClsCommandFormatter
	
	Public Function AutoFormatCommands(ByVal Commands As String, ByVal CommandsPerLine As Integer) As String
		Dim Parts() As String = Split(Commands, ",")
		Dim i As Integer
		
		'trim each command, a comma after all but the last, CommandsPerLine to a line
		AutoFormatCommands = ""
		For i = 0 To UBound(Parts)
			AutoFormatCommands &= Trim(Parts(i))
			If i < UBound(Parts) Then
				AutoFormatCommands &= ","
				If (i + 1) Mod CommandsPerLine = 0 Then AutoFormatCommands &= vbCrLf
			End If
		Next
	End Function
	
End Class
