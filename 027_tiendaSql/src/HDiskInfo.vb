' Binds to native functions in GetDiskSerial.dll that read IDE disk details for a drive number,
' each also taking a registration string. GetIdeDiskInfo fills a whole DiskInfo in one call; the
' other functions each return a single field.
Imports System.Runtime.InteropServices

Namespace tienda_Sql
Module HDiskInfo

  ''' <summary>
  ''' DiskInfo is passed by reference so the native side writes its fields back into the caller's
  ''' structure.
  ''' </summary>
  Public Declare Function GetIdeDiskInfo Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByRef DiskInfo As DiskInfo, ByVal sRegNumber As String) As Integer

  Public Declare Function GetSerialNumber Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByVal sRegNumber As String) As String

  Public Declare Function GetModelNumber Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByVal sRegNumber As String) As String

  Public Declare Function GetRevisionNo Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByVal sRegNumber As String) As String

  Public Declare Function GetBufferSize Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByVal sRegNumber As String) As Short

  Public Declare Function GetCylinders Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByVal sRegNumber As String) As Short

  Public Declare Function GetHeads Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByVal sRegNumber As String) As Short

  Public Declare Function GetSectors Lib "GetDiskSerial.dll" (ByVal DriveNo As Short, ByVal sRegNumber As String) As Short

  ''' <summary>
  ''' Laid out as inline fixed strings of 20, 40 and 8 characters, then four Integers; field order
  ''' and sizes must match what the native function writes.
  ''' </summary>
  Public Structure DiskInfo
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=20)> Dim SerialNumber As String
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=40)> Dim ModelNumber As String
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=8)> Dim RevisionNo As String
    Dim BufferSize As Integer
    Dim Cylinders As Integer
    Dim Heads As Integer
    Dim Sectors As Integer
  End Structure
End Module
End Namespace
