Namespace tienda_Sql
''' <summary>
''' Gives a new product a short scale code (FormProductDetails, FormProductEditor20): the smallest
''' number from 1 that no product uses as its code, shown in LinkLabel1; OK hands it back.
''' </summary>
Public Class FormProductFruta
    Inherits System.Windows.Forms.Form

    Friend WithEvents LinkLabel1 As New LinkLabel With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font(SystemFonts.DefaultFont.FontFamily, 20)}
    Friend WithEvents OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}

    Public Sub New()
        Text = "PLU"
        ClientSize = New Size(220, 120)
        StartPosition = FormStartPosition.CenterParent
        Controls.Add(LinkLabel1)
        Controls.Add(OK_Button)
        AcceptButton = OK_Button
    End Sub

    Private Sub FormProductFruta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim used As New HashSet(Of String)
        Dim dt = Global.DORVOLIO.vb.MsSQL.GetData("SELECT UserCode FROM Products WHERE LEN(UserCode) <= 5")
        If dt IsNot Nothing Then
            For Each r As DataRow In dt.Rows
                used.Add(Convert.ToString(r(0)).Trim())
            Next
        End If
        Dim n = 1
        Do While used.Contains(n.ToString())
            n += 1
        Loop
        LinkLabel1.Text = n.ToString()
    End Sub
End Class
End Namespace
