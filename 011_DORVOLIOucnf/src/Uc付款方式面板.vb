''' <summary>
''' Public class whose declaration here adds no fields, methods or behavior.
''' </summary>
Public Class Uc付款方式面板

End Class
