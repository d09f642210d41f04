Namespace tienda_Sql
Public Class FormProductUpdateLog

    Private Sub FormProductUpdateLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        Try


            ' Any exception from this fill reaches the steps below; the create and seed
            ' run only when the table does not exist yet.
            ProductUpdateLogTableAdapter.Fill(JalvitiaDataSet.ProductUpdateLog)
        Catch ex As Exception
            SQL_quiry1("IF OBJECT_ID('ProductUpdateLog', 'U') IS NULL BEGIN CREATE TABLE ProductUpdateLog([ID] [int] IDENTITY(1,1) NOT NULL,[ProductID] [int] NOT NULL,[UpdateTimeStamp] [nchar](18) NOT NULL) ON [PRIMARY]; INSERT INTO ProductUpdateLog (ProductID, UpdateTimeStamp) SELECT  ProductID, ProductID FROM Products END", False, False)
            SQL_quiry1("Update String  set  LanguageName='22' WHERE   (TaxType = 5)", False, False)
            ' This retry has its own Try, so its failure is reported instead of escaping the Load handler.
            Try
                ProductUpdateLogTableAdapter.Fill(JalvitiaDataSet.ProductUpdateLog)
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try

    End Sub
End Class
End Namespace
