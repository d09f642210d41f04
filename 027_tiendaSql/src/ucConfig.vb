' Writes edits to one configuration row of the table named in cfgTableName back to SQL as soon as
' the text box or check box changes. The host must set cfgID and clear loading after filling the
' controls, or no update runs.
Namespace tienda_Sql
Public Class UcConfig
    Public cfgID As String
    Public loading As Boolean = True
    Public cfgTableName As String = "configLocal"
    Private Sub kevalue_TextChanged(sender As Object, e As EventArgs) Handles kevalue.TextChanged
        If loading Then Exit Sub
        If cfgID = "" Then Exit Sub
        ' Doubling quotes keeps the value inside the N'' literal, e.g. O'Neil becomes O''Neil.
        Dim vl As String = kevalue.Text.Replace("'", "''")
        Dim sql As String = String.Format("UPDATE {0} SET kevalue=N'{1}' WHERE ID='{2}'", cfgTableName, vl, cfgID.Replace("'", "''"))
        Call SQL_quiry1(sql, False, False)

    End Sub
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If loading Then Exit Sub
        If cfgID = "" Then Exit Sub

        Dim vl As String = If(CheckBox1.Checked, "1", "0")
        Dim sql As String = String.Format("UPDATE {0} SET kevalue=N'{1}' WHERE ID='{2}'", cfgTableName, vl, cfgID.Replace("'", "''"))
        Call SQL_quiry1(sql, False, False)
    End Sub

    Private Sub Me_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
End Namespace
