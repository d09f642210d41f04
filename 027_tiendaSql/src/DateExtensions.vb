Imports System.Runtime.CompilerServices

Namespace tienda_Sql
    ''' <summary>The bounds of a day, for the reports' date ranges.</summary>
    Public Module DateExtensions
        ''' <summary>The day at 00:00:00.</summary>
        <Extension()>
        Public Function FirstSecond(d As Date) As Date
            Return d.Date
        End Function

        ''' <summary>The day at 23:59:59.</summary>
        <Extension()>
        Public Function LastSecond(d As Date) As Date
            Return d.Date.AddDays(1).AddSeconds(-1)
        End Function
    End Module
End Namespace
