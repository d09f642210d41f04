' Loads tab-separated product rows from the import text box into the Products table and shows its
' progress on the same form. Clicking the import button once runs Import, and clicking it again
' while rows are processed stops the loop after the current row. A row is first inserted as a new
' product. If the insert fails with the checked SqlException code, the product with that barcode
' is updated instead, using price rules from FormProductConfig. At the end the counts are reported
' and the Products grid data is reloaded.
Imports System.IO
Namespace tienda_Sql
Public Class FormPurchaseImportGH
    Public pid As String

    ''' <summary>
    ''' Restarted for each import and read as whole minutes plus the seconds part, so 125 seconds
    ''' are shown as 2'5.
    ''' </summary>
    Private watch As New Stopwatch
    ''' <summary>
    ''' Set from the open dialog, but used only in the end messages; the rows themselves are read
    ''' from TextBoxImporte.
    ''' </summary>
    Private filename As String
    Dim AppPath As String = Application.StartupPath
    Dim strOutputData As String = ""
    ''' <summary>
    ''' Rows are split by this value, and its characters are trimmed from the barcode and user code.
    ''' </summary>
    Dim CRLF As String = vbCrLf
    ''' <summary>
    ''' Column separator, so each row is tab-separated.
    ''' </summary>
    Dim CRLF2 As String = vbTab
    Dim editadd As Boolean = False
    Dim stop_update As Boolean = False
    Public DialogResult1 As String
    Public Orders_Format As String
    Dim c_fill As Boolean = True

    Private Sub FormPurchaseImportGH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Dim parameters(10) As String


    Private m_streams As IList(Of Stream)
    Private m_currentPageIndex As Integer

    Public DATE1 As Date = Today
    ''' <summary>
    ''' The button text is both the label and the run state: "停止" means an import is running, and
    ''' "导入" means idle or asked to stop.
    ''' </summary>
    Private Sub Import()
        If ToolStripButtonImport.Text = "停止" Then
            ToolStripButtonImport.Text = "导入"
            Exit Sub
        End If

        Dim Cantidad_Articulos As Integer
        Dim Articulos_Importados As Integer
        Dim Articulos_Actualizados As Integer
        Dim Articulos_Anadidos As Integer
        Dim Eliminar_Todo As Boolean
        Dim Crear_Sin_Codigo As Boolean
        Dim Eliminar_Sin_Codigo As Boolean
        Dim Separador As String
        Dim Lineas As String()
        Dim linesReader As String()
        Dim Numero_Linea As Integer
        Dim my_time As Date

        Dim datain As String

        Try

            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                watch.Reset()
                watch.Start()

                my_time = Now
                ToolStripButtonImport.Text = "停止"
                filename = OpenFileDialog.FileName

                Separador = CRLF2
                Eliminar_Todo = False
                Crear_Sin_Codigo = False
                Eliminar_Sin_Codigo = False

                datain = TextBoxImporte.Text
                ' Each element is one candidate row; rows without a tab give a single field and
                ' are skipped below.
                linesReader = datain.Split(CRLF)

                For Numero_Linea = 0 To linesReader.Length - 1
                    ProgressBar1.Visible = True
                    Lineas = linesReader(Numero_Linea).Split(Separador)

                    ProgressBar1.Maximum = linesReader.Length 'Actualizamos el Progreso
                    If Lineas.Length > 1 Then

                        ' Lets a second click on the button run Import, which sets the text back
                        ' to "导入"; the next check then leaves the loop.
                        Application.DoEvents()
                        If ToolStripButtonImport.Text = "导入" Then : Exit For : End If

                        ' Counts every row that has a separator, including rows later skipped for
                        ' an empty name or rows that fail.
                        Articulos_Importados += 1

                        '* Actualizamos el Progreso
                        ProgressBar1.Value = Numero_Linea
                        ' Shows the state before this row: at row 50 of 200 the label reads
                        ' 25.00%, and failures are the rows processed minus the inserted or
                        ' updated rows.
                        LabelMsg.Text = Format(Numero_Linea / linesReader.Length, "Percent") & "  开始时间   " & my_time & " 运行时间  " & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟" & CRLF & "处理中 " & Numero_Linea & "/" & linesReader.Length & "    成功" & Articulos_Anadidos & "    失败" & Numero_Linea - Articulos_Anadidos

                        Dim misql As String = ""
                        Try
                            Dim BarCode As String = ""
                            Dim UserCode As String = ""
                            Dim ProductName As String = ""
                            Dim UnitPrice As Double
                            Dim PricePurchase As Double
                            Dim Stock As Integer

                            Try

                                ' Column order is barcode, user code, name, purchase price, sale
                                ' price, and an optional quantity. A short or non-numeric row
                                ' stops filling at the first bad column, so the later prices stay
                                ' 0.
                                BarCode = Lineas(0) 'codigo barra
                                UserCode = Lineas(1) 'codigo producto
                                ProductName = Lineas(2) 'nombre producto
                                PricePurchase = Lineas(3) 'precio de compra
                                UnitPrice = Lineas(4) 'precio de venta
                                Try
                                    ' A missing or non-numeric quantity column gives 1.
                                    Stock = Lineas(5) 'cantidad
                                Catch ex As Exception
                                    Stock = 1
                                End Try
                            Catch
                            End Try

                            Try
                                ' Strips stray CR, LF or tab characters at the ends, plus trailing
                                ' spaces, so the barcode matches stored values.
                                BarCode = BarCode.Trim(CRLF.ToCharArray)
                                BarCode = BarCode.Trim(CRLF2)
                                BarCode = BarCode.TrimEnd(" ")
                            Catch
                            End Try


                            Try
                                ' An empty user code falls back to the raw barcode before it is
                                ' trimmed again below.
                                If UserCode = "" Then
                                    UserCode = BarCode
                                End If
                            Catch
                            End Try

                            Try
                                UserCode = UserCode.Trim(CRLF.ToCharArray)
                                UserCode = UserCode.Trim(CRLF2)
                                UserCode = UserCode.TrimEnd(" ")
                            Catch
                            End Try
                            Try
                                ProductName = ProductName.Trim(CRLF.ToCharArray)
                                ProductName = ProductName.Trim(CRLF2.ToCharArray)

                            Catch
                            End Try

                            Try

                                ' Rows without a product name are skipped and are not inserted,
                                ' updated or counted as added.
                                If ProductName = "" Then : Continue For : End If

                                ' The date is written as day/month/year with no zero padding, so
                                ' the 7th of March becomes 7/3 followed by the year. The last
                                ' three values are two 1s and the default tax setting.
                                ProductsTableAdapter.InsertQuerySimple(UserCode, BarCode, ProductName, PricePurchase, UnitPrice, Now.Date.Day & "/" & Now.Date.Month & "/" & Now.Date.Year, 1, 1, My.Settings.DefaultTax)
                                ' Articulos_Anadidos counts inserts and updates together, while
                                ' Cantidad_Articulos counts inserts only.
                                Articulos_Anadidos += 1
                                Cantidad_Articulos += 1
                                Continue For
                            Catch ex As SqlClient.SqlException
                                ' Only SqlExceptions carrying this code take the update path.
                                ' Other exceptions leave this Try and are ignored, so the row
                                ' simply counts as failed.
                                If ex.ErrorCode = "-2146232060" Then
                                    Dim prevprice1 As Double
                                    Try
                                        prevprice1 = PricePurchase
                                    Catch ex12 As Exception
                                        MsgBox("进货价错误")
                                        PricePurchase = InputBox("商品: " & UserCode & vbLf & vbCr & ProductName & " 进货价，" & vbLf & vbCr & "请输入进货价" & vbLf & vbCr, "--", PricePurchase)
                                    End Try
                                    Try
                                        ' A sale price of 0 asks the user, with the purchase price
                                        ' as the default. If the answer cannot be converted, the
                                        ' price stays 0.
                                        If UnitPrice = 0.0 Then
                                            UnitPrice = InputBox("商品: " & UserCode & vbLf & vbCr & ProductName & " 销售价，" & vbLf & vbCr & "请输入销售价" & vbLf & vbCr, "--", PricePurchase)
                                        End If
                                    Catch
                                    End Try

                                    Try

                                        Try
                                            ' When enabled, the sale price is the multiplier times
                                            ' the purchase price, for example 1.3 × 10 = 13, even
                                            ' over a price typed in above.
                                            If FormProductConfig.CheckBoxPrice2.Checked Then
                                                UnitPrice = FormProductConfig.NumericUpDownPrice.Value * PricePurchase
                                            End If
                                        Catch
                                        End Try

                                        Try
                                            ' Runs before the main update, and any failure here is
                                            ' ignored.
                                            ProductsTableAdapter.UpdateQueryUnitPrice3PricePurchase(BarCode)

                                        Catch
                                        End Try

                                        If FormProductConfig.CheckBoxPrice2.Checked Then
                                            ' The GH queries pass only the prices, date and
                                            ' barcode. The other queries also rewrite the user
                                            ' code and the name.
                                            If FormProductConfig.RadioButtonStyleGH.Checked Then


                                                ' The extra price is the second multiplier times the
                                                ' purchase price.
                                                ProductsTableAdapter.UpdateQuerySimpleGH2(PricePurchase, UnitPrice, FormProductConfig.NumericUpDownPrice2.Value * PricePurchase, Now.Date.Day & "/" & Now.Date.Month & "/" & Now.Date.Year, BarCode)
                                            Else : ProductsTableAdapter.UpdateQueryUnitPrice2(UserCode, ProductName, PricePurchase, UnitPrice, FormProductConfig.NumericUpDownPrice2.Value * PricePurchase, Now.Date.Day & "/" & Now.Date.Month & "/" & Now.Date.Year, 1, BarCode)
                                            End If
                                        Else

                                            If FormProductConfig.RadioButtonStyleGH.Checked Then
                                                ProductsTableAdapter.UpdateQuerySimpleGH(PricePurchase, UnitPrice, Now.Date.Day & "/" & Now.Date.Month & "/" & Now.Date.Year, BarCode)
                                            Else

                                                ProductsTableAdapter.UpdateQuerySimple(UserCode, ProductName, PricePurchase, UnitPrice, Now.Date.Day & "/" & Now.Date.Month & "/" & Now.Date.Year, 1, 1, BarCode)
                                            End If
                                        End If

                                        Articulos_Anadidos += 1
                                        Articulos_Actualizados += 1

                                    Catch ex1 As Exception
                                        ' Update failures are collected in FormErr, one block per
                                        ' row with the message and the row values, and the loop
                                        ' goes on.
                                        FormErr.Show()
                                        FormErr.RichTextBox1.Text = FormErr.RichTextBox1.Text & CRLF & ex1.Message & CRLF & BarCode & CRLF & UserCode & CRLF & ProductName & CRLF & PricePurchase & CRLF & UnitPrice
                                    End Try
                                End If
                                Continue For
                            End Try
                        Catch ex2 As Exception
                        End Try

                    End If

                Next
                ' After the loop ends or is stopped, the summary reports imported rows, added
                ' rows, elapsed time, updates and inserts.
                FormProductRepalce.Close()
                watch.Stop()

                MsgBox("导入到文件" & filename & "完成。" & CRLF & "成功导入" & Articulos_Importados & "条记录中的" & Articulos_Anadidos & "条。耗时" & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟." & "更新" & Articulos_Actualizados & " / 添加 " & Cantidad_Articulos)

                LabelMsg.Text = "导入到文件" & filename & "完成。" & CRLF & "成功导入" & Articulos_Importados & "条记录中的" & Articulos_Anadidos & "条。耗时" & watch.Elapsed.Minutes & "'" & watch.Elapsed.Seconds & "分钟." & "更新" & Articulos_Actualizados & " / 添加 " & Cantidad_Articulos

                ' Reloads the products data so the grid shows the inserted and updated rows.
                ProductsTableAdapter.FillBySimple(JalvitiaDataSet.Products)
                ProgressBar1.Visible = False
                watch.Reset()
                editadd = False
                stop_update = False
                DialogResult1 = ""
                ' Restores the idle text so the next click starts a new import.
                ToolStripButtonImport.Text = "导入"
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The same button both starts an import and asks a running one to stop.
    ''' </summary>
    Private Sub ToolStripButtonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonImport.Click
        Import()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
End Namespace
