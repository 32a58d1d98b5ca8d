Option Strict Off
Option Explicit On

Friend Class ClsDriverVxm
	
	'driver object loaded from the serial driver DLL
	Private Driver As Object
	
	Public Sub LoadDriver(ByVal DriverPath As String)
		'load the DLL and create its driver
		Driver = Activator.CreateInstance(System.Reflection.Assembly.LoadFrom(DriverPath).GetExportedTypes()(0))
	End Sub
	
	Public Sub UnLoadDriver()
		'let the driver go
		Driver = Nothing
	End Sub
	
	Public Function PortOpen(ByVal ComPort As Integer, ByVal BaudRate As Integer) As Integer
		PortOpen = Driver.PortOpen(ComPort, BaudRate)
	End Function
	
	Public Sub SendCommandsToPort(ByVal Commands As String)
		Driver.SendCommandsToPort(Commands)
	End Sub
	
	Public Function PortClose() As Integer
		PortClose = Driver.PortClose()
	End Function
	
	Public Sub BringOnline()
		'on-line mode, echo off
		SendCommandsToPort("F")
	End Sub
	
	Public Sub BringOffline()
		'quit on-line mode
		SendCommandsToPort("Q")
	End Sub
	
End Class
