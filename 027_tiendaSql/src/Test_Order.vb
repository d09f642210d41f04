' Drives the order form as a scripted test: it opens FormOrders, focuses the details grid, then
' types random in-stock product codes and quantities as keystrokes until their total value reaches
' 100. InputCodes only builds sale objects and returns True, and that result goes into the
' returned message.
Imports System
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports DORVOLIO
Imports DORVOLIO.API.AddorderLine
Imports DORVOLIO.API.FFTable
Imports DORVOLIO.EN
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models
Imports TinyPinyin
Namespace tienda_Sql
Public Class Test_Order

    Function InputCodes() As Boolean
        Dim [Static] As 销售静态变量 = 销售静态变量.Create()
        Dim 销售 As New 销售
        Dim opts = New 销售Optons With {.销售 = 销售, .静态 = [Static]}
        Return True
    End Function
    ''' <summary>
    ''' 测试批量录入
    ''' </summary>
    ''' <returns></returns>
    Async Function Batch() As Task(Of String)
        Dim MSG = $"处理输入Code : {InputCodes()}"
        Dim oldv = My.Settings.Quantity
        ' The previous setting is kept in oldv and written back after the keystrokes.
        My.Settings.Quantity = True
        FormOrders.Show()
        Await Task.Delay(200)
        Dim Conut = 10
        Dim f = FormOrders.Order_DetailsDataGridView
        f.Focus()
        f.CurrentCell = f.Item(1, 0)
        Threading.Thread.Sleep(100)
        Dim ran = New Random
        ' Starting at -100 makes the loop stop once the entered lines total at least 100, e.g. 3
        ' units at 40 give 20.
        Dim MoneySum As Decimal = -100
        Dim dt = GetData($"select top {Conut} Usercode,UnitPrice,UnitsInStock from  [Products] where UnitsInStock>0 order by newid()", False)
        For Each r As DataRowView In dt.DefaultView
            Dim Code = r("Usercode").ToString
            ' The upper bound is exclusive, so stock 5 gives 1 to 4, and large stock gives at most
            ' 49.
            Dim qty = ran.Next(1, If(Convert.ToInt32(r("UnitsInStock")) > 50, 50, Convert.ToInt32(r("UnitsInStock"))))
            SendKeys.SendWait(Code)
            SendKeys.SendWait("{Enter}")
            SendKeys.SendWait(qty.ToString)
            SendKeys.SendWait("{Enter}")
            MoneySum += qty * Convert.ToDecimal(r("UnitPrice"))
            If MoneySum >= 0 Then
                Exit For
            End If

        Next
        SendKeys.SendWait("{Enter}")
        My.Settings.Quantity = oldv
        Return MSG
    End Function

End Class
End Namespace
