Namespace tienda_Sql
' The module's values that the customer screens hand to the sale and to each other.
Partial Module ModuleMain
    ''' <summary>
    ''' Set by FormCustomerPay when a payment is posted back to the debt list of a return: the next
    ''' sale saved (FormOrders) writes the customer log with ReturnToXXStr and clears both.
    ''' </summary>
    Friend ReturnToXX退至欠款单据 As Boolean

    ''' <summary>The customer log line of that payment, written by the next sale saved.</summary>
    Friend ReturnToXXStr As String = ""

    ''' <summary>The VIP card number that the customer screen hands to FormCusVIP.</summary>
    Friend CustomerVIP As String = ""
End Module
End Namespace
