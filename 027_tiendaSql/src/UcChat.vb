Namespace tienda_Sql
''' <summary>
''' One message of the online chat (FormChatOnline): its text in LabelMsg, set to the right for the
''' messages sent and to the left for those received.
''' </summary>
Public Class UcChat
    Inherits UserControl

    Friend WithEvents LabelMsg As New Label With {.Dock = DockStyle.Fill, .AutoEllipsis = True}

    Public Sub New()
        Height = 40
        Controls.Add(LabelMsg)
    End Sub
End Class
End Namespace
