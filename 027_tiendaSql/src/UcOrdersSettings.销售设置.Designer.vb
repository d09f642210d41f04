Namespace tienda_Sql
Partial Public Class UcOrdersSettings
    Inherits System.Windows.Forms.UserControl

#Region "销售设置"
#End Region
End Class
End Namespace
