' Event handlers for a product editor form: keyboard movement between fields, price calculations,
' reloading supplier and product data, and loading, copying, saving and storing the product
' picture. Pictures reach PicturePictureBox from a file dialog or the clipboard, and
' LabelTimeStampPicture then holds an MD5 hash of the source file or of a JPEG re-encoding of it.
' saveDB reads an image file, re-encodes it as JPEG, and writes the bytes, that hash and a
' tick-count timestamp into the Products row whose UserCode matches. The purchase-price fields are
' recalculated by calc_pricebuy whenever the factory price or transport cost text changes, using
' the exchange rate stored in application settings.
Imports System.IO
Imports System.Math
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Threading
Imports DORVOLIO.vb
Imports DORVOLIO.win.Util
Namespace tienda_Sql
Partial Public Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter moves focus to the next control by sending Tab, and Up moves back with Shift+Tab, so
    ''' data entry can run down the form from the keyboard. SendWait blocks until the keystroke has
    ''' been processed. Several handlers below repeat this mapping for other fields.
    ''' </summary>
    Private Sub UnitsOnOrderTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitsOnOrderTextBox.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub
    Private Sub RemarkTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub
    Private Sub TextBoxEditDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxEditDate.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' The button only forwards to the change-picture menu item, so the file choosing and loading
    ''' logic lives in that one handler. The error text here is chosen by the Language setting, with
    ''' the Spanish message when it equals "es-ES".
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangePic.Click
        Try
            改变图片ToolStripMenuItem.PerformClick()

        Catch ex As Exception

            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else

                MsgBox("文件不存在或者格式不能识别")
            End If


        End Try

    End Sub

    ''' <summary>
    ''' The timer is switched off first, so it acts once to set initial focus after the form opens.
    ''' Because VB's And does not short-circuit, FormProduct.TextBoxFind is read even when the
    ''' ProductSAdd setting is off.
    ''' </summary>
    Private Sub TimerFocus_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerFocus.Tick
        TimerFocus.Enabled = False
        If My.Settings.ProductSAdd = True And FormProduct.TextBoxFind.Text.Length > 0 Then
            ProductNameTextBox.Focus()
        Else
            UserCodeTextBox.Focus()
        End If
        ' Starting Timer1 depends on the cus_Dordezo setting.
        If My.Settings.cus_Dordezo Then

            Timer1.Enabled = True
        End If
    End Sub
    Private Sub 销售价ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 销售价ToolStripMenuItem.Click

        Try


            UnitPriceTextBox.Text = (Convert.ToDouble(PricePurchaseTextBox.Text) * Convert.ToDouble(InputBox("比率", , "1.4"))).ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 销售价ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 销售价ToolStripMenuItem1.Click
        Try


            ' Same calculation for the second sale price, offered ratio 1.2, so a purchase price
            ' of 10 gives 12.
            UnitPriceTextBox2.Text = (Convert.ToDouble(PricePurchaseTextBox.Text) * Convert.ToDouble(InputBox("比率", , "1.2"))).ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UnitPriceTextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitPriceTextBox2.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If

    End Sub

    Private Sub UnitPriceTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitPriceTextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' FormProductFruta is shown modally. On OK its LinkLabel1 text becomes the bar code, and it
    ''' also becomes the user code only when that field is still empty, so an existing user code is
    ''' kept.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEAN13.Click
        ProductNameTextBox.Focus()
        If FormProductFruta.ShowDialog = DialogResult.OK Then
            If UserCodeTextBox.Text.Length = 0 Then
                UserCodeTextBox.Text = FormProductFruta.LinkLabel1.Text
                BarCodeTextBox.Focus()
            End If
            BarCodeTextBox.Text = FormProductFruta.LinkLabel1.Text
            ' A price of exactly "0" is raised to "1"; any other price, including "0.00", is left
            ' as it is.
            If UnitPriceTextBox.Text = "0" Then
                UnitPriceTextBox.Text = "1"
            End If
            ProductNameTextBox.Focus()
        End If
        ' Disposing the default form instance means the next ShowDialog works on a newly created
        ' form rather than one holding this session's state.
        FormProductFruta.Dispose()
    End Sub

    Private Sub RemarkRichTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RemarkRichTextBox.KeyDown
    End Sub

    Private Sub RemarkRichTextBox_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RemarkRichTextBox.LinkClicked
        Try
            ' The clicked link text goes to the shell, which opens it with its default handler;
            ' any failure is ignored.
            Process.Start(e.LinkText)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RemarkRichTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemarkRichTextBox.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub 复制到剪贴板ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 复制到剪贴板ToolStripMenuItem.Click
        Try
            ' If no picture is loaded, SetImage receives Nothing and throws, and the message is
            ' shown to the user.
            Clipboard.SetImage(PicturePictureBox.Image)

        Catch ex As Exception

            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub 从剪贴板获取图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 从剪贴板获取图片ToolStripMenuItem.Click
        Try

            If Clipboard.ContainsImage Then
                PicturePictureBox.Image = Clipboard.GetImage
                ' The tick count is a placeholder. If the hashing below throws, the outer catch
                ' runs and the label keeps this value instead of a hash.
                LabelTimeStampPicture.Text = Now.Ticks.ToString
                Dim photoPath As String = AppPath & "\Bakup\Photo\"
                Dim filename As String = photoPath & BarCodeTextBox.Text.Replace("/", "-").Replace("\", "-") & ".jpg"
                ' The temp name joins the year, month and day without padding and then the current
                ' tick count, which keeps successive saves from reusing a name.
                Dim temp As String = AppTempPath & "\temp\pic" & Today.Year & Today.Month & Today.Day & Now.Ticks & ".jpg"
                Try
                    ' The pasted bitmap is encoded as JPEG so the hash is taken over the same kind
                    ' of bytes as for non-JPEG files chosen through the dialog.
                    PicturePictureBox.Image.Save(temp, System.Drawing.Imaging.ImageFormat.Jpeg)
                Catch ex As Exception
                    MsgBox("更新MD5出错")
                End Try
                Dim MD5STRING As String = DORVOLIO.Tools.GetFileMd5Hash(temp)
                LabelTimeStampPicture.Text = MD5STRING
            End If

        Catch e1 As Exception
            MessageBox.Show(e1.Message)

        End Try
    End Sub

    Private Sub 图片另存为ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片另存为ToolStripMenuItem.Click
        Try
            Dim im_temp As System.Drawing.Image = PicturePictureBox.Image
            ' The suggested file name is the product name. The fallbacks keep its first 10
            ' characters, for example "ABCDEFGHIJKLMN" becomes "ABCDEFGHIJ", and a name shorter
            ' than 10 makes Remove throw, which leads on to the product ID.
            Try
                SaveFileDialog.FileName = ProductNameTextBox.Text
            Catch ex1 As Exception
                Try
                    SaveFileDialog.FileName = ProductNameTextBox.Text.Remove(10, ProductNameTextBox.Text.Length - 10)
                Catch ex As Exception
                    SaveFileDialog.FileName = ProductIDTextBox.Text
                End Try
            End Try
            If SaveFileDialog.ShowDialog() = DialogResult.OK Then

                Dim filename As String = SaveFileDialog.FileName
                ' The image is always written as JPEG data, whatever extension the user typed.
                im_temp.Save(filename, System.Drawing.Imaging.ImageFormat.Jpeg)
            End If
            SaveFileDialog.Dispose()
        Catch ex2 As Exception
            Try
                Dim im_temp As System.Drawing.Image = PicturePictureBox.Image
                SaveFileDialog.FileName = ProductNameTextBox.Text.Remove(10, ProductNameTextBox.Text.Length - 10)
                If SaveFileDialog.ShowDialog() = DialogResult.OK Then

                    Dim filename As String = SaveFileDialog.FileName
                    im_temp.Save(filename, System.Drawing.Imaging.ImageFormat.Jpeg)
                End If
                SaveFileDialog.Dispose()
            Catch ex As Exception

            End Try
        End Try
    End Sub
    ''' <summary>
    ''' Loads an image file, stores its JPEG encoding in the Products row whose UserCode equals
    ''' QQQUserCode, and shows the resulting hash in the label. Both parameters default to "xxx"
    ''' when the caller omits them.
    ''' </summary>
    Sub saveDB(Optional ByVal filename As String = "xxx", Optional ByVal QQQUserCode As String = "xxx")
        Try
            ' This hash of the source file is stored as-is only for .jpg and .jpeg files; for
            ' other types it is replaced below by the hash of a re-encoded JPEG.
            Dim QQQMd5 As String = DORVOLIO.Tools.GetFileMd5Hash(filename)
            Dim mystrm2 As New FileStream(filename, FileMode.Open, FileAccess.Read, FileShare.Delete)
            Try
                ' Wrapping the loaded image in a new Bitmap copies its pixels, so the file stream
                ' can be closed below without the picture box depending on it.
                PicturePictureBox.Image = New Bitmap(Image.FromStream(mystrm2))
                mystrm2.Flush()

                Dim aStream As MemoryStream = New MemoryStream
                ' Encoding is tried up to three times with half-second pauses. A third failure
                ' leaves this block and is reported in the form caption by the ex3 handler.
                Try
                    PicturePictureBox.Image.Save(aStream, System.Drawing.Imaging.ImageFormat.Jpeg)

                Catch ex As Exception
                    Try
                        System.Threading.Thread.Sleep(500)
                        PicturePictureBox.Image.Save(aStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Catch ex1 As Exception
                        System.Threading.Thread.Sleep(500)
                        PicturePictureBox.Image.Save(aStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    End Try
                End Try

                aStream.Flush()
                Dim bytes() As Byte = aStream.ToArray()
                mystrm2.Close()
                mystrm2.Dispose()
                ' An empty encoding ends the method before any database write, and the label keeps
                ' its previous value.
                If bytes.Length = 0 Then Exit Sub
                Dim extension2 As String = filename
                extension2 = Path.GetExtension(extension2)
                ' Non-JPEG sources get a temp JPEG copy, and its hash is the one stored, so the
                ' Picture column and the label describe JPEG bytes. This matches the hash the
                ' change-picture handler shows for the same file.
                If extension2.ToLower <> ".jpg" And extension2.ToLower <> ".jpeg" Then
                    Dim temp As String = AppTempPath & "\temp\pic" & Today.Year & Today.Month & Today.Day & Now.Ticks & ".jpg"
                    Try
                        PicturePictureBox.Image.Save(temp, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Catch ex As Exception
                        MsgBox("更新MD5出错")
                    End Try
                    Dim MD5STRING As String = DORVOLIO.Tools.GetFileMd5Hash(temp)
                    QQQMd5 = MD5STRING
                End If

                Try
                    Dim conn As SqlClient.SqlConnection = New SqlClient.SqlConnection(ConPublic.ConnectionString)
                    ' An open failure is swallowed here. The update then throws, and that failure
                    ' goes on to the ex3 handler, so the label keeps its hash.
                    Try
                        conn.Open()
                    Catch ex As Exception

                    End Try

                    Dim command2 As SqlClient.SqlCommand = New SqlClient.SqlCommand()
                    command2.Connection = conn
                    ' CommandTimeout is measured in seconds.
                    command2.CommandTimeout = 600000
                    ' A hash equal to the parameter default "xxx" is replaced by the current tick
                    ' count, so the placeholder itself is not stored in the Picture column.
                    If QQQMd5 = "xxx" Then
                        QQQMd5 = CStr(Now.Ticks)
                    End If

                    Dim tempTIMESTAMP As String = CStr(Now.Ticks)

                    ' The image bytes, the hash and a new tick-count timestamp are written in one
                    ' statement. Every row with this UserCode is updated, and when no row matches,
                    ' nothing changes and no error is raised.
                    command2.CommandText = "UPDATE Products  SET Image =  @bytes , Picture = @picture,Timestamp=@timestamp WHERE UserCode = @usercode "

                    ' With no explicit size, the parameter takes its length from the byte array.
                    command2.Parameters.Add("@bytes", SqlDbType.Binary).Value = bytes
                    command2.Parameters.Add("@picture", SqlDbType.NVarChar).Value = If(QQQMd5, "")
                    command2.Parameters.Add("@timestamp", SqlDbType.VarChar).Value = tempTIMESTAMP
                    command2.Parameters.Add("@usercode", SqlDbType.NVarChar).Value = If(QQQUserCode, "")
                    command2.ExecuteScalar()

                    conn.Close()
                    ' The LastUpdate setting is set to the current tick count only after the
                    ' update has run.
                    MsSQL.SetSettings("LastUpdate", Now.Ticks.ToString, "最后更新资料时间")
                Catch ex As Exception
                    ' Rethrowing sends database errors to the ex3 handler below rather than to
                    ' ex4.
                    Throw
                End Try
            Catch ex3 As Exception
                ' The failure shows in the form caption with the user code rather than in a
                ' message box, and the label keeps the hash it had.
                Text = "商品[带图片]   " & QQQUserCode & " 更新出错Ex3：" & ex3.Message
                Exit Sub
            End Try

            ' The label takes the stored hash only when the database update has completed.
            LabelTimeStampPicture.Text = QQQMd5

        Catch ex4 As Exception
            MsgBox(ex4.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Loads a picture chosen through the dialog into the picture box and puts its hash into the
    ''' label; nothing is written to the database here.
    ''' </summary>
    Private Sub 改变图片ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 改变图片ToolStripMenuItem.Click
        Try

            If OpenFileDialogIMG.ShowDialog() = DialogResult.OK Then
                Dim MD5STRING As String = DORVOLIO.Tools.GetFileMd5Hash(OpenFileDialogIMG.FileName)
                LabelTimeStampPicture.Text = MD5STRING
                Dim extension As String = OpenFileDialogIMG.FileName
                extension = Path.GetExtension(extension)
                ' The stream is kept in the myStream field and is not closed after loading,
                ' because an image created by Image.FromStream needs its stream to remain open.
                myStream = New FileStream(OpenFileDialogIMG.FileName, FileMode.Open, FileAccess.Read, FileShare.Delete)
                Try

                    Try
                        ' A decode failure is swallowed, so the picture box keeps its previous
                        ' image while the label already shows the new file's hash.
                        PicturePictureBox.Image = Image.FromStream(myStream)
                    Catch ex As Exception
                    Finally

                    End Try

                Finally

                End Try
                ' For anything other than .jpg or .jpeg, the image is re-encoded to a temp JPEG.
                ' The original stream is then closed, the label gets the temp file's hash, and the
                ' picture is reloaded from the temp file so the display matches the hashed bytes.
                If extension.ToLower <> ".jpg" And extension.ToLower <> ".jpeg" Then

                    Dim temp As String = AppTempPath & "\temp\pic" & Today.Year & Today.Month & Today.Day & Now.Ticks & ".jpg"
                    Try
                        PicturePictureBox.Image.Save(temp, System.Drawing.Imaging.ImageFormat.Jpeg)
                    Catch ex As Exception
                        MsgBox("更新MD5出错")
                    End Try
                    myStream.Close()
                    myStream.Dispose()
                    MD5STRING = DORVOLIO.Tools.GetFileMd5Hash(temp)
                    LabelTimeStampPicture.Text = MD5STRING

                    myStream = New FileStream(temp, FileMode.Open, FileAccess.Read, FileShare.Delete)
                    Try

                        Try
                            PicturePictureBox.Image = Image.FromStream(myStream)
                        Catch ex As Exception
                        Finally

                        End Try

                    Finally

                    End Try

                End If
            End If
            OpenFileDialogIMG.Dispose()

        Catch ex As Exception
            If My.Settings.Language = "es-ES" Then
                MsgBox("Formato err")
            Else

                MsgBox("文件不存在或者格式不能识别")
            End If

        End Try

    End Sub
    Private Function getnewco(ByVal c1 As Color, ByVal c2 As Color) As Color
        Dim alpha1 As Integer = c1.A
        Dim r1 As Integer = c1.R
        Dim g1 As Integer = c1.G
        Dim b1 As Integer = c1.B

        Dim alpha2 As Integer = c2.A
        Dim r2 As Integer = c2.R
        Dim g2 As Integer = c2.G
        Dim b2 As Integer = c2.B

        alpha2 = 255 - alpha1   ' attention here!!
        r1 = CInt(r1 * alpha1 / 255 + r2 * alpha2 / 255)
        g1 = CInt(g1 * alpha1 / 255 + g2 * alpha2 / 255)
        b1 = CInt(b1 * alpha1 / 255 + b2 * alpha2 / 255)


    End Function

    ''' <summary>
    ''' Menu items are enabled just before the menu opens: paste only when the clipboard holds an
    ''' image, save-as only when a picture is loaded. Each check has its own Try, so a clipboard
    ''' failure does not stop the second check.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            从剪贴板获取图片ToolStripMenuItem.Enabled = Clipboard.ContainsImage
        Catch ex As Exception
        End Try
        Try

            If PicturePictureBox.Image Is Nothing Then
                图片另存为ToolStripMenuItem.Enabled = False
            Else
                图片另存为ToolStripMenuItem.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub PicturePictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicturePictureBox.Click

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Reloads the Products table of the data set from the database.
        ProductsTableAdapter.Fill(JalvitiaDataSet.Products)
    End Sub

    ''' <summary>
    ''' After moving focus, TextBox8 gets the discount as an amount: discount percent times unit
    ''' price over 100, so 15 and 20 give 3. Input that does not parse leaves TextBox8 unchanged.
    ''' </summary>
    Private Sub DiscountTextBox_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DiscountTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
            Try
                Dim dou1 As Double = Convert.ToDouble(DiscountTextBox.Text)

                Dim dou2 As Double = Convert.ToDouble(UnitPriceTextBox.Text)
                TextBox8.Text = Convert.ToString(dou1 * dou2 / 100)
            Catch ex As Exception
            End Try
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")

        End If
    End Sub

    Private Sub TextBox3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxUnitsInStock.KeyDown

        If e.KeyCode = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.SendWait("+{TAB}")
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUnitsInStock.TextChanged

    End Sub

    ''' <summary>
    ''' The supplier table is refilled after the dialog closes so a supplier added there can be
    ''' chosen at once. The default dialog instance is then disposed.
    ''' </summary>
    Private Sub ButtonAddSuoolier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddSuoolier.Click

        FormSupplierDetails.ShowDialog()
        SuppliersTableAdapter.Fill(JalvitiaDataSet.Suppliers)

        FormSupplierDetails.Dispose()

    End Sub
    ''' <summary>
    ''' The combo box is filled with the name of each public static property of Color, and the
    ''' owner-draw settings let DrawItem paint each entry in its own color.
    ''' </summary>
    Private Sub filllistboxwithcolors()
        ComboBox1.DrawMode = DrawMode.OwnerDrawFixed
        ComboBox1.ItemHeight = 15
        ComboBox1.BeginUpdate()

        ComboBox1.Items.Clear()
        Dim pinfo As PropertyInfo
        Dim s As String = ""
        Dim pinfos() As PropertyInfo = GetType(Color).GetProperties(BindingFlags.Static Or BindingFlags.Public)
        For Each pinfo In pinfos
            s &= vbLf & vbCr & pinfo.Name

            ComboBox1.Items.Add(pinfo.Name)
        Next
        ComboBox1.EndUpdate()
    End Sub

    Private Sub ComboBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox1.DrawItem

        ' An index of -1 means there is no item to draw.
        If e.Index < 0 Then Exit Sub
        Dim rect As Rectangle = e.Bounds
        If (e.State And DrawItemState.Selected) = DrawItemState.Selected Then
            e.Graphics.FillRectangle(SystemBrushes.Highlight, rect)
        Else
            e.Graphics.FillRectangle(SystemBrushes.Window, rect)
        End If
        Dim itemText As String = ComboBox1.Items.Item(e.Index).ToString()
        Dim colorBrush As New SolidBrush(System.Drawing.Color.FromName(itemText))
        ' Inflate with negative values shrinks the swatch by 16 pixels on each side and 2 pixels
        ' at top and bottom, leaving the selection background visible around it.
        rect.Inflate(-16, -2)
        e.Graphics.FillRectangle(colorBrush, rect)
        e.Graphics.DrawRectangle(Pens.Black, rect)
        Dim textBrush As Brush
        ' The text color follows the brightness of the swatch: Yellow sums to 255+255+0=510, above
        ' 384, and gets black text, while Navy sums to 128 and gets white.
        Dim g As Integer = CInt(colorBrush.Color.R) + colorBrush.Color.G + colorBrush.Color.B
        If g > 384 Then
            textBrush = Brushes.Black
        Else
            textBrush = Brushes.White
        End If
        e.Graphics.DrawString(itemText, ComboBox1.Font, textBrush, rect.X, rect.Y)
        ' The color brush is created anew for each item drawn, so it is disposed here.
        colorBrush.Dispose()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The selected name is converted back to a Color and used as the combo box background.
        Dim br As Color = System.Drawing.Color.FromName(ComboBox1.Text)
        ComboBox1.BackColor = br

    End Sub

    ''' <summary>
    ''' Switches the bar code field between plain text and a bar code font. Entering bar code mode
    ''' wraps the value in asterisks, the Code 39 start and stop characters. Leaving it removes
    ''' every asterisk, including any inside the value.
    ''' </summary>
    Private Sub BarCodeLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If BarCodeTextBox.Font.Name = "宋体" Then
            BarCodeTextBox.Font = New Font("C39HrP24DmTt", 25.0F)
            BarCodeTextBox.Text = "*" & BarCodeTextBox.Text & "*"
        Else
            BarCodeTextBox.Font = New Font("宋体", 9.0F)
            BarCodeTextBox.Text = BarCodeTextBox.Text.Replace("*", "")
        End If
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        ' Application settings are saved again on every text change in this box.
        My.Settings.Save()
    End Sub

    Private Sub PriceFactoryTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceFactoryTextBox.TextChanged
        calc_pricebuy()
    End Sub
    ''' <summary>
    ''' The factory price is divided by the exchange-rate setting to give TextBox11, and the
    ''' transport cost is then added to give TextBox9. For example, 70 at rate 7 with transport 2
    ''' gives 10 and 12.
    ''' </summary>
    Private Sub calc_pricebuy()
        Try
            ' Setting the empty field to "0" raises TextChanged again, so this method runs once
            ' more in a nested call that finds "0" and carries out the calculation.
            If PriceFactoryTextBox.Text.Length = 0 Then PriceFactoryTextBox.Text = "0"
            Dim doubledollar As Double = Convert.ToDouble(PriceFactoryTextBox.Text)
            Dim rate As Double = Convert.ToDouble(My.Settings.exchange_rate)
            Dim biaoyunfei As Double = Convert.ToDouble(PriceTransportTextBox.Text)
            Dim result As Double = ((doubledollar / rate) + biaoyunfei)
            TextBox11.Text = FormatNumber_SaleDiamelBits(Convert.ToString(doubledollar / rate))
            TextBox9.Text = FormatNumber_SaleDiamelBits(result.ToString)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PriceTransportTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceTransportTextBox.TextChanged
        calc_pricebuy()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        ' The prompt language follows the Language setting; on Yes, an exchange-rate web page is
        ' opened in the default browser, and a failure to launch it is ignored.
        If My.Settings.Language = "es-ES" Then


            If MsgBox("Buscar por internet?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Process.Start("http://www.boc.cn/cn/common/whpj.html")
                Catch ex As Exception

                End Try
            End If
        Else

            If MsgBox("上网查汇率吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Process.Start("http://www.boc.cn/cn/common/whpj.html")
                Catch ex As Exception

                End Try
            End If
        End If


    End Sub

End Class
End Namespace
