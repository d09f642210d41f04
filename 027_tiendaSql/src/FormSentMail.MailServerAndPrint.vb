Namespace tienda_Sql
Partial Public Class FormSentMail

    ''' <summary>The mail service, behind the setting Hosts:mailservice.example (this machine when none is set).</summary>
    Private Shared ReadOnly Property 邮件服务器 As String
        Get
            Return "https://" & DORVOLIO.Services.Connector.主机("mailservice.example")
        End Get
    End Property

    ''' <summary>Prints the order on A4 (打印功能.打印A4), which also saves its PDF while PublicReportAutoExpPDF is set.</summary>
    Private Shared Sub 打印A4(流水号 As String)
        打印功能.打印A4(流水号)
    End Sub
End Class
End Namespace
