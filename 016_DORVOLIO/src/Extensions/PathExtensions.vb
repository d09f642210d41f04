Imports System.IO
Imports System.Runtime.CompilerServices

Namespace Extensions
    Public Module PathExtensions
        ''' <summary>
        ''' Creates the folder of a path when it is missing: the path itself, or the folder it
        ''' sits in when it names a file. Returns the path.
        ''' </summary>
        <Extension>
        Public Function CreatePathIfNotExists(path As String, Optional isFile As Boolean = True) As String
            Dim dir As String = If(isFile, IO.Path.GetDirectoryName(path), path)
            If Not String.IsNullOrEmpty(dir) AndAlso Not Directory.Exists(dir) Then Directory.CreateDirectory(dir)
            Return path
        End Function
    End Module
End Namespace
