Imports System.Globalization
Imports System.Runtime.CompilerServices

Namespace DORVOLIO
''' <summary>
''' Dates kept as text (a product's expiry date in ProductName4, an import's expiry column): the
''' product editors and the sale read them with TransStrToDateTime.
''' </summary>
Public Module DateTimeExtensions
    Private ReadOnly 格式 As String() = {"yyyyMMdd", "yyyy-MM-dd", "yyyy/MM/dd", "yyyy.MM.dd", "dd/MM/yyyy", "dd-MM-yyyy", "dd.MM.yyyy", "d/M/yyyy", "yyyy-M-d"}

    ''' <summary>The date the text holds (its own formats, then the culture's); Nothing (1/1/0001) when it holds none.</summary>
    <Extension>
    Public Function TransStrToDateTime(ByVal text As String) As Date
        Dim d As Date
        Dim s = If(text, "").Trim()
        If Date.TryParseExact(s, 格式, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse Date.TryParse(s, d) Then Return d
        Return Nothing
    End Function
End Module
End Namespace
