Namespace tienda_Sql
''' <summary>The advanced report (btnFormReportAdvance, registered in App): FormAdvReport.</summary>
Friend Class FormReportAdvance
    Inherits FormAdvReport
End Class
End Namespace
