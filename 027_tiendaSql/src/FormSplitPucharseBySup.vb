' Splits purchase quantities by supplier, with a supplier list on the left and a grid of summed
' quantities per product. The data comes from one of three modes chosen from shared and public
' state. find picks the mode: a single purchase order when Load_Purcharse_ID is nonzero, otherwise
' a Purchase.OrderDate condition in cupdate2Localsql, otherwise an OrderDetailsRemote date
' condition in cupdate2sql. It then fills the list through sql_list and the unfiltered grid
' through sql_tb. Selecting a supplier reruns the mode's grid query filtered by that supplier's
' name, and the export-all action walks every supplier to write workbooks into desktop folders.
Imports DORVOLIO
Imports DORVOLIO.Models
Imports Microsoft.Extensions.DependencyInjection
Namespace tienda_Sql
Public Class FormSplitPucharseBySup
    Inherits Form
    ''' <summary>
    ''' Stays False while find rebinds the list. The selection handler only queries when it is True,
    ''' and otherwise clears the selection that binding produced.
    ''' </summary>
    Dim loadok As Boolean = False
    ''' <summary>
    ''' Set by the caller. When it is not empty it selects the remote-orders mode (unless an order
    ''' ID or cupdate2Localsql is set) and supplies title and file-name text, while the SQL
    ''' condition itself comes from cupdate2sql.
    ''' </summary>
    Public cupdate2 As String = ""
    ''' <summary>
    ''' Tail of a WHERE predicate appended directly after Purchase.OrderDate, so it must start with
    ''' a comparison or similar. A non-empty value selects the date mode over Purchase rows.
    ''' </summary>
    Public cupdate2Localsql As String = ""
    ''' <summary>
    ''' Predicate tail appended after OrderDetailsRemote.OrderDate. It is only read when cupdate2 is
    ''' not empty, so the two must be set together.
    ''' </summary>
    Public cupdate2sql As String = ""
    ''' <summary>
    ''' Resolved once per form instance from the application's service provider. Its fsql.Ado runs
    ''' the supplier list query.
    ''' </summary>
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()

    Private Sub FormSplitPucharseBySup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only the shared Alb number is cleared on close, so a later export-all does not name its
        ' folder after this purchase. Load_Purcharse_ID is left unchanged.
        Load_Purcharse_Alb_ID = 0
    End Sub

    Private Sub FormSplitPucharseBySup_Load(sender As Object, e As EventArgs) Handles Me.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    ''' <summary>
    ''' Loads the supplier list and the full grid for whichever mode applies, checking the order ID
    ''' first, then cupdate2Localsql, then cupdate2. If none is set, nothing is loaded.
    ''' </summary>
    Private Sub find()
        Try
            If Load_Purcharse_ID <> 0 Then
                ' For example, order 57 gives the title 按供应商分单 oid:57, which sql_list and sql_tb
                ' then replace, ending with the row count.
                Me.Text = "按供应商分单 oid:" & Load_Purcharse_ID
                ' Held False through sql_list so the selection events raised by rebinding do not
                ' trigger filtered grid queries.
                loadok = False

                ' The LEFT joins keep detail lines whose product or supplier is missing, so the
                ' list can hold one group with null SupplierID and CompanyName.
                sql_list("SELECT     Suppliers.SupplierID, Suppliers.CompanyName FROM Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN                      Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID   where (Purchase.OrderID = " & Load_Purcharse_ID & ")  GROUP BY Suppliers.CompanyName,  Suppliers.SupplierID   ORDER BY  Suppliers.CompanyName")

                ' Sums quantity per barcode, user code, name, location and supplier across the
                ' order's lines. For example, two lines of one barcode with 3 and 5 units show as
                ' one row of 8, and rows are ordered by storage location first.
                sql_tb("SELECT     Suppliers.CompanyName, Suppliers.Phone, [Purchase Details].BarCode, [Purchase Details].UserCode, [Purchase Details].ProductName, Products.StorageLocation,SUM([Purchase Details].Quantity) AS Quantity FROM         Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE (Purchase.OrderID = " & Load_Purcharse_ID & ") GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName ORDER BY Products.StorageLocation,Suppliers.CompanyName, Quantity DESC")

                loadok = True
            ElseIf cupdate2Localsql.Length > 0 Then
                Me.Text = "按供应商分单 :" & cupdate2Localsql
                loadok = False
                sql_list("SELECT     Suppliers.SupplierID, Suppliers.CompanyName FROM Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE Purchase.OrderDate " & cupdate2Localsql & "   GROUP BY Suppliers.CompanyName,  Suppliers.SupplierID   ORDER BY  Suppliers.CompanyName")

                sql_tb("SELECT     Suppliers.CompanyName, Suppliers.Phone, [Purchase Details].BarCode, [Purchase Details].UserCode, [Purchase Details].ProductName, Products.StorageLocation,SUM([Purchase Details].Quantity) AS Quantity FROM         Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE (Purchase.OrderDate  " & cupdate2Localsql & ") GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName ORDER BY Products.StorageLocation,Suppliers.CompanyName, Quantity DESC")

                loadok = True
            ElseIf cupdate2.Length > 0 Then
                Me.Text = "按供应商分单 :" & cupdate2
                loadok = False
                ' Remote lines are matched to products when their UserCode equals either the
                ' product's UserCode or its BarCode. A line matching several product rows joins
                ' once per match.
                sql_list("SELECT  Suppliers.SupplierID, Suppliers.CompanyName FROM   OrderDetailsRemote LEFT OUTER JOIN   Products ON OrderDetailsRemote.UserCode = Products.UserCode or OrderDetailsRemote.UserCode = Products.BarCode LEFT OUTER JOIN  Suppliers ON Products.SupplierID = Suppliers.SupplierID WHERE OrderDetailsRemote.OrderDate " & cupdate2sql & " GROUP BY Suppliers.CompanyName, Suppliers.SupplierID ORDER BY Suppliers.CompanyName")

                ' TOP (1000) caps the grid at the first 1000 grouped rows in the stated order.
                sql_tb("SELECT     TOP (1000) Suppliers.CompanyName, OrderDetailsRemote.UserCode, OrderDetailsRemote.ProductName, SUM(OrderDetailsRemote.Quantity) AS Quantity FROM  OrderDetailsRemote LEFT OUTER JOIN   Products ON OrderDetailsRemote.UserCode = Products.UserCode or OrderDetailsRemote.UserCode = Products.BarCode LEFT OUTER JOIN   Suppliers ON Products.SupplierID = Suppliers.SupplierID WHERE OrderDetailsRemote.OrderDate  " & cupdate2sql & " GROUP BY OrderDetailsRemote.UserCode, OrderDetailsRemote.ProductName, Suppliers.CompanyName ORDER BY Products.StorageLocation,Suppliers.CompanyName, Quantity DESC")

                loadok = True
            End If

        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebinds ListBoxSup to the supplier rows, showing CompanyName and carrying SupplierID as the
    ''' value. On error a message box is shown and the previous binding stays.
    ''' </summary>
    Private Sub sql_list(sqlstr As String)
        Try
            Me.Text = "读取中..."
            Dim ds1 As DataTable
            Try
                ' Clears the current selection before rebinding. The inner Try swallows any
                ' failure so binding still proceeds.
                ListBoxSup.SelectedIndex = -1
            Catch ex As Exception
            End Try
            sqlstr = AdvJSON(sqlstr, True)
            ds1 = _state.fsql.Ado.ExecuteDataTable(sqlstr)
            ListBoxSup.DisplayMember = "CompanyName"
            ListBoxSup.ValueMember = "SupplierID"
            ' DataSource is assigned after DisplayMember and ValueMember so the first binding
            ' already uses those columns. This assignment can raise SelectedIndexChanged, which is
            ' why find holds loadok False.
            ListBoxSup.DataSource = ds1
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last grid query text before AdvJSON, kept so CheckBox1 can rerun it.
    ''' </summary>
    Dim sqlstr1 As String = ""
    ''' <summary>
    ''' Fills DataGridView1 from a query and shows the row count in the title. When CheckBox1 is
    ''' ticked, the query is first rewritten to add ReorderLevel and PlanQuantity, for example a
    ''' level of 20 with 8 ordered gives 12.
    ''' </summary>
    Private Sub sql_tb(sqlstr As String)
        Try
            Me.Text = "读取中..."
            Try
                If CheckBox1.Checked Then
                    ' Plain text replacement only takes effect on the exact SELECT and GROUP BY
                    ' wording of the Purchase Details queries. ReorderLevel has to join the GROUP
                    ' BY because it is selected without an aggregate.
                    sqlstr = sqlstr.Replace(" AS Quantity FROM", "AS Quantity, Products.ReorderLevel, Products.ReorderLevel-SUM([Purchase Details].Quantity) AS PlanQuantity FROM")
                    sqlstr = sqlstr.Replace("GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName", "GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName, Products.ReorderLevel ")
                End If
            Catch ex As Exception

            End Try
            ' Saved after the CheckBox1 rewrite but before AdvJSON, so a rerun applies AdvJSON to
            ' the raw text again.
            sqlstr1 = sqlstr
            sqlstr = AdvJSON(sqlstr, True)
            dgv填充数据并翻译(DataGridView1, sqlstr, "", Nothing, False)
            Me.Text = "记录行数:" & DataGridView1.RowCount
            Me.Cursor = Cursors.Arrow

        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When loadok is True, reruns the current mode's grid query restricted by HAVING to the
    ''' selected supplier name, with quotes doubled so A'B becomes N'A''B'. Modes are checked here
    ''' as cupdate2Localsql, then cupdate2, then order ID, which is a different order from find.
    ''' </summary>
    Private Sub ListBoxSup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxSup.SelectedIndexChanged
        Try
            If loadok Then
                If cupdate2Localsql.Length > 0 Then
                    ' A null CompanyName never satisfies the HAVING equality, so selecting the
                    ' null-supplier entry leaves the grid empty.
                    sql_tb("SELECT     Suppliers.CompanyName, Suppliers.Phone, [Purchase Details].BarCode, [Purchase Details].UserCode, [Purchase Details].ProductName, Products.StorageLocation,SUM([Purchase Details].Quantity) AS Quantity FROM         Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE (Purchase.OrderDate " & cupdate2Localsql & ") GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName   HAVING      (Suppliers.CompanyName = N'" & ListBoxSup.Text.Replace("'", "''") & "') ORDER BY Products.StorageLocation,Suppliers.CompanyName")
                ElseIf cupdate2.Length > 0 Then
                    sql_tb("SELECT     TOP (1000) Suppliers.CompanyName, OrderDetailsRemote.UserCode, OrderDetailsRemote.ProductName, SUM(OrderDetailsRemote.Quantity) AS Quantity FROM  OrderDetailsRemote LEFT OUTER JOIN   Products ON OrderDetailsRemote.UserCode = Products.UserCode or OrderDetailsRemote.UserCode = Products.BarCode LEFT OUTER JOIN   Suppliers ON Products.SupplierID = Suppliers.SupplierID WHERE OrderDetailsRemote.OrderDate  " & cupdate2sql & " GROUP BY OrderDetailsRemote.UserCode, OrderDetailsRemote.ProductName, Suppliers.CompanyName  HAVING      (Suppliers.CompanyName = N'" & ListBoxSup.Text.Replace("'", "''") & "') ORDER BY Products.StorageLocation,Suppliers.CompanyName, Quantity DESC")
                Else
                    sql_tb("SELECT     Suppliers.CompanyName, Suppliers.Phone, [Purchase Details].BarCode, [Purchase Details].UserCode, [Purchase Details].ProductName, Products.StorageLocation,SUM([Purchase Details].Quantity) AS Quantity FROM         Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE (Purchase.OrderID = " & Load_Purcharse_ID & " ) GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName   HAVING      (Suppliers.CompanyName = N'" & ListBoxSup.Text.Replace("'", "''") & "') ORDER BY Products.StorageLocation,Suppliers.CompanyName")
                End If
            Else
                ' During binding, undoes the selection the data source set, so nothing stays
                ' selected until loading finishes.
                ListBoxSup.SelectedIndex = -1
            End If
        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Exports the grid as currently shown, whether filtered or not. The file name drops quotes and
    ''' commas from the supplier name and appends the order ID and the current time.
    ''' </summary>
    Private Sub 导出ExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 导出ExcelToolStripMenuItem.Click
        Try
            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DataGridView1, "供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "") & "-OID-" & Load_Purcharse_ID & "-" & Now(), 1, False, False, False, False, "", Nothing)

        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For each supplier in list order, selects it, runs the mode's filtered query and exports the
    ''' grid when it has rows, then opens the export root. Setting SelectedIndex also fires the
    ''' selection handler, so the explicit sql_tb call that follows decides what is exported.
    ''' </summary>
    Private Sub 全部导出ExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 全部导出ExcelToolStripMenuItem.Click
        Try
            Dim aaa As String
            For i As Integer = 0 To ListBoxSup.Items.Count - 1
                ListBoxSup.SelectedIndex = i
                If cupdate2Localsql.Length > 0 Then

                    sql_tb("SELECT     Suppliers.CompanyName, Suppliers.Phone, [Purchase Details].BarCode, [Purchase Details].UserCode, [Purchase Details].ProductName, Products.StorageLocation,SUM([Purchase Details].Quantity) AS Quantity FROM         Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE (Purchase.OrderDate " & cupdate2Localsql & ")  GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName   HAVING      (Suppliers.CompanyName = N'" & ListBoxSup.Text.Replace("'", "''") & "') ORDER BY Products.StorageLocation,Suppliers.CompanyName")
                    ' Single quotes and commas are stripped from the supplier name, so A'B, C
                    ' becomes 供应商- AB C.
                    aaa = "供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "")
                    ' The 已处理 subfolder is only created together with a new supplier folder. An
                    ' existing folder is left untouched.
                    If Not IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\" & aaa) Then
                        IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\" & aaa)
                        IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\" & aaa & "\已处理")
                    End If
                    If DataGridView1.RowCount > 0 Then
                        ' Empty results export nothing, although the folder already exists. The
                        ' date part of the name is cupdate2 with 0-00-00 removed.
                        ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DataGridView1, aaa & "\供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "") & "-[Fecha-" & cupdate2.Replace("0-00-00", "") & "]-" & Now(), 1, False, False, False, True, "", Nothing)
                    End If

                ElseIf cupdate2.Length > 0 Then
                    sql_tb("SELECT     TOP (1000) Suppliers.CompanyName, OrderDetailsRemote.UserCode, OrderDetailsRemote.ProductName, SUM(OrderDetailsRemote.Quantity) AS Quantity FROM  OrderDetailsRemote LEFT OUTER JOIN   Products ON OrderDetailsRemote.UserCode = Products.UserCode or OrderDetailsRemote.UserCode = Products.BarCode LEFT OUTER JOIN   Suppliers ON Products.SupplierID = Suppliers.SupplierID WHERE OrderDetailsRemote.OrderDate  " & cupdate2sql & " GROUP BY OrderDetailsRemote.UserCode, OrderDetailsRemote.ProductName, Suppliers.CompanyName  HAVING      (Suppliers.CompanyName = N'" & ListBoxSup.Text.Replace("'", "''") & "') ORDER BY Products.StorageLocation,Suppliers.CompanyName, Quantity DESC")
                    aaa = "供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "")
                    If Not IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\" & aaa) Then
                        IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\" & aaa)
                        IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\" & aaa & "\已处理")
                    End If
                    If DataGridView1.RowCount > 0 Then
                        ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DataGridView1, aaa & "\供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "") & "-[Fecha-" & cupdate2.Replace("0-00-00", "") & "]-" & Now(), 1, False, False, False, True, "", Nothing)
                    End If

                Else
                    ' For the settings values jx and jalremex2, every supplier is written into one
                    ' folder per order through ExpExceljx. Other values get one folder per
                    ' supplier.
                    If My.Settings.DianHuoFTP = "jx" Or My.Settings.DianHuoFTP = "jalremex2" Then
                        ' Quantity comes third in this SELECT, so the exported columns follow that
                        ' order.
                        sql_tb("SELECT    Suppliers.CompanyName, Suppliers.Phone,  SUM([Purchase Details].Quantity) AS Quantity,[Purchase Details].BarCode, [Purchase Details].UserCode, [Purchase Details].ProductName,Products.StorageLocation  FROM         Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE (Purchase.OrderID = " & Load_Purcharse_ID & " ) GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName   HAVING      (Suppliers.CompanyName = N'" & ListBoxSup.Text.Replace("'", "''") & "') ORDER BY Products.StorageLocation,Suppliers.CompanyName")
                        ' Supplier name and phone stay visible only when OrderShowDtoPrice is set.
                        DataGridView1.Columns("CompanyName").Visible = My.Settings.OrderShowDtoPrice
                        DataGridView1.Columns("Phone").Visible = My.Settings.OrderShowDtoPrice
                        ' For example, Alb ID 12 gives Alb-12, while Alb ID 0 with order 57 gives
                        ' OID-57.
                        Dim aaa1 As String = If(Load_Purcharse_Alb_ID <> 0, "Alb-" & Load_Purcharse_Alb_ID, "OID-" & Load_Purcharse_ID)
                        If Not IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP\" & aaa1) Then
                            IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP\" & aaa1)
                            IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP\" & aaa1 & "\已处理")
                        End If
                        If DataGridView1.RowCount > 0 Then
                            ClassExpToFile.ExpExceljx(DataGridView1, aaa1 & "\供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "") & If(Load_Purcharse_Alb_ID <> 0, "-Alb-" & Load_Purcharse_Alb_ID, "-OID-" & Load_Purcharse_ID), 1, True, False)
                        End If
                    Else
                        ' This variant leaves supplier name and phone out of the grid, so only the
                        ' folder and file name identify the supplier.
                        sql_tb("SELECT      [Purchase Details].BarCode, [Purchase Details].UserCode, [Purchase Details].ProductName, Products.StorageLocation,SUM([Purchase Details].Quantity) AS Quantity FROM         Purchase LEFT OUTER JOIN [Purchase Details] ON Purchase.OrderID = [Purchase Details].OrderID LEFT OUTER JOIN Products LEFT OUTER JOIN Suppliers ON Products.SupplierID = Suppliers.SupplierID ON [Purchase Details].ProductID = Products.ProductID  WHERE (Purchase.OrderID = " & Load_Purcharse_ID & " ) GROUP BY [Purchase Details].BarCode, Products.StorageLocation, Suppliers.Phone, Suppliers.CompanyName, [Purchase Details].UserCode, [Purchase Details].ProductName   HAVING      (Suppliers.CompanyName = N'" & ListBoxSup.Text.Replace("'", "''") & "') ORDER BY Products.StorageLocation,Suppliers.CompanyName")
                        aaa = "供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "")
                        If Not IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP\" & aaa) Then
                            IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP\" & aaa)
                            IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP\" & aaa & "\已处理")
                        End If
                        If DataGridView1.RowCount > 0 Then
                            ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, DataGridView1, aaa & "\供应商- " & ListBoxSup.Text.Replace("'", "").Replace(",", "") & If(Load_Purcharse_Alb_ID <> 0, "-Alb-" & Load_Purcharse_Alb_ID, "-OID-" & Load_Purcharse_ID) & "-" & Now(), 1, False, False, True, False, "", Nothing)
                        End If
                    End If
                End If
            Next
            MsgBox("OK")
            ' Opens EXP_BUY_SUP_2 for either date mode and EXP_BUY_SUP for a single order.
            If cupdate2.Length > 0 Then
                Process.Start(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\")
            ElseIf cupdate2Localsql.Length > 0 Then
                Process.Start(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP_2\")
            Else
                Process.Start(My.Computer.FileSystem.SpecialDirectories.Desktop & "\EXP_BUY_SUP\")
            End If
        Catch ex As Exception
            MsgBox("Error:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reruns the last grid query so the reorder columns appear. Unticking does not requery, so
    ''' those columns stay until the next load or selection.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            sql_tb(sqlstr1)
        End If
    End Sub

    Private Sub 刷新ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 刷新ToolStripMenuItem.Click
        find()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabled before loading so each enable of the timer runs find only once.
        Timer1.Enabled = False
        find()

    End Sub


End Class
End Namespace
