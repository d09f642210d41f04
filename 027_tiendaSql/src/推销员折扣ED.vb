' Computes the salesperson (ED) discount and the discount-group (DG) or customer discount for rows
' of the order grid, using rates stored as JSON in the Config and Categories tables. 刷新推销员折扣ED率
' loads the employee's rate into the shared _静态 object. The calculation methods read that object,
' so the rate must be loaded before they run. The Friend entry points run work on background
' threads whose Start_ methods marshal onto the grid's UI thread with Invoke before touching any
' cell. Results go into the Discount_Orders and EDiscount cells, and totals are requested through
' Event执行.
Imports DORVOLIO

Namespace tienda_Sql
Public Class 推销员折扣ED
    Implements I销售流程

    ''' <summary>
    ''' Shared sale state. EDG1 and EDInc1 are written by 刷新推销员折扣ED率 and read by 计算推销员折扣, while DG
    ''' and dto_customer feed 计算折扣组.
    ''' </summary>
    Public Property _静态 As 销售静态变量 Implements I销售流程._静态
    Public Property _销售 As 销售 Implements I销售流程._销售


    Public Event Event执行 As I销售流程.Event执行EventHandler Implements I销售流程.Event执行

    Public Event Event执行Invoke As I销售流程.Event执行InvokeEventHandler Implements I销售流程.Event执行Invoke
    Public Event Event屏幕回显信息 As I销售流程.Event屏幕回显信息EventHandler Implements I销售流程.Event屏幕回显信息

    Sub New(ByVal 销售Optons As 销售Optons)
        _销售 = 销售Optons.销售
        _静态 = 销售Optons.静态
    End Sub


    Friend Sub 刷新推销员折扣ED率(EmployeeID As String)
        全局调试.Log($"刷新推销员折扣ED率:EmployeeID {EmployeeID}", "", DORVOLIO.Enums.调试级别.错误)
        ' Reads the EDG key from the employee's Config JSON. Doubling apostrophes keeps the ID
        ' inside its N'' literal. An empty or non-numeric result resets both fields in the Else
        ' branch.
        Dim ED率_ As String = sql_quiry1("SELECT dbo.fn_parsejson(fjson, N'EDG') AS EDG1 FROM  [Config] where  datalength(fjson)>0 and [EmployeeID]=N'" & Replace(EmployeeID, "'", "''") & "'", True, False)
        If IsNumeric(ED率_) Then
            _静态.EDG1 = CInt(ED率_)
            ' EDInc is queried only when EDG was numeric. In 计算推销员折扣 it decides whether the larger
            ' of the ED rate and the row discount is taken, instead of combining or replacing
            ' them.
            Dim Discount As String = sql_quiry1("SELECT dbo.fn_parsejson(fjson, N'EDInc') AS EDG1 FROM  [Config] where  datalength(fjson)>0 and [EmployeeID]=N'" & Replace(EmployeeID, "'", "''") & "'", True, False) '字库利润折扣ED率
            If Discount.Length > 0 Then
                ' CBool accepts True/False text or a number. Any other non-empty text throws here,
                ' after EDG1 has already been set.
                _静态.EDInc1 = CBool(Discount)
            Else
                _静态.EDInc1 = False
            End If

        Else
            _静态.EDG1 = 0
            _静态.EDInc1 = False  '字库利润折扣ED率
        End If


    End Sub


    ''' <summary>
    ''' 折扣组，ED，
    ''' </summary>
    ''' <param name="同步"></param>
    Friend Sub 推销员折扣ED计算接口(Optional 同步 As Boolean = False)
        ' Nothing is recalculated until the sale has finished loading.
        If Not _销售.loadok Then Exit Sub
        全局调试.Log($"推销员折扣ED计算接口 ", "", DORVOLIO.Enums.调试级别.错误)
        ' The synchronous path runs Start_ on the caller's thread, and Start_ still marshals to
        ' the grid thread when needed, so both paths end on the UI thread.
        If 同步 Then
            Start_委托_推销员折扣ED计算()
        Else
            Dim t1 As New System.Threading.Thread(AddressOf Start_委托_推销员折扣ED计算)
            t1.IsBackground = True
            t1.Start()
        End If

    End Sub


    Friend Sub 单行折扣组_DG_ED_CUS验证并使用接口(ByVal i As Integer, Optional 刷新折扣组 As Boolean = False)
        全局调试.Log($"单行折扣组_DG_ED_CUS验证并使用接口:ROW {i}", "", DORVOLIO.Enums.调试级别.错误)
        Try
            Dim t As New System.Threading.Thread(AddressOf Start_委托_单行折扣组_DG_ED_CUS验证并使用)
            t.IsBackground = True
            ' Thread.Start takes a single Object, so the row index and the flag travel as an array
            ' that Start_委托_单行折扣组_DG_ED_CUS验证并使用 unpacks.
            t.Start(New Object() {i, 刷新折扣组})
        Catch ex As Exception
            ' A failure to start the thread is logged only when DebugDispSQL is on; otherwise it
            ' is silent.
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try

    End Sub

    Friend Sub 计算单行ED折扣接口(i As Integer)
        全局调试.Log($"计算单行ED折扣接口:ROW {i}", "", DORVOLIO.Enums.调试级别.错误)
        Try
            Dim t As New System.Threading.Thread(AddressOf Start_委托_计算单行ED折扣)
            t.IsBackground = True
            ' The row index travels boxed as Object and is converted back in Start_委托_计算单行ED折扣.
            t.Start(i)
        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub


    Private Delegate Sub 委托_推销员折扣ED计算()
    Private Sub Start_委托_推销员折扣ED计算()
        Try
            If Me Is Nothing OrElse Not Form_Ordering Then Exit Sub
            ' The thread simply ends if the grid is missing or disposed, rather than invoking on
            ' it.
            If _销售.单据DGV Is Nothing OrElse _销售.单据DGV.IsDisposed Then Exit Sub
            If _销售.单据DGV.InvokeRequired Then
                Dim d As New 委托_推销员折扣ED计算(AddressOf 推销员折扣ED计算)
                ' Invoke blocks this worker until 推销员折扣ED计算 has finished on the UI thread.
                Me._销售.单据DGV.Invoke(d)
            Else
                推销员折扣ED计算()
            End If

        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub


    Private Sub 推销员折扣ED计算()
        _销售._log.sale(_销售.OrderIDTextBox.Text, $"{PCNameAndUid()}刷新推销员折扣组:" & _静态.EDG1, Convert.ToDecimal(_销售.SubtotalLabel1.Text))

        If _静态.EDG1 > 0 Then
            ' The notice is shown only when an employee rate is active.
            MsgBoxDS("刷新推销员折扣组", "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", True, "")
        End If
        RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.刷新折扣组_ED后, "推销员折扣ED计算")
        ' Stores the current rate and flag on the order row. EDInc1 is concatenated as its text
        ' form, True or False.
        SQL_quiry1(" UPDATE Orders SET ED=" & _静态.EDG1 & ",EDInc=N'" & _静态.EDInc1 & "' WHERE ([OrderID] = N'" & Replace(_销售.OrderIDTextBox.Text, "'", "''") & "')", True, False) '推销员折扣不重算
        ' With a single grid row, both the loop and the totals event are skipped.
        If _销售.单据DGV.RowCount = 1 Then Exit Sub

        Dim i As Integer
        Dim EDiscount As Decimal = 0
        ' Tells other code that totals are being rebuilt. Row exceptions are caught inside the
        ' loop, so a failing row cannot leave the flag set.
        _销售.isBusy_计算合计 = True

        For i = 0 To _销售.单据DGV.RowCount - 1
            Dim c = _销售.单据DGV.Rows(i).Cells
            Try
                If c("BarCode_Orders").IsNull Then
                    ' The first row without a barcode ends the pass, so rows after it keep their
                    ' old EDiscount.
                    Exit For
                End If

                Dim D As Decimal = c("Discount_Orders").ToDecimal(0)
                EDiscount = 计算推销员折扣(D, c("BarCode_Orders").Value.ToString(), c("UserCode_Orders").Value.ToString())
                ModuleMain.设置CELL(c("EDiscount"), EDiscount, False, False)

            Catch ex As Exception
                Config_log(ex.Message)
            End Try

        Next

        _销售.isBusy_计算合计 = False
        ' Totals are recomputed once, after all rows, not once per row.
        RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.计算合计_1BD, 0)
    End Sub

    ''' <summary>
    ''' Returns 0 when no branch assigns a value, which happens when OrdersEmpDtoForce is on and no
    ''' usable category rate is found. With EDG1 = 2 the JSON key read is EDG2. The product is
    ''' matched by barcode or user code, and only the first matching category row is used.
    ''' </summary>
    Public Function 计算推销员折扣(ByVal Discount_Orders As Decimal, BarCode_Orders As String, ByVal UserCode_Orders As String) As Decimal
        计算推销员折扣 = 0
        Try
            Dim dataEmployeesED As String = Nothing
            If _静态.EDG1 > 0 Then
                Dim r As String = ModuleMain.SQL_quiry1($"SELECT top 1 Categories.fjson  FROM Categories INNER JOIN Products ON Categories.CategoryID = Products.CategoryID where  datalength(Categories.fjson)>0 And  Products.CategoryID  Is Not null And (Products.BarCode=N'{Replace(BarCode_Orders, "'", "''")}' or Products.BarCode=N'{Replace(UserCode_Orders, "'", "''")}')", False, False)
                dataEmployeesED = DORVOLIO.Tools.解释JSON(r, $"EDG{_静态.EDG1}")

            End If

            ' Let D be the row discount and E the category value. With EDInc1 the larger of the
            ' two wins: D=10, E=15 gives 15, and D=20, E=15 gives 20. With OrdersEmpDtoForce on, E
            ' is taken even when it is smaller.
            If _静态.EDG1 > 0 AndAlso _静态.EDInc1 Then
                '折扣和EDG相加
                If IsNumeric(dataEmployeesED) AndAlso My.Settings.OrdersEmpDtoForce = True Then
                    计算推销员折扣 = CInt(dataEmployeesED)
                ElseIf IsNumeric(dataEmployeesED) AndAlso CInt(dataEmployeesED) > Discount_Orders Then
                    计算推销员折扣 = CInt(dataEmployeesED)
                Else
                    ' Reached when E is not numeric, or when force is off and E is not larger than
                    ' D.
                    If My.Settings.OrdersEmpDtoForce = False Then
                        计算推销员折扣 = Discount_Orders '利润折扣不生效
                    End If
                End If

                ' Leaving here keeps the non-EDInc rules below from also applying.
                Exit Function
            ElseIf _静态.EDG1 > 0 Then
                ' UseEDx compounds the two rates: D=10, E=20 gives 100 - 90*80/100 = 28. Without
                ' UseEDx, E replaces D when force is off. With force on, the two are added, so
                ' D=10, E=20 gives 30.
                If IsNumeric(dataEmployeesED) AndAlso My.Settings.UseEDx Then
                    计算推销员折扣 = 100 - ((100 - Discount_Orders) * (100 - CInt(dataEmployeesED))) / 100
                    Exit Function
                ElseIf IsNumeric(dataEmployeesED) AndAlso My.Settings.OrdersEmpDtoForce = False Then
                    计算推销员折扣 = CInt(dataEmployeesED)
                    Exit Function
                ElseIf IsNumeric(dataEmployeesED) Then
                    计算推销员折扣 = (Discount_Orders + CInt(dataEmployeesED))
                    Exit Function
                Else
                    ' When E is not usable, D is kept unless OrdersEmpDtoForce is on, in which
                    ' case the result stays 0.
                    If My.Settings.OrdersEmpDtoForce = False Then
                        计算推销员折扣 = Discount_Orders '利润折扣不生效
                    End If
                End If
            Else
                '折扣不生效
                If My.Settings.OrdersEmpDtoForce = False Then
                    计算推销员折扣 = Discount_Orders '利润折扣不生效
                End If
            End If

        Catch ex As Exception
            ' Errors go to the caller. The full pass logs them per row, while the single-row paths
            ' let them reach the Start_ handler through Invoke.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' When DG is set, the category's DG&lt;n&gt; value replaces the row discount if it is numeric,
    ''' and the customer discount is not considered. Otherwise a non-zero dto_customer acts as a
    ''' floor: D=5 with customer 10 gives 10, and D=15 keeps 15.
    ''' </summary>
    Public Function 计算折扣组(ByVal Discount_Orders As Decimal, BarCode_Orders As String, ByVal UserCode_Orders As String) As Decimal
        Try

            If CInt(_静态.DG) > 0 Then
                Dim R As String = ModuleMain.SQL_quiry1($"SELECT dbo.fn_parsejson(Categories.fjson, N'DG{_静态.DG}')  FROM Categories INNER JOIN Products ON Categories.CategoryID = Products.CategoryID where  datalength(Categories.fjson)>0 and  Products.CategoryID  is not null and (Products.BarCode=N'{Replace(BarCode_Orders, "'", "''")}' or Products.BarCode=N'{Replace(UserCode_Orders, "'", "''")}')", False, False)

                If IsNumeric(R) Then
                    Discount_Orders = CInt(R)
                End If
            ElseIf _静态.dto_customer <> 0 AndAlso Discount_Orders = 0 Then
                Discount_Orders = _静态.dto_customer
            ElseIf _静态.dto_customer <> 0 AndAlso _静态.dto_customer < Discount_Orders Then

            ElseIf _静态.dto_customer <> 0 AndAlso _静态.dto_customer > Discount_Orders Then
                Discount_Orders = _静态.dto_customer

            End If

        Catch ex As Exception

        End Try
        ' Any exception is swallowed, and the discount is returned as it stood.
        Return Discount_Orders
    End Function


    Private Delegate Sub 委托_计算单行ED折扣(i As Integer)
    Private Sub Start_委托_计算单行ED折扣(i As Object)
        Try
            If Me Is Nothing OrElse Not Form_Ordering Then Exit Sub
            If _销售.单据DGV Is Nothing OrElse _销售.单据DGV.IsDisposed Then Exit Sub
            If _销售.单据DGV.InvokeRequired Then
                Dim d As New 委托_计算单行ED折扣(AddressOf 计算单行ED折扣)
                Me._销售.单据DGV.Invoke(d, New Object() {i})
            Else
                计算单行ED折扣(Convert.ToInt32(i))
            End If

        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub
    Private Sub 计算单行ED折扣(i As Integer)
        Dim c = _销售.单据DGV.Rows(i).Cells

        Dim D As Decimal = c("Discount_Orders").ToDecimal(0)

        Dim EDiscount = 计算推销员折扣(D, c("BarCode_Orders").Value.ToString(), c("UserCode_Orders").Value.ToString())
        ModuleMain.设置CELL(c("EDiscount"), EDiscount, False, False)

        ' Unlike the full pass, this single-row recalculation raises the totals event itself.
        RaiseEvent Event执行(DORVOLIO.Enums.销售Handler.计算合计_1BD, 0)
    End Sub

    Private Delegate Sub 委托_单行折扣组_DG_ED_CUS验证并使用(ByVal i As Integer, 刷新折扣组 As Boolean)
    Private Sub Start_委托_单行折扣组_DG_ED_CUS验证并使用(arr As Object)
        Try
            If Me Is Nothing OrElse Not Form_Ordering Then Exit Sub
            If _销售.单据DGV Is Nothing OrElse _销售.单据DGV.IsDisposed Then Exit Sub
            Dim a As Object() = CType(arr, Object())
            ' Unpacks the array built in 单行折扣组_DG_ED_CUS验证并使用接口: the index comes first and the
            ' flag second.
            Dim i As Integer = Convert.ToInt32(a(0))
            Dim 刷新折扣组 As Boolean = Convert.ToBoolean(a(1))

            If _销售.单据DGV.InvokeRequired Then
                Dim d As New 委托_单行折扣组_DG_ED_CUS验证并使用(AddressOf 单行折扣组_DG_ED_CUS验证并使用)
                Me._销售.单据DGV.Invoke(d, New Object() {i, 刷新折扣组})
            Else
                单行折扣组_DG_ED_CUS验证并使用(i, 刷新折扣组)
            End If

        Catch ex As Exception
            If My.Settings.DebugDispSQL Then Config_log(DsDebug("") & vbCrLf & ex.Message, True, 0)
        End Try
    End Sub
    Private Sub 单行折扣组_DG_ED_CUS验证并使用(RowID As Integer, Optional 刷新折扣组 As Boolean = False)
        ' A row index of -1 is ignored, so no cell is touched.
        If RowID = -1 Then
            Exit Sub
        End If

        Dim c = _销售.单据DGV.Rows(RowID).Cells

        Dim D As Decimal = c("Discount_Orders").ToDecimal(0)
        '  将DG率也判断一次，然后赋予折扣，然后计算ED，  EDiscount
        If 刷新折扣组 Then
            ' With the flag set, the group or customer discount is applied first, so ED is
            ' calculated from the updated D.
            D = 计算折扣组(D, c("BarCode_Orders").ToString_(""), c("UserCode_Orders").ToString_(""))
        End If
        Dim EDiscount As Decimal = 计算推销员折扣(D, c("BarCode_Orders").ToString_(""), c("UserCode_Orders").ToString_(""))

        ' Both cells are written back, including Discount_Orders when it is unchanged. No totals
        ' event is raised here.
        ModuleMain.设置CELL(c("Discount_Orders"), D, False, False)
        ModuleMain.设置CELL(c("EDiscount"), EDiscount, False, False)
    End Sub

End Class
End Namespace
