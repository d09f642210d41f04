Namespace tienda_Sql
''' <summary>
''' The scale of a screen's texts at this machine's DPI (ModuleMain.dpirate, 1 at 96 DPI):
''' SetControlTextByDPI sets the fonts with it (FormCashtor).
''' </summary>
Public Class FontSizeDPI
    Public Rate As Single = CSng(If(dpirate > 0, dpirate, 1))

    ''' <summary>The designer's font size at this scale.</summary>
    Public Function Size(designSize As Single) As Single
        Return designSize * Rate
    End Function
End Class
End Namespace
