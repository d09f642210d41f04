''' <summary>
''' The program-wide members the print server's A4 form calls: its folders, the sale amount format
''' and a log file.
''' </summary>
Public Module ModuleMain

    ''' <summary>The folder of the program (the report templates sit below it, under Order\).</summary>
    Public AppPath As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)

    ''' <summary>The temporary folder; printed pages go to its temp subfolder.</summary>
    Public AppTempPath As String = My.Computer.FileSystem.SpecialDirectories.Temp & "\RennonoPOS"

    ''' <summary>An amount with as many decimals as the MainSaleDiamelBits setting asks for.</summary>
    Public Function FormatNumber_SaleDiamelBits(ByVal value As Object) As String
        Return FormatNumber(CDbl(value), CInt(手撸控件.设置项.MainSaleDiamelBits))
    End Function

    ''' <summary>Adds a dated line to log.txt in AppTempPath; a log that cannot be written is skipped.</summary>
    Public Sub Log(ByVal msg As String, ByVal tag As String)
        Try
            My.Computer.FileSystem.CreateDirectory(AppTempPath)
            My.Computer.FileSystem.WriteAllText(AppTempPath & "\log.txt", Now & "  " & tag & " " & msg & vbCrLf, True)
        Catch ex As Exception
        End Try
    End Sub
End Module
