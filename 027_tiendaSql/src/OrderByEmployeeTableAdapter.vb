Imports System.Globalization

Namespace DORVOLIO.vb.Report
''' <summary>
''' The queries of the employees' commission report (FormEmployeeComisions3ed), as SQL text for
''' dgv填充数据并翻译: the checked-out orders of a date range with their employee's totals (ETotal) and
''' commissions (ECTotal). The dates and the employee number are typed values before they join the text.
''' </summary>
Public NotInheritable Class OrderByEmployeeTableAdapter

    Private Shared Function 条件(Date1 As Date, Date2 As Date) As String
        Return "(Orders.Status = N'已结账') AND (Orders.OrderDate BETWEEN '" & Date1.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture) &
            "' AND '" & Date2.ToString("yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture) & "')"
    End Function

    Private Shared Function 推销员(EmployeeID As String) As String
        Return " AND (Orders.EmployeeID = " & Integer.Parse(EmployeeID.Trim(), CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture) & ")"
    End Function

    Private Const 合计 As String = "COUNT(Orders.OrderID) AS Orders, SUM(Orders.SubTotal) AS SubTotal, SUM(Orders.ETotal) AS ETotal, SUM(Orders.ECTotal) AS ECTotal"

    ''' <summary>The employee's orders, each with what the customer still owes of it (NeedPay).</summary>
    Public Shared Function EmployeeComisions3edOne(Date1 As Date, Date2 As Date, EmployeeID As String) As String
        Return "SELECT Orders.OrderID, Orders.OrderDate, Orders.CustomerID, Customers.CompanyName, Orders.SubTotal, " &
            "Orders.SubTotal - ISNULL(Orders.Receivd, 0) AS NeedPay, Orders.ETotal, Orders.ECTotal " &
            "FROM Orders LEFT OUTER JOIN Customers ON Orders.CustomerID = Customers.CustomerID " &
            "WHERE " & 条件(Date1, Date2) & 推销员(EmployeeID) & " ORDER BY Orders.OrderID"
    End Function

    ''' <summary>The employee's totals.</summary>
    Public Shared Function EmployeeComisions3edOneTotal(Date1 As Date, Date2 As Date, EmployeeID As String) As String
        Return "SELECT Config.UserID, Orders.EmployeeID, " & 合计 & " FROM Orders LEFT OUTER JOIN Config ON Orders.EmployeeID = Config.EmployeeID " &
            "WHERE " & 条件(Date1, Date2) & 推销员(EmployeeID) & " GROUP BY Config.UserID, Orders.EmployeeID"
    End Function

    ''' <summary>Each employee's totals.</summary>
    Public Shared Function EmployeeComisions3edTotal(Date1 As Date, Date2 As Date) As String
        Return "SELECT Config.UserID, Orders.EmployeeID, " & 合计 & " FROM Orders LEFT OUTER JOIN Config ON Orders.EmployeeID = Config.EmployeeID " &
            "WHERE " & 条件(Date1, Date2) & " GROUP BY Config.UserID, Orders.EmployeeID ORDER BY Config.UserID"
    End Function

    ''' <summary>The totals of all employees together.</summary>
    Public Shared Function EmployeeComisions3edGranTotal(Date1 As Date, Date2 As Date) As String
        Return "SELECT " & 合计 & " FROM Orders WHERE " & 条件(Date1, Date2)
    End Function
End Class
End Namespace
