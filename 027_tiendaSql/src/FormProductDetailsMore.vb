' Edits one product's extra details in a dialog, for the product whose ID is put in PID before the
' form loads. On load, the bound product row is filled, the eight price boxes are normalised, and
' two JSON columns of the same row (fjson2 and fjson) are parsed into the discount, size, weight,
' warehouse, photo, MU and preQty controls. OK saves the bound row through the table adapter
' first, then rebuilds both JSON texts from the controls and writes them in one UPDATE. The field
' fjson is a shared scratch string reused by every read and by the write.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Globalization

Namespace tienda_Sql
Public Class FormProductDetailsMore
    ''' <summary>
    ''' Load queries by this ID, so it must be set before the form is shown.
    ''' </summary>
    Public PID As Integer
    Dim fjson As String = "" '自定义属性

    Private Sub FormProductDetailsMore_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub FormProductDetailsMore_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        EnableFormatting(Me)
        ' Fills only the Products row for PID, so the bound controls, including the UnitPrice
        ' boxes, show that product.
        ProductsTableAdapter.FillByProductID(JalvitiaDataSet.Products, PID)  '表格适配器
        ' Each price box is handled in its own Try so that a value that fails to format keeps its
        ' raw text and does not stop the other boxes; an empty box is first set to "0".
        Try
            If (Me.UnitPriceTextBox1.Text.Length = 0) Then Me.UnitPriceTextBox1.Text = "0"
            UnitPriceTextBox1.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox1.Text)
        Catch ex As Exception
        End Try
        Try
            If (Me.UnitPriceTextBox2.Text.Length = 0) Then Me.UnitPriceTextBox2.Text = "0"
            UnitPriceTextBox2.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox2.Text)
        Catch ex As Exception
        End Try

        Try
            If (Me.UnitPriceTextBox3.Text.Length = 0) Then Me.UnitPriceTextBox3.Text = "0"
            UnitPriceTextBox3.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox3.Text)
        Catch ex As Exception
        End Try
        Try
            If (Me.UnitPriceTextBox4.Text.Length = 0) Then Me.UnitPriceTextBox4.Text = "0"
            UnitPriceTextBox4.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox4.Text)

        Catch ex As Exception
        End Try
        Try
            If (Me.UnitPriceTextBox5.Text.Length = 0) Then Me.UnitPriceTextBox5.Text = "0"
            UnitPriceTextBox5.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox5.Text)

        Catch ex As Exception
        End Try
        Try
            If (Me.UnitPriceTextBox6.Text.Length = 0) Then Me.UnitPriceTextBox6.Text = "0"
            UnitPriceTextBox6.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox6.Text)

        Catch ex As Exception
        End Try
        Try
            If (Me.UnitPriceTextBox7.Text.Length = 0) Then Me.UnitPriceTextBox7.Text = "0"
            UnitPriceTextBox7.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox7.Text)

        Catch ex As Exception
        End Try
        Try
            If (Me.UnitPriceTextBox8.Text.Length = 0) Then Me.UnitPriceTextBox8.Text = "0"
            UnitPriceTextBox8.Text = FormatNumber_SaleDiamelBits(UnitPriceTextBox8.Text)

        Catch ex As Exception
        End Try


        Try
            ' Any failure in this block, such as a missing key reaching ToString or a value
            ' outside a NumericUpDown's range, skips every assignment after it, so the order of
            ' the lines sets which fields can still load.
            fjson = SQL_quiry1("SELECT  [fjson2]   FROM  [Products] where [ProductID]='" & PID & "'", True, False)
            fjson = "{" & fjson & "}"
            ' Accepts both stored shapes: a bare body such as "Size":3 becomes {"Size":3}, and a
            ' full object {"Size":3} becomes {{"Size":3}} and then collapses back to {"Size":3}.
            fjson = fjson.Replace("{{", "{").Replace("}}", "}")
            Dim fjson_rez As JObject = JsonConvert.DeserializeObject(fjson)
            ' An empty read ends up as {}, which has no values, so the controls keep their
            ' designer defaults.
            If (fjson_rez IsNot Nothing And fjson_rez.HasValues) Then
                CheckBoxDiscountRatio.Checked = Convert.ToBoolean(fjson_rez("DiscountRatioOn"))
                NumericUpDown2.Value = Convert.ToDecimal(fjson_rez("DiscountRatio2"))
                NumericUpDown3.Value = Convert.ToDecimal(fjson_rez("DiscountRatio3"))
                NumericUpDown4.Value = Convert.ToDecimal(fjson_rez("DiscountRatio4"))
                NumericUpDown5.Value = Convert.ToDecimal(fjson_rez("DiscountRatio5"))
                NumericUpDown6.Value = Convert.ToDecimal(fjson_rez("DiscountRatio6"))
                NumericUpDown7.Value = Convert.ToDecimal(fjson_rez("DiscountRatio7"))
                NumericUpDown8.Value = Convert.ToDecimal(fjson_rez("DiscountRatio8"))
                NumSize.Value = Convert.ToDecimal(fjson_rez("Size"))
                NumWeight.Value = Convert.ToDecimal(fjson_rez("Weight"))
                TextBoxWarehouse.Text = fjson_rez("Warehouse").ToString
                RichTextBoxPICS.Text = fjson_rez("Photo").ToString
            End If
        Catch ex As Exception
        End Try


        Try
            ' Reuses fjson for the second column; only MU and preQty come from it.
            fjson = SQL_quiry1("SELECT  [fjson]   FROM  [Products] where [ProductID]='" & PID & "'", True, False)
            fjson = "{" & fjson & "}"
            fjson = fjson.Replace("{{", "{").Replace("}}", "}")
            Dim fjson_rez As JObject = JsonConvert.DeserializeObject(fjson)
            If (fjson_rez IsNot Nothing And fjson_rez.HasValues) Then
                TextBoxMU.Text = fjson_rez("MU").ToString
                TextBoxpreQty.Text = fjson_rez("preQty").ToString
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        '---保存
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes ' confirms that some value has been modified

            TextBoxEditDate.Text = Now.ToString("yyyy-MM-dd")
            LabeTimeStamp.Text = Now.Ticks.ToString

            ' Validate and EndEdit push pending control edits into the bound row, and Update runs
            ' after them so that the database write includes those edits.
            Me.Validate()
            ProductsBindingSource.EndEdit()

            ProductsTableAdapter.Update(JalvitiaDataSet.Products)

            ' DiscountRatio is only ever set to True here, never cleared.
            If CheckBoxDiscountRatio.Checked Then
                DiscountRatio = True
            End If
            ' The text opens with a single quote because it becomes a SQL string literal. The
            ' Boolean is written as a quoted word that Convert.ToBoolean reads back on load.
            fjson = "'{""DiscountRatioOn"":""" & CheckBoxDiscountRatio.Checked & """"
            ' Invariant culture keeps a dot as the decimal separator, so 12,5 entered under es-ES
            ' is stored as 12.5 and parses as JSON.
            fjson = fjson & ",""DiscountRatio2"":" & NumericUpDown2.Value.ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatio3"":" & NumericUpDown3.Value.ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatio4"":" & NumericUpDown4.Value.ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatio5"":" & NumericUpDown5.Value.ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatio6"":" & NumericUpDown6.Value.ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatio7"":" & NumericUpDown7.Value.ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatio8"":" & NumericUpDown8.Value.ToString(CultureInfo.InvariantCulture)

            ' The box text is parsed with the current culture and re-emitted invariantly. An empty
            ' box becomes 0, and text that cannot be parsed throws and goes to the error message.
            fjson = fjson & ",""DiscountRatioPrice2"":" & Convert.ToDecimal(If(UnitPriceTextBox2.TextLength = 0, 0, UnitPriceTextBox2.Text)).ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatioPrice3"":" & Convert.ToDecimal(If(UnitPriceTextBox3.TextLength = 0, 0, UnitPriceTextBox3.Text)).ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatioPrice4"":" & Convert.ToDecimal(If(UnitPriceTextBox4.TextLength = 0, 0, UnitPriceTextBox4.Text)).ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatioPrice5"":" & Convert.ToDecimal(If(UnitPriceTextBox5.TextLength = 0, 0, UnitPriceTextBox5.Text)).ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatioPrice6"":" & Convert.ToDecimal(If(UnitPriceTextBox6.TextLength = 0, 0, UnitPriceTextBox6.Text)).ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatioPrice7"":" & Convert.ToDecimal(If(UnitPriceTextBox7.TextLength = 0, 0, UnitPriceTextBox7.Text)).ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""DiscountRatioPrice8"":" & Convert.ToDecimal(If(UnitPriceTextBox8.TextLength = 0, 0, UnitPriceTextBox8.Text)).ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""Size"":" & NumSize.Value.ToString(CultureInfo.InvariantCulture)
            fjson = fjson & ",""Weight"":" & NumWeight.Value.ToString(CultureInfo.InvariantCulture)
            ' JsonConvert.ToString quotes and escapes the text for JSON, then each apostrophe is
            ' doubled for the SQL literal, so O'Brien is stored as "O''Brien".
            fjson = fjson & ",""Warehouse"":" & JsonConvert.ToString(TextBoxWarehouse.Text).Replace("'", "''")
            fjson = fjson & ",""Photo"":" & JsonConvert.ToString(RichTextBoxPICS.Text).Replace("'", "''")

            fjson = fjson & "}'"


            ' Appends a second assignment, so the one UPDATE sets both fjson2 and fjson. With MU
            ' empty, fjson is stored as empty text, which the next load reads as {} and skips.
            If TextBoxMU.TextLength > 0 Then
                fjson = fjson & ",fjson='{""MU"":" & JsonConvert.ToString(TextBoxMU.Text).Replace("'", "''") & ",""preQty"":" & JsonConvert.ToString(TextBoxpreQty.Text).Replace("'", "''") & "}'"
            Else
                fjson = fjson & ",fjson=''"
            End If

            SQL_quiry1("update Products set  [fjson2]=" & fjson & " where [ProductID]='" & PID & "'", False, False)
            Me.Close()
        Catch ex As Exception
            ' On failure the form is not closed, so the user can correct the input and retry.
            If My.Settings.Language = "es-ES" Then
                MsgBox("Añadir producto de error." & vbNewLine & ex.Message)
            Else
                MsgBox("添加商品错误." & vbNewLine & ex.Message)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Closes without writing anything, and DialogResult is not set here.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
End Namespace
