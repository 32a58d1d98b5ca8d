Option Strict Off
Option Explicit On

' Stand-in for the VB6 compatibility library, which can't be had here: GetPath only.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
	Friend Module ModVb6
		
		'folder of the running program, with no trailing separator, like VB6's App.Path
		Public Function GetPath() As String
			GetPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(System.IO.Path.DirectorySeparatorChar)
		End Function
		
	End Module
End Namespace
