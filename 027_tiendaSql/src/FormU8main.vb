' Fetches one customer's record and dispatch notes from the database built from My.MySettings,
' merges the chosen notes' lines and passes them to the local import forms. The customer code in
' TextBox客户编号 drives two queries, and the dispatch note list then feeds DataGridView合并单据内容, either
' by merging the ticked notes or by clicking a single row. Import goes through the clipboard:
' 全选复制表格 writes a grid as tab-separated text, and FormImportCustomer or FormPurchaseDirect20 is
' driven to take it in. Errors go to LabelInfo or the log list and are not rethrown.
Imports DORVOLIO
Imports tienda_Sql.ModuleMain

Namespace tienda_Sql
Public Class FormU8main
    Public Sub New()
        InitializeComponent()
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub LinkLabel16_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Try
            ' This uses the VB default form instance, so after Dispose the next click gets a fresh
            ' dialog. Only an OK result copies constr into uplevelServer_TextBox10. If ShowDialog
            ' throws, Dispose is skipped.
            If FormRemoteConStrAgente.ShowDialog = DialogResult.OK Then
                Dim constr = FormRemoteConStrAgente.constr
                Me.uplevelServer_TextBox10.Text = constr
            End If
            FormRemoteConStrAgente.Dispose()
        Catch ex As Exception
            Me.LabelInfo.Text = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Returns one row per dispatch note, with iSum summed over its lines and newest first. The
    ''' constant 选择 bit column is the checkbox that Button合并 reads, and it is the only column
    ''' CellBeginEdit lets the user edit. {0} is the customer code, with its quotes already doubled
    ''' by the caller.
    ''' </summary>
    Dim sql获取客户单据列表 As String = "SELECT   cast(0 as bit) AS 选择 ,   DispatchList.dDate AS 日期, DispatchList.cSOCode AS 订单号, DispatchList.cDLCode AS 发货单号, sum(DispatchLists.iSum) AS 金额, DispatchList.cMemo AS 备注, 
                      DispatchList.cCusName AS 客户名, DispatchList.cDefine14 AS 电话  
FROM         DispatchList INNER JOIN
                      DispatchLists ON DispatchList.DLID = DispatchLists.DLID
WHERE     (DispatchList.cCusCode = '{0}')  
Group by DispatchList.dDate , DispatchList.cSOCode  , DispatchList.cDLCode  , DispatchList.cMemo  , 
                      DispatchList.cCusName  , DispatchList.cDefine14
ORDER BY 日期 DESC"

    ''' <summary>
    ''' The WHERE uses LIKE, so a % in the typed code can match several customers, but both imports
    ''' read only row 0. Fax and 折扣 are constants, so each row carries '' and 0 in the columns that
    ''' 全选复制表格 copies in this order.
    ''' </summary>
    Dim sql客户资料 As String = "SELECT 
  [cCusName] as 客户名称
  ,[cCusCode] as 联系人
  ,cCusRegCode	as  税号
  ,cCusAddress as 地址
  ,cCusDefine9	as 城市
  ,cCusDefine10 as 省份        
  ,cCusPostCode	as 邮编
  ,cCusPhone	as 电话号码
  ,'' as Fax
  ,0 as 折扣
  ,[cCusCode] as 客户编号 
  FROM [Customer] where ccuscode like '{0}'"
    ''' <summary>
    ''' Grouping by code, price and name keeps one item sold at two prices as two rows, with
    ''' quantities summed per row. The columns stand as FormPurchaseDirect20's entry grid takes a
    ''' paste (code, barcode, name, cost, price, the two pack sizes F and G left empty, quantity).
    ''' </summary>
    Dim sql多单据合并 As String = "SELECT     DispatchLists.cInvCode as 编号,DispatchLists.cInvCode as 编号, DispatchLists.cInvName as 商品,DispatchLists.iTaxUnitPrice as 单价,DispatchLists.iTaxUnitPrice as 单价,'' as F,'' as G, SUM( DispatchLists.iQuantity) as 数量
FROM         DispatchLists INNER JOIN
                          (SELECT     DLID
                            FROM          DispatchList
                            WHERE      {0} ) AS derivedtbl_1 ON DispatchLists.DLID = derivedtbl_1.DLID
group by DispatchLists.cInvCode,DispatchLists.iTaxUnitPrice,  DispatchLists.cInvName
ORDER BY DispatchLists.cInvCode"

    ''' <summary>
    ''' Both queries use the same escaped code. The merged grid is cleared last, so lines from an
    ''' earlier customer cannot be imported against the new one. If the first query throws, the
    ''' second is skipped.
    ''' </summary>
    Private Sub Button查找客户单据_Click(sender As Object, e As EventArgs) Handles Button查找客户单据.Click
        Dim strConn = Exp_sql_ConnectionString(My.MySettings.Default.U8ddns, My.MySettings.Default.u8Server, "", My.MySettings.Default.RemotePort, True)
        Dim sql = ""
        Try

            sql = String.Format(sql客户资料, Me.TextBox客户编号.Text.Replace("'", "''"))
            Me.TextBoxSQLtxt.Text = sql
            Log("执行查找客户单据" & dgv填充数据并翻译(Me.DataGridView客户资料, sql, strConn, Nothing, False))

            sql = String.Format(sql获取客户单据列表, Me.TextBox客户编号.Text.Replace("'", "''"))
            Log("执行查找客户单据" & dgv填充数据并翻译(Me.DataGridView客户单据列表, sql, strConn, Nothing, False))

            Me.DataGridView合并单据内容.DataSource = Nothing
            Me.DataGridView合并单据内容.Rows.Clear()

        Catch ex As Exception
            LabelInfo.Text = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' Each entry is prefixed with the short time, for example "14:05 执行sql".
    ''' </summary>
    Protected Sub Log(i As String)
        ListBoxLog.Items.Add(Now.ToShortTimeString().ToString & " " & i)
    End Sub
    Private Sub FormU8main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Copies each visible cell in column order, followed by a tab, including the last one, and
    ''' ends each row with CRLF. For example, visible values A and 1 give "A\t1\t\r\n". The
    ''' clipboard's previous text is replaced.
    ''' </summary>
    Friend Sub 全选复制表格(DataGridView1 As DataGridView)
        Dim builder As New Text.StringBuilder
        Dim pr, j As Integer
        Dim tmp = ""
        Dim tmp1 = ""

        For j = 0 To DataGridView1.Rows.Count - 1
            For pr = 0 To DataGridView1.Columns.Count - 1
                If DataGridView1.Columns(pr).Visible Then
                    tmp = If(DataGridView1(pr, j).IsNull, "", DataGridView1(pr, j).Value)
                    builder.Append(tmp & vbTab)
                End If
            Next
            builder.Append(vbCrLf)
        Next
        My.Computer.Clipboard.SetText(builder.ToString)
    End Sub
    ''' <summary>
    ''' 导入客户资料 also writes the clipboard, so the merged lines must be copied after it and before
    ''' 粘贴功能入口. CustomerID is looked up with SQL_quiry1 by VIPID equal to 客户编号 from row 0. If the
    ''' returned text cannot go through CInt, the exception ends up in the log.
    ''' </summary>
    Private Sub Button导入_Click(sender As Object, e As EventArgs) Handles Button导入.Click
        Try
            If Me.DataGridView合并单据内容.RowCount = 0 Then
                Log("数据为空，不导入")
                Exit Sub
            End If
            导入客户资料()
            Dim ccusCode = Me.DataGridView客户资料.Rows(0).Cells("客户编号").Value.ToString()
            Dim s = SQL_quiry1(String.Format("SELECT [CustomerID]  FROM [Customers] where [VIPID]='{0}'", ccusCode.Replace("'", "''")), False, False)

            ' The form comes from App.serviceProvider. It is cleared and its options are set
            ' before CID is assigned and the paste runs.
            Dim f As FormPurchaseDirect20 = App.serviceProvider.GetService(GetType(FormPurchaseDirect20))
            f.Show()
            f.Activate()
            f.清空()
            f.CheckBoxSale.Checked = True
            f.RadioButtonUpdateAll.Checked = True
            f.CheckBox8.Checked = True
            全选复制表格(Me.DataGridView合并单据内容)

            f.CID = CInt(s)
            f.粘贴功能入口()

        Catch ex As Exception
            Log("导入单据出错:" & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Builds a WHERE condition from the ticked rows. tmp is empty before the first term and " or "
    ''' after it, so rows 0001 and 0002 give "cDLCode ='0001' or cDLCode ='0002'". A row whose cells
    ''' cannot be read is reported in LabelInfo, and the loop goes on.
    ''' </summary>
    Private Sub Button合并_Click(sender As Object, e As EventArgs) Handles Button合并.Click
        Dim build = New Text.StringBuilder
        Dim tmp = ""
        For Each dr As DataGridViewRow In DataGridView客户单据列表.Rows

            Try
                Dim tmp1 = ""
                If dr.Cells("选择").Value Then
                    Try
                        Dim Number = dr.Cells("发货单号").Value.ToString.Replace("'", "''")
                        build.Append(tmp & "cDLCode ='" & Number & "'")
                        tmp = " or "
                    Catch ex As Exception
                        LabelInfo.Text = ex.Message
                    End Try
                End If
            Catch ex As Exception
                LabelInfo.Text = ex.Message
            End Try

        Next
        Dim strConn = Exp_sql_ConnectionString(My.MySettings.Default.U8ddns, My.MySettings.Default.u8Server, "", My.MySettings.Default.RemotePort, True)
        Dim sql = ""
        Try

            ' CChar(tmp) takes only the first character of tmp, so TrimEnd strips trailing spaces
            ' and not the whole " or ".
            sql = String.Format(sql多单据合并, build.ToString.TrimEnd(CChar(tmp)))
            Me.TextBoxSQLtxt.Text = sql
            Log("执行sql多单据合并" & dgv填充数据并翻译(Me.DataGridView合并单据内容, sql, strConn, Nothing, False))

        Catch ex As Exception
            LabelInfo.Text = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' Shows a single note's lines by reusing the merge query with one condition. With no current
    ''' cell, cell (0,0) is selected first. On an empty grid that throws, and the error is caught.
    ''' The status label is set even after an error.
    ''' </summary>
    Private Sub DataGridView客户单据列表_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView客户单据列表.CellContentClick
        Try
        If Me.DataGridView客户单据列表.CurrentCell Is Nothing Then
            Me.DataGridView客户单据列表.CurrentCell = Me.DataGridView客户单据列表.Item(0, 0)
        End If
        Dim number = Me.DataGridView客户单据列表.Rows(Me.DataGridView客户单据列表.CurrentCell.RowIndex).Cells("发货单号").Value.ToString
        number = "cDLCode ='" & number.Replace("'", "''") & "'"

        Dim strConn = Exp_sql_ConnectionString(My.MySettings.Default.U8ddns, My.MySettings.Default.u8Server, "", My.MySettings.Default.RemotePort, True)
        Dim sql = ""

            sql = String.Format(sql多单据合并, number)
            Me.TextBoxSQLtxt.Text = sql
            Log("执行sql查看单据" & dgv填充数据并翻译(Me.DataGridView合并单据内容, sql, strConn, Nothing, False))

        Catch ex As Exception
            LabelInfo.Text = ex.Message
        End Try
        ToolStripStatusLabel1.Text = Now.Ticks & "CellContentClick:"
    End Sub

    ''' <summary>
    ''' Runs whatever SQL is currently in TextBoxSQLtxt, including the user's edits, into the merged
    ''' grid, then switches to the first tab.
    ''' </summary>
    Private Sub Button执行_Click(sender As Object, e As EventArgs) Handles Button执行.Click
        Dim strConn = Exp_sql_ConnectionString(My.MySettings.Default.U8ddns, My.MySettings.Default.u8Server, "", My.MySettings.Default.RemotePort, True)
        Dim sql = ""
        Try

            sql = Me.TextBoxSQLtxt.Text
            Me.TextBoxSQLtxt.Text = sql
            Log("执行sql" & dgv填充数据并翻译(Me.DataGridView合并单据内容, sql, strConn, Nothing, False))
            Me.TabControl1.SelectedIndex = 0
        Catch ex As Exception
            LabelInfo.Text = ex.Message
        End Try
    End Sub

    Private Sub DataGridView客户单据列表_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView客户单据列表.CellClick
        ToolStripStatusLabel1.Text = Now.Ticks & "CellClick:"
    End Sub

    ''' <summary>
    ''' Cancelling edits past column 0 keeps every column except the 选择 checkbox read-only.
    ''' </summary>
    Private Sub DataGridView客户单据列表_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView客户单据列表.CellBeginEdit
        If e.ColumnIndex > 0 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Button导入本客户资料_Click(sender As Object, e As EventArgs) Handles Button导入本客户资料.Click
        导入客户资料()

    End Sub
    ''' <summary>
    ''' A customer whose VIPID already matches 客户编号 is skipped, so a repeated import does not add it
    ''' twice. SQL_quiry1 is called without the remote strConn. Otherwise the customer grid goes to
    ''' the clipboard, and FormImportCustomer's Button3, Button1 and ButtonAdd are clicked in that
    ''' order, each click running before the next.
    ''' </summary>
    Private Sub 导入客户资料()
        Try
            If Me.DataGridView客户资料.RowCount = 0 Then
                Log("客户资料为空，不导入客户资料")
                Exit Sub
            End If

            Dim ccusCode = Me.DataGridView客户资料.Rows(0).Cells("客户编号").Value.ToString()
            ccusCode = SQL_quiry1(String.Format("SELECT [VIPID]  FROM [Customers] where [VIPID]='{0}'", ccusCode.Replace("'", "''")), False, False)

            If ccusCode.Length > 0 Then
                Log("客户存在，不导入客户资料")
                Exit Sub
            End If

            全选复制表格(Me.DataGridView客户资料)

            FormImportCustomer.Show()

            FormImportCustomer.Button3.PerformClick()
            FormImportCustomer.Button1.PerformClick()
            FormImportCustomer.ButtonAdd.PerformClick()

            Log("导入客户资料")

        Catch ex As Exception
            Log("导入客户资料出错:" & ex.Message)
        End Try

    End Sub
End Class
End Namespace
