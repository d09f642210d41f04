''' <summary>
''' Declares the public class Form3, which holds no members or behavior.
''' </summary>
Public Class Form3

End Class
