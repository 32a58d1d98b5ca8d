Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Module ModCommon
	
	'pointer to the vxm object
	Public VXM As ClsDriverVxm
	
	'Object that filters commands
	Public VxmFilter As ClsVxmCommands
	
	'time delays used throughout the program
	Public Pause As ClsTimeDelay
	
	''' <summary>
	''' Must run before VXM or VxmFilter is used; both DLLs are loaded from the VB6.GetPath folder.
	''' </summary>
	Public Sub InitMain()
		'load objects
		VXM = New ClsDriverVxm
		VxmFilter = New ClsVxmCommands
		Pause = New ClsTimeDelay
		
		'load the driver with the proper driver
		VXM.LoadDriver(VB6.GetPath() & "\Velmex VXM Serial Driver.dll")
		
		'load vxm commands
		VxmFilter.LoadDll(VB6.GetPath() & "\Velmex VXM Commands.dll")
	End Sub
	
	''' <summary>
	''' The unload calls go through these objects, so they must come before setting them to Nothing.
	''' </summary>
	Public Sub EndMain()
		
		'unload driver
		VXM.UnLoadDriver()
		
		'unload the commands object
		VxmFilter.UnLoadDll()
		
		'destroy objects
		VXM = Nothing
		VxmFilter = Nothing
		Pause = Nothing
	End Sub
	
End Module
