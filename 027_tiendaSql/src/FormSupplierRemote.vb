' When the form loads, fetches at most one Suppliers row whose CompanyName matches TextBoxSID,
' using the connection string in TextBoxCon, and binds it to SuppliersBindingSource.
Imports System.Data
Imports System.Data.SqlClient

Namespace tienda_Sql
Public Class FormSupplierRemote
    Private Sub FormSupplierRemote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' An empty connection string skips the lookup and leaves the binding source unchanged.
            If TextBoxCon.TextLength = 0 Then
                Return
            End If
            Try
                Dim conn As SqlConnection
                conn = New SqlClient.SqlConnection(TextBoxCon.Text)

                Dim cmd As SqlCommand
                cmd = New SqlClient.SqlCommand("SELECT top 1 * FROM   Suppliers Where CompanyName = @CompanyName", conn)
                cmd.Parameters.AddWithValue("@CompanyName", TextBoxSID.Text)
                Dim sda As SqlDataAdapter = New SqlClient.SqlDataAdapter()

                cmd.CommandType = CommandType.Text
                sda.SelectCommand = cmd
                Dim dbDataSet As DataTable = New DataTable()

                ' Fill opens and closes the connection itself, and any query error is shown by the
                ' inner Catch.
                sda.Fill(dbDataSet)
                SuppliersBindingSource.DataSource = dbDataSet
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        Catch ex As Exception
        End Try
    End Sub
End Class
End Namespace
