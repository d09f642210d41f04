Namespace tienda_Sql
''' <summary>
''' The mail service's reply to an uploaded attachment (FormSentMail): the name it keeps the file
''' under, and its message.
''' </summary>
Public Class EmailWithFile
    Public Property [error] As String
    Public Property filename As String
End Class
End Namespace
