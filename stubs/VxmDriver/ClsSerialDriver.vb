Option Strict Off
Option Explicit On

' Stand-in for the controller maker's serial driver DLL: port N is the file "COM" & N in the
' current folder. Each member answers 1 when it did the work, 0 when the port can't be opened or
' isn't open, and throws nothing.
Public Class ClsSerialDriver
	
	'the open port
	Private Port As System.IO.FileStream
	
	Public Function PortOpen(ByVal ComPort As Integer, ByVal BaudRate As Integer) As Integer
		'open the port's file for writing; a pseudo-terminal has no baud rate
		Try
			Port = New System.IO.FileStream("COM" & ComPort, System.IO.FileMode.Open, System.IO.FileAccess.Write)
			PortOpen = 1
		Catch
			PortOpen = 0
		End Try
	End Function
	
	Public Function SendCommandsToPort(ByVal Commands As String) As Integer
		If Port Is Nothing Then Return 0
		'write the text's bytes
		Dim Bytes() As Byte = System.Text.Encoding.ASCII.GetBytes(Commands)
		Try
			Port.Write(Bytes, 0, Bytes.Length)
			Port.Flush()
			SendCommandsToPort = 1
		Catch
			SendCommandsToPort = 0
		End Try
	End Function
	
	Public Function PortClose() As Integer
		If Port Is Nothing Then Return 0
		'close the port's file
		Port.Close()
		Port = Nothing
		PortClose = 1
	End Function
	
End Class
