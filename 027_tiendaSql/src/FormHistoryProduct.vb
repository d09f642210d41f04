Namespace tienda_Sql
''' <summary>
''' A product's sale and purchase history, under the name the reports use: FormModiPrice (whose
''' Load still bears this name). FindHistory2 finds the product by its ID; with
''' updatePID2Usercode the search box then shows the product's code instead of the ID.
''' </summary>
Friend Class FormHistoryProduct
    Inherits FormModiPrice

    Public updatePID2Usercode As Boolean = False

    Public Sub FindHistory2(pid As Integer)
        find2(pid)
        If updatePID2Usercode AndAlso UserCodeTextBox.Text <> "" Then TextBoxFind.Text = UserCodeTextBox.Text
    End Sub
End Class
End Namespace
