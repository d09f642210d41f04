''' <summary>
''' Declares a public class whose body here holds no members or behavior.
''' </summary>
Public Class Uc单据税务面板

End Class
