' Compares stock counts pasted from the clipboard with the stock recorded in the database, and
' leaves visible only the rows that disagree. The paste handler stores the raw text in text2, adds
' one grid row per line, then starts a background thread. That thread splits text2 into fields2
' and hands each line to the UI thread, where 粘贴处理 writes the stock name, code and counted
' quantity into rows starting at pasteOffset. The stock query menu then walks the visible rows,
' looks up the system quantity for each code in its named stock, hides rows that match and colours
' the rest.
Namespace tienda_Sql
Public Class FormAdvStockReport
    ''' <summary>
    ''' Written by the click handler before the thread starts, then read by that thread.
    ''' </summary>
    Dim text2 As String = "" '存放不带格式的剪切板文本
    Const CRLF As String = vbCrLf '分行符用以替换文本的

    Dim CRLF2 As String = vbTab 'Split分行符

    ''' <summary>
    ''' Filled by 粘贴 and read by index in 粘贴处理.
    ''' </summary>
    Dim fields2() As String '分行后的数组
    Dim stop1 As Boolean = False '手动停止信号
    Dim pasteOffset As Integer = 0 ' first grid row that receives the current paste
    Private Sub 粘贴ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 粘贴ToolStripMenuItem.Click
        Try
            ProgressBar1.Visible = True

            Dim containsText As Boolean = My.Computer.Clipboard.ContainsText()

            If containsText Then
                Dim text2_1 As String = """" '剪切板文本前后会带个双引号 要把这个清掉
                ' Every double quote is removed, not only those at the ends, so a quote inside a
                ' cell is lost too.
                text2 = My.Computer.Clipboard.GetText.ToString.Replace(text2_1, "")

                Dim fields4() = text2.Split(vbCrLf)
                ' When the text ends with a line break the last piece is empty, so AddCopies of
                ' Length - 1 adds one row per real line.
                If fields4.Length > 1 Then
                    Try
                        pasteOffset = ProductsDataGridView.Rows.Count
                        If ProductsDataGridView.AllowUserToAddRows Then pasteOffset -= 1
                        ' Rows are added before the thread starts, so each index pasteOffset + i
                        ' already exists; if this fails the handler returns without pasting.
                        ProductsDataGridView.Rows.AddCopies(0, fields4.Length - 1)
                        Application.DoEvents()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit Sub
                    End Try

                    Dim InUpThread As New Threading.Thread(AddressOf 粘贴)
                    InUpThread.IsBackground = True
                    InUpThread.Start()
                Else
                    MsgBox("剪贴板没有有效数据")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Runs on the background thread started by the paste click; piece i goes to grid row pasteOffset + i.
    ''' </summary>
    Public Sub 粘贴()
        Dim CRLF2 As String = Me.CRLF2 '分行符用以分解export Me.text2内的文本并组成新数据输出
        If Me.text2.Length > 0 Then
            fields2 = Me.text2.Split(vbCrLf)
            ' The grid and the progress bar belong to the UI thread, so every change goes through
            ' Invoke, which waits until the UI thread has run it.
            Me.Invoke(New MethodInvoker(Sub() Me.ProgressBar1.Maximum = fields2.Length - 1))
            For i As Integer = 0 To fields2.Length - 1
                Dim idx As Integer = i
                ' idx copies the loop variable so each lambda gets its own line index.
                Me.Invoke(New MethodInvoker(Sub() Me.粘贴处理(idx)))
                Application.DoEvents()
            Next
        Else
        End If

    End Sub
    Private Sub 粘贴处理(i)

        Dim CRLF2 As String = Me.CRLF2 '分行符用以分解export Me.text2内的文本并组成新数据输出
        Dim fields3() As String
        ' Columns are tab-separated; a line with fewer than three columns, such as the empty
        ' trailing piece, leaves its row untouched.
        fields3 = fields2(i).Split(CRLF2)
        If fields3.Length > 2 Then '确保是三列文本
            ' Each cell is written in its own Try, so a failing column is silently ignored and the
            ' other columns are still written.
            Try
                Me.ProductsDataGridView.Rows(pasteOffset + i).Cells("StockName").Value = fields3(0)
            Catch ex As Exception

            End Try
            Try '库位编号 有些系统不会清库位只把库存改0 所以这个可有可无都不影响操作
                Me.ProductsDataGridView.Rows(pasteOffset + i).Cells("UserCode").Value = fields3(1).TrimEnd(vbCr).Replace("'", "") 'Excel到处的数据会自动加个单引号
            Catch ex As Exception

            End Try

            Try '库存
                ' A non-numeric count leaves Quantity unchanged.
                If IsNumeric(fields3(2)) Then
                    Me.ProductsDataGridView.Rows(pasteOffset + i).Cells("Quantity").Value = fields3(2)
                End If
            Catch ex As Exception

            End Try
        Else

        End If

    End Sub

    Private Sub 查询库存ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 查询库存ToolStripMenuItem.Click

        Call Process()
    End Sub
    Private Sub Process()

        Dim rowcount1 As Long = ProductsDataGridView.RowCount
        ' The progress bar follows the row index while rows are processed top to bottom.
        If rowcount1 > 1 Then
            Me.ProgressBar1.Visible = True
            Me.ProgressBar1.Maximum = ProductsDataGridView.RowCount - 1
            Try
                Dim SQL1 = ""


                For m As Integer = 0 To ProductsDataGridView.RowCount - 1


                    Try


                        ' Rows hidden by an earlier pass are skipped, so running the query again
                        ' revisits only unresolved rows.
                        If Not ProductsDataGridView.Rows(m).Visible Then
                            Continue For
                        End If
                        ProgressBar1.Value = m
                        If ProductsDataGridView.Rows(m).Cells("UserCode").Value Is Nothing Then
                            ProductsDataGridView.Rows(m).Visible = False
                            Continue For
                        End If
                        If ProductsDataGridView.Rows(m).Cells("UserCode").Value = "" Then
                            ProductsDataGridView.Rows(m).Visible = False
                            Continue For
                        End If

                        If ProductsDataGridView.Rows(m).Cells("StockName").Value Is Nothing Then
                            Continue For
                        End If


                        Dim ms3 As String = ""
                        ms3 = ProductsDataGridView.Rows(m).Cells("StockName").Value.Replace("'", "''").Trim(CRLF.ToCharArray)
                        ' Single quotes are doubled so the name stays a valid SQL string literal;
                        ' surrounding CR and LF characters are trimmed.
                        Dim ms4 As String = ProductsDataGridView.Rows(m).Cells("StockName").Value.Replace("'", "''").Trim(CRLF.ToCharArray)
                        ' In Visual Basic a string equals Nothing when it is empty, so blank stock
                        ' names are skipped.
                        If ms4 = Nothing Then
                            Continue For
                        End If

                        ' Only a stock name that resolves to a numeric id goes on to the quantity
                        ' query; otherwise the row stays visible and unchanged.
                        Dim Stock1 As String = SQL_quiry1("SELECT top 1 [id]  FROM  [StockName] where [stock_ID]='" & ms4 & "'", True, False)
                        If IsNumeric(Stock1) Then
                            Try


                                If Not ProductsDataGridView.Rows(m).Cells("UserCode").Value Is Nothing Then
                                    Dim ms As String = ProductsDataGridView.Rows(m).Cells("UserCode").Value
                                    ms = ms.Replace("'", "''")
                                    ' Sums the units of products whose user code or barcode equals
                                    ' the cell value, within that stock.
                                    Dim ms5 As String = SQL_quiry1("SELECT    SUM(Stock.Units) AS Units " &
                                                          " FROM  Stock INNER JOIN Products ON Stock.ProductID = Products.ProductID RIGHT OUTER JOIN  " &
                                                          " StockName ON Stock.StockId = StockName.id " &
                                                          "WHERE   (Products.UserCode ='" & ms & "' OR Products.BarCode ='" & ms & "') and (StockName.stock_ID = '" & ms4 & "') " &
                                                          "GROUP BY Stock.StockId", True, False)
                                    ' A non-numeric result leaves Quantity2 holding its previous
                                    ' value.
                                    If IsNumeric(ms5) Then
                                        ProductsDataGridView.Rows(m).Cells("Quantity2").Value = ms5
                                    End If
                                    ' And binds tighter than Or, so a row is resolved when the
                                    ' counts are equal, when the count is "0" and the database has
                                    ' no numeric quantity, or when the count is not numeric.
                                    If ProductsDataGridView.Rows(m).Cells("Quantity").Value = ProductsDataGridView.Rows(m).Cells("Quantity2").Value _
                                        Or ProductsDataGridView.Rows(m).Cells("Quantity").Value = "0" And Not IsNumeric(ProductsDataGridView.Rows(m).Cells("Quantity2").Value) _
                                        Or Not IsNumeric(ProductsDataGridView.Rows(m).Cells("Quantity").Value) Then
                                        ProductsDataGridView.Rows(m).Cells("Quantity").Style.BackColor = Color.Green
                                        ProductsDataGridView.Rows(m).Visible = False
                                    Else
                                        ' Example: counted 5 and system 3 give a red cell and calc
                                        ' 2; counted 3 and system 5 give -2.
                                        ProductsDataGridView.Rows(m).Cells("Quantity").Style.BackColor = Color.Red
                                        ProductsDataGridView.Rows(m).Cells("calc").Value = ProductsDataGridView.Rows(m).Cells("Quantity").Value - ProductsDataGridView.Rows(m).Cells("Quantity2").Value
                                    End If
                                ElseIf ProductsDataGridView.Rows(m).Cells("UserCode").Value Is Nothing Then
                                    ProductsDataGridView.Rows(m).Visible = False
                                End If


                            Catch EX As Exception


                            End Try
                        End If


                    Catch ex As Exception

                    End Try
                Next

            Catch EX As Exception


            End Try
        End If

    End Sub

    Private Sub 清空ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 清空ToolStripMenuItem.Click
        ' pasteOffset is recomputed on the next paste, so after clearing, pasted lines start again
        ' at row 0.
        ProductsDataGridView.Rows.Clear()
    End Sub

    Private Sub FormAdvStockReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub
End Class
End Namespace
