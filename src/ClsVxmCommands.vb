Option Strict Off
Option Explicit On

Friend Class ClsVxmCommands
	
	'commands object loaded from the commands DLL
	Private Filter As Object
	
	Public Sub LoadDll(ByVal DllPath As String)
		'load the DLL and create its commands object
		Filter = Activator.CreateInstance(System.Reflection.Assembly.LoadFrom(DllPath).GetExportedTypes()(0))
	End Sub
	
	Public Sub UnLoadDll()
		'let the commands object go
		Filter = Nothing
	End Sub
	
	Public Function AutoFormatCommands(ByVal Commands As String, ByVal CommandsPerLine As Integer) As String
		AutoFormatCommands = Filter.AutoFormatCommands(Commands, CommandsPerLine)
	End Function
	
End Class
