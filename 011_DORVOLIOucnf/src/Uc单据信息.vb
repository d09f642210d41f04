''' <summary>
''' Declares the public class Uc单据信息, which defines no members here.
''' </summary>
Public Class Uc单据信息

End Class
