''' <summary>
''' Declares entry points into the native GetDiskSerial.dll together with a structure that one of
''' them fills by reference. Each function takes a drive number as a Short and a string passed by
''' reference as a VB-style string. GetIdeDiskInfo returns an Integer and writes a whole DiskInfo,
''' while the single-field functions return a String or a Short. DiskInfo holds three fixed-length
''' strings of 20, 40 and 8 characters, embedded inline, followed by four Integer fields. The order
''' and sizes of these fields set the memory layout handed to the native code, so reordering them or
''' changing a SizeConst alters what gets read back.
''' </summary>
Module HDiskInfo

	Public Structure DiskInfo
		<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=20)> Public SerialNumber As String
		<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=40)> Public ModelNumber As String
		<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=8)> Public RevisionNo As String
		Public BufferSize As Integer
		Public Cylinders As Integer
		Public Heads As Integer
		Public Sectors As Integer
	End Structure
	
	Public Declare Function GetIdeDiskInfo Lib "GetDiskSerial.dll" Alias "GetIdeDiskInfo" (ByVal DriveNo As Short, ByRef DiskInfo As DiskInfo, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As Integer
	Public Declare Function GetSerialNumber Lib "GetDiskSerial.dll" Alias "GetSerialNumber" (ByVal DriveNo As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As String
	Public Declare Function GetModelNumber Lib "GetDiskSerial.dll" Alias "GetModelNumber" (ByVal DriveNo As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As String
	Public Declare Function GetRevisionNo Lib "GetDiskSerial.dll" Alias "GetRevisionNo" (ByVal DriveNo As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As String
	Public Declare Function GetBufferSize Lib "GetDiskSerial.dll" Alias "GetBufferSize" (ByVal DriveNo As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As Short
	Public Declare Function GetCylinders Lib "GetDiskSerial.dll" Alias "GetCylinders" (ByVal DriveNo As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As Short
	Public Declare Function GetHeads Lib "GetDiskSerial.dll" Alias "GetHeads" (ByVal DriveNo As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As Short
	Public Declare Function GetSectors Lib "GetDiskSerial.dll" Alias "GetSectors" (ByVal DriveNo As Short, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef sRegNumber As String) As Short
	
End Module
