' A partial form class that handles the order-detail grid. When the RemoteSQL setting and a menu
' option are both on, it can export the grid rows as tab-separated text, with a unit price looked
' up through FreeSql, to the clipboard and a remote-send dialog. Before checkout it checks the
' grid and fills in missing user codes. UserCode列表 gathers the codes that the export query filters
' on. Dispose follows the standard designer pattern.
Imports DORVOLIO
Imports DORVOLIO.Models.Dto
Imports FreeSql
Imports Magicodes.ExporterAndImporter.Excel
Imports Newtonsoft.Json


Namespace tienda_Sql
Partial Public Class FormOrders
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms


    Private Sub 输出到远程订单()

        Try

            ' The whole export runs only when both conditions hold. Any exception in the outer Try
            ' is swallowed, so a failure just ends the export quietly.
            If My.Settings.RemoteSQL AndAlso 出票类型为调货单进价售价为空ToolStripMenuItem.Checked Then

                ' A new builder replaces the previous export text, so each run starts empty.
                Me._销售.ExporteTXT = New System.Text.StringBuilder()

                Dim bex = UserCode列表

                ' One query fetches the prices for every code in the grid. A product matches if
                ' its UserCode or its BarCode is in the list, and only UserCode and UnitPrice are
                ' projected.
                Dim iL2 =
                        Me._销售._state _
                            .fsql _
                            .Select(Of ProductsPriceDto)() _
                            .Where(Function(a) bex.Contains(a.UserCode) OrElse bex.Contains(a.BarCode)) _
                            .ToList(Function(x) New ProductsPriceDto With {
                                .UserCode = x.UserCode,
                                .UnitPrice = If(x.UnitPrice = 0, 0, x.UnitPrice)
                            }
                            )

                For Each fila As Object In Order_DetailsDataGridView.Rows
                    Dim h = fila.Cells("UserCode_Orders").Value

                    Dim userCode_plu = h

                    ' Rows with a Nothing, DBNull or empty user code are left out of the export.
                    If userCode_plu IsNot Nothing AndAlso userCode_plu IsNot DBNull.Value AndAlso Not String.IsNullOrEmpty(userCode_plu.ToString) Then
                        Dim uncode As String = userCode_plu

                        ' The price is matched by UserCode only. When nothing matches,
                        ' FirstOrDefault gives the default value of UnitPrice.
                        Dim costo = iL2.Where(Function(x) x.UserCode = uncode).Select(Function(x) x.UnitPrice).FirstOrDefault

                        ' If one conversion throws, the rest of that row's fields are not
                        ' appended, but the loop moves on to the next row.
                        Try
                            Me._销售.ExporteTXT.Append(fila.Cells("UserCode_Orders").Value & vbTab)
                            Me._销售.ExporteTXT.Append(fila.Cells("BarCode_Orders").Value & vbTab)
                            Me._销售.ExporteTXT.Append(fila.Cells("ProductName_Orders").Value & vbTab)
                            Me._销售.ExporteTXT.Append(fila.Cells("Quantity_Orders").Value & vbTab)

                            ' Each line holds, in order: user code, barcode, name, quantity,
                            ' purchase price, looked-up price, discount and tax, ending with a
                            ' newline.
                            Me._销售.ExporteTXT.Append(Convert.ToDecimal(fila.Cells("PricePurchase_Orders").Value) & vbTab)
                            Me._销售.ExporteTXT.Append(Convert.ToDecimal(costo) & vbTab)

                            Me._销售.ExporteTXT.Append(fila.Cells("Discount_Orders").Value & vbTab)
                            Me._销售.ExporteTXT.Append(Convert.ToDecimal(fila.Cells("Tax").Value) & vbNewLine)
                        Catch ex As Exception

                        End Try


                    End If
                Next

                My.Computer.Clipboard.SetText(Me._销售.ExporteTXT.ToString)
                ' The same text goes to the clipboard and to the dialog, together with the order
                ' ID.
                FormRemoteSentDiaoBo.接收数据(Me.OrderIDTextBox.Text.ToInt, Me._销售.ExporteTXT.ToString)


                FormRemoteSentDiaoBo.ShowDialog()
                FormRemoteSentDiaoBo.Dispose()
                ' A non-empty remark is shown, appended to the remark box, then cleared so the
                ' next export does not add it again.
                If Not ordersremark.Length = 0 Then
                    MsgBox(ordersremark, vbInformation)
                    Me.TextBoxRemark.Text &= ordersremark
                    ordersremark = ""
                End If
            Else
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Function 校验是否可结账以及单据条码补全() As Boolean
        '添加 DatagridView 的条码值
        Me.Order_DetailsDataGridView.Focus()

        ' The Enter keystroke and Validate commit the cell being edited before the rows are read.
        SendKeys.SendWait("{Enter}")
        Me.Validate()
        ' 设置 'order_DetailsDataGridView 中的 UserCode_Orders 值'
        For rowIndex As Integer = 0 To Me.Order_DetailsDataGridView.RowCount - 2
            ' The last row is skipped, because the loop stops at RowCount - 2.
            Dim row As DataGridViewRow = Me.Order_DetailsDataGridView.Rows(rowIndex)
            Dim nocode As String = ""
            Try
                ' When reading the value throws, for example because it is Nothing, the code is
                ' looked up in Products by the row's ProductID.
                nocode = row.Cells("UserCode_Orders").Value.ToString
            Catch ex As Exception
                Try
                    row.Cells("UserCode_Orders").Value = SQL_quiry1("SELECT   UserCode  FROM   Products  WHERE   (ProductID = " & CLng(row.Cells("ProductID_Orders").Value).ToString & ")", False, False)
                Catch exx As Exception

                End Try
            End Try


        Next

        Try
            Me.Order_DetailsBindingSource.EndEdit()
        Catch ex As Exception
            ' Only that specific HResult adds a hint about incomplete input before the exception
            ' message.
            Dim myRes = If(ex.HResult = -2146232026, "请检查输入资料是否完整", "")
            MsgBoxDS(String.Format("{0}{1}{2}详情:{3}", myRes, vbCrLf, vbCrLf, ex.Message), "POS", "", "", False, "", "", "", "", 232, "", "确定", "取消", "", "", "OK", "Cancelar", "", "", "OK", "Cancel", "", False, "")
            Return False
        End Try
        Try
            ' A grid with just one row counts as empty, and checkout is refused.
            If Me.Order_DetailsDataGridView.RowCount = 1 Then
                Return False
            End If
        Catch ex As Exception

        End Try

        Try

            Me._销售.oid = Me.OrderIDTextBox.Text.ToInt

            SendKeys.SendWait("{Enter}")
        Catch

        End Try


        Try
            If Me.Order_DetailsDataGridView.RowCount = 1 Then

                Me.Order_DetailsDataGridView.CurrentCell = Me.Order_DetailsDataGridView.Item(1, 0)
            Else
                ' The focus moves to column 1 of the last row, or of row 0 when only one row
                ' exists.
                Me.Order_DetailsDataGridView.CurrentCell = Me.Order_DetailsDataGridView.Item(1, Me.Order_DetailsDataGridView.RowCount - 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Duplicates are kept. Empty, DBNull and Nothing values are skipped, as in the export loop.
    ''' </summary>
    Private Function UserCode列表() As List(Of String)
        Dim bex As New List(Of String)

        For Each fila As Object In Order_DetailsDataGridView.Rows
            Dim h = fila.Cells("UserCode_Orders").Value

            Dim userCode_plu = h

            If userCode_plu IsNot Nothing AndAlso userCode_plu IsNot DBNull.Value AndAlso Not String.IsNullOrEmpty(userCode_plu.ToString) Then
                bex.Add(userCode_plu.ToString)
            End If
        Next

        Return bex
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form is always disposed, even if
            ' components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
End Namespace
