Imports System.Runtime.CompilerServices

Namespace tienda_Sql
    ''' <summary>The bounds of a day at the times a report's time pickers give (FormAdvReport).</summary>
    Partial Module DateExtensions
        ''' <summary>The day at the time of day of time (the report's start time).</summary>
        <Extension()>
        Public Function FirstSecond(d As Date, time As Date) As Date
            Return d.Date + time.TimeOfDay
        End Function

        ''' <summary>The day at the time of day of time (the report's end time).</summary>
        <Extension()>
        Public Function LastSecond(d As Date, time As Date) As Date
            Return d.Date + time.TimeOfDay
        End Function
    End Module
End Namespace
