Imports System.IO

''' <summary>
''' 009's ESC/POS printer (DORVOLIO.Services.Printer) under the name Class_ESC_POS calls it by,
''' with the file a share printer is printed from and the call that takes a preview flag.
''' </summary>
Public Class Printer_ESC_POS
    Inherits DORVOLIO.Services.Printer

    Public Shared PrnfilePath As String = Path.Combine(Path.GetTempPath(), "prnfile.txt")

    Public Overloads Shared Function ESC_POS_Write(ByVal strOutputData As String, ByVal printer As String, ByVal PRINT_PREVIEW As Boolean) As String
        If PRINT_PREVIEW Then
            MsgBox(strOutputData)
            Return "OK"
        End If
        Return ESC_POS_Write(strOutputData, printer)
    End Function
End Class
