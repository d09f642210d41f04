Namespace tienda_Sql
Public Class FormProductUpdateLog

    Private Sub FormProductUpdateLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

        Try


            ' Any exception from this fill, not only a missing table, runs the create and seed
            ' steps below.
            ProductUpdateLogTableAdapter.Fill(JalvitiaDataSet.ProductUpdateLog)
        Catch ex As Exception
            SQL_quiry1("CREATE TABLE ProductUpdateLog([ID] [int] IDENTITY(1,1) NOT NULL,[ProductID] [int] NOT NULL,[UpdateTimeStamp] [nchar](18) NOT NULL) ON [PRIMARY]", False, False)
            SQL_quiry1("INSERT INTO ProductUpdateLog (ProductID, UpdateTimeStamp) SELECT  ProductID, ProductID FROM Products", False, False)
            SQL_quiry1("Update String  set  LanguageName='22' WHERE   (TaxType = 5)", False, False)
            ' This retry is outside the Try, so its failure escapes the Load handler.
            ProductUpdateLogTableAdapter.Fill(JalvitiaDataSet.ProductUpdateLog)
        End Try

    End Sub
End Class
End Namespace
