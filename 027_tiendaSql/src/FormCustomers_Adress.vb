' Shows, edits and adds the addresses of one customer, chosen by cid. Load fills the dataset table
' with that customer's rows. The save buttons commit pending grid edits and write them back with
' Update. Button2 adds a new address by prompting, saving, inserting and refilling, in that order.
' The toolbar button passes cid on to the print form.
Namespace tienda_Sql
Public Class FormCustomers_Adress

    ''' <summary>
    ''' Overloads hides the base Form.Validate, so each Me.Validate() call below runs
    ''' ValidateActiveControl instead.
    ''' </summary>
    Public Overloads Function Validate() As Boolean
        Return ValidateActiveControl(Me)
    End Function

    ''' <summary>
    ''' Must be set before the form loads, because Load filters on it; it is also the customer id
    ''' for inserts and printing. An unset value is 0.
    ''' </summary>
    Public cid As Integer
    Private Sub Customers_AdressBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Customers_AdressBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit pushes the current row's edits into the dataset so that Update writes them.
        Me.Customers_AdressBindingSource.EndEdit()
        Me.Customers_AdressTableAdapter.Update(Me.JalvitiaDataSet.Customers_Adress)

    End Sub

    Private Sub FormCustomers_Adress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        Try
            Me.Customers_AdressTableAdapter.FillBy(Me.JalvitiaDataSet.Customers_Adress, cid)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Validate()
            Me.Customers_AdressBindingSource.EndEdit()
            Me.Customers_AdressTableAdapter.Update(Me.JalvitiaDataSet.Customers_Adress)
            ' Close runs only after Update succeeds; on an exception the form stays open and shows
            ' the message.
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim text1 = "地址"
            ' The default prompt text is used for every setting except exactly "es-ES".
            If My.Settings.Language = "es-ES" Then
                text1 = "Direcion"
            End If
            ' Insert writes straight to the database; the refill below clears the table first, so
            ' pending grid edits are saved before the insert. A cancelled prompt yields an empty
            ' string, and nothing is inserted.
            Dim adress As String = InputBox(text1)
            If String.IsNullOrEmpty(adress) Then Exit Sub
            Me.Validate()
            Me.Customers_AdressBindingSource.EndEdit()
            Me.Customers_AdressTableAdapter.Update(Me.JalvitiaDataSet.Customers_Adress)
            Me.Customers_AdressTableAdapter.Insert(cid, adress)
            Me.Customers_AdressTableAdapter.FillBy(Me.JalvitiaDataSet.Customers_Adress, cid)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Try
            ' CustomerID is assigned before Show so the print form has it when it opens.
            FormPrintAdress.CustomerID = cid
            FormPrintAdress.Show()


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
End Namespace
