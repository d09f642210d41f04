Namespace tienda_Sql
''' <summary>The salesmen's settings (btnFormSeller, registered in App): FormLoginJson, "推销员登录APP设置/折扣组/折扣类型".</summary>
Friend Class FormSeller
    Inherits FormLoginJson
End Class
End Namespace
