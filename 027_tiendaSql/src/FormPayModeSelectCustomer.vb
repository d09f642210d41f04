' On load the form fills the customers table with every row. Find refills it through FillBy5 with
' a pattern built from the search text and the chosen match mode, or reloads all rows when the box
' is empty.
Namespace tienda_Sql
Public Class FormPayModeSelectCustomer

    Private Sub FormPayModeSelectCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CustomersTableAdapter.Fill(Me.JalvitiaDataSet.Customers)

    End Sub
    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        If TextBoxFind.Text = "" Then
            Me.CustomersTableAdapter.Fill(Me.JalvitiaDataSet.Customers)
        Else
            Try
                Dim str As String = ""

                ' Index 0 or -1 (no mode chosen) gives a contains match; for "ana", 0 gives
                ' "%ana%", 1 gives "ana", 2 gives "ana%" and 3 gives "%ana".
                Select Case ComboBoxSqlType.SelectedIndex
                    Case 0, -1
                        str = "%" & TextBoxFind.Text & "%"
                    Case 1
                        str = TextBoxFind.Text
                    Case 2
                        str = TextBoxFind.Text & "%"
                    Case 3
                        str = "%" & TextBoxFind.Text
                End Select
                ' Convert.ToInt32 throws on non-numeric text such as "ana", which moves control to
                ' the catch block.
                Me.CustomersTableAdapter.FillBy5(Me.JalvitiaDataSet.Customers, str, Convert.ToInt32((TextBoxFind.Text)))
            Catch ex As Exception
                Try
                    Dim str As String = ""

                    Select Case ComboBoxSqlType.SelectedIndex
                        Case 0, -1
                            str = "%" & TextBoxFind.Text & "%"
                        Case 1
                            str = TextBoxFind.Text
                        Case 2
                            str = TextBoxFind.Text & "%"
                        Case 3
                            str = "%" & TextBoxFind.Text
                    End Select
                    ' This retries with the same pattern and 0 as the number, and a second failure
                    ' is shown in a message box.
                    Me.CustomersTableAdapter.FillBy5(Me.JalvitiaDataSet.Customers, str, 0)
                Catch ex2 As Exception
                    MessageBox.Show(ex2.Message)
                End Try
            End Try
        End If
    End Sub
End Class
End Namespace
