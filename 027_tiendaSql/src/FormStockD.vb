' Shows stock totals for the Products table on load: total and normal stock from two scalar
' queries, then a total size and weight line if any product has fjson2 data. Each step has its own
' Try, so a failing query leaves its message or a blank while the others still run.
Namespace tienda_Sql
Public Class FormStockD



    Private Sub ProductsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        ' Ends the pending edit after Validate and before Update, so that edit is in the table
        ' when it is written back.
        Me.ProductsBindingSource.EndEdit()
        Me.ProductsTableAdapter.Update(Me.JalvitiaDataSet.Products)

    End Sub

    Private Sub FormStockD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            StockTextBox.Text = ProductsTableAdapter.ScalarQueryStockTotal().ToString()
        Catch ex As Exception
            StockTextBox.Text = ex.Message
        End Try

        Try
            Stock1TextBox.Text = ProductsTableAdapter.ScalarQueryStockNormal().ToString()
        Catch ex As Exception
            Stock1TextBox.Text = ex.Message
        End Try
        Try
            ' Val turns a non-numeric count into 0, which skips the summary.
            If Val(SQL_quiry1("SELECT  count(*)  FROM      Products WHERE   (fjson2 IS NOT NULL)", True, False)) > 0 Then
                ' Each row adds Size times UnitsInStock, with a missing Size counted as 0. For
                ' example, Size 2 with stock 3 plus a row without Size gives 6. Weight is summed
                ' the same way, over rows with stock above 0.
                Dim Thesql2 As String = "SELECT  '总尺寸 : ' + CAST(sum( CASE WHEN dbo.fn_parsejson(fjson2,N'Size') is null then 0 else   CAST(dbo.fn_parsejson(fjson2,N'Size') AS FLOAT) end * UnitsInStock)  AS varchar(max))       + '  总重量 :' + CAST( sum(CASE WHEN dbo.fn_parsejson(fjson2,N'Weight') is null then 0 else   CAST(dbo.fn_parsejson(fjson2,N'Weight') AS FLOAT) end * UnitsInStock)  AS varchar(max)) FROM      Products WHERE   (fjson2 IS NOT NULL  and UnitsInStock>0)"
                LabelWeight.Text = SQL_quiry1(Thesql2, True, False)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
End Namespace
