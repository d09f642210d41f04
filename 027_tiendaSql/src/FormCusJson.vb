' Edits the JSON settings stored in a customer's fjson column. On load it reads the column for
' Edit_CustomerID and makes it parse whether or not it already has braces, then fills the
' controls. Saving rebuilds the object from the controls, lowercasing the text fields, and writes
' it back. Closing persists the tax-number checkbox to settings and to appWithTaxNO.
Imports DORVOLIO.vb.MsSQL
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace tienda_Sql
Public Class FormCusJson
    ''' <summary>
    ''' Must be set before Load. Both the SELECT and the UPDATE match on it, with single quotes
    ''' doubled for the SQL literal.
    ''' </summary>
    Friend Edit_CustomerID As String
    Dim fjson As String = ""

    Private Sub FormCusJson_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        SetSettings("appWithTaxNO", CheckBox1.Checked, "VIP+税号")

        appWithTaxNO = CheckBox1.Checked
    End Sub

    Private Sub FormCusJson_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        Me.CategoriesTableAdapter.Fill(Me.JalvitiaDataSet.Categories)

        fjson = SQL_quiry1("SELECT  [fjson]   FROM  [Customers] where [CustomerID]='" + Edit_CustomerID.Replace("'", "''") + "'", True, False)
        ' A bare "app":"True" becomes {"app":"True"}. An already-braced {"app":"True"} first
        ' becomes {{...}}, and the next line collapses that back to single braces.
        fjson = "{" + fjson + "}"
        fjson = fjson.Replace("{{", "{").Replace("}}", "}")

        Dim jsonObj As JObject = JsonConvert.DeserializeObject(fjson)

        If jsonObj IsNot Nothing And jsonObj.HasValues Then

            CheckBoxAutApp.Checked = jsonObj("app")
            TextBoxUSERNAME.Text = jsonObj("username")
            MaskedTextBoxPW.Text = jsonObj("pw")

            ' A missing or unconvertible key is ignored here, so the control keeps its designer
            ' value.
            Try
                TextBoxGroup.Text = jsonObj("Group")
            Catch ex As Exception

            End Try
            Try
                NumericUpDown2.Value = jsonObj("DG")
            Catch ex As Exception

            End Try
            Try
                CheckBoxIBEE.Checked = jsonObj("ibee")
            Catch ex As Exception

            End Try
        End If

        CheckBox1.Checked = appWithTaxNO
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.DialogResult = DialogResult.Yes

        ' Checkbox states are stored as the strings "True"/"False", and DG as an integer.
        Dim outObj As New JObject(
            New JProperty("app", CheckBoxAutApp.Checked.ToString()),
            New JProperty("username", TextBoxUSERNAME.Text.ToLower),
            New JProperty("pw", MaskedTextBoxPW.Text.ToLower),
            New JProperty("Group", TextBoxGroup.Text.ToLower),
            New JProperty("ibee", CheckBoxIBEE.Checked.ToString()),
            New JProperty("DG", Convert.ToInt32(NumericUpDown2.Value)))
        fjson = outObj.ToString(Formatting.None)

        SQL_quiry1("update Customers set  [fjson]='" + fjson.Replace("'", "''") + "' where [CustomerID]='" + Edit_CustomerID.Replace("'", "''") + "'", True, False)
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        FormDiscountGroup.Activate()
        FormDiscountGroup.Show()
    End Sub

End Class
End Namespace
