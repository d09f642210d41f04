' Shows how much space each table in the configured SQL Server database uses, and offers actions
' to shrink the transaction log and to empty the Sys_log_All table. A refresh empties the work
' table tb_SpaceInfoTable, fills it with one sp_spaceused result per table through
' sp_MSforeachtable, and then loads the per-table rows and the totals into the grids. An empty
' constr selects the local path, which uses SQL_quiry1 and the designer table adapters. A
' non-empty constr selects the remote path, which uses SQL_quiry with that connection string and
' then connectSQL. The load handler and both maintenance actions finish by clicking the refresh
' button, so all reloading goes through that one handler.
Imports System.Data.SqlClient
Imports DORVOLIO.Models
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormSpaceInfo

    ''' <summary>
    ''' An empty string selects the local path; any other value is used as the connection string for
    ''' the remote queries and for connectSQL.
    ''' </summary>
    Public constr As String = ""
    ''' <summary>
    ''' Both services are resolved while the form is being constructed, so App.serviceProvider must
    ''' already be built before any FormSpaceInfo is created.
    ''' </summary>
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()
    Protected _log As POSLogService = App.serviceProvider.GetRequiredService(Of POSLogService)()

    Private Sub FormSpaceInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)


        ' Loading reuses the refresh handler, so the first display also gets its create-table
        ' fallback.
        ToolStripButtonRefresh.PerformClick()
    End Sub

    ''' <summary>
    ''' Brackets the configured name and doubles "]" so the name cannot end the identifier early. It
    ''' also doubles single quotes because the result is placed inside an exec('...') literal: a'b]c
    ''' becomes [a''b]]c], and exec reads that back as [a'b]]c].
    ''' </summary>
    Private Function QuotedDbName() As String
        Return "[" & Replace(Replace(My.Settings.SQLDB_name, "]", "]]"), "'", "''") & "]"
    End Function

    Private Sub ToolStripButtonDelLog_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDelLog.Click
        If constr.Length = 0 Then

            ' The log is discarded before SHRINKDATABASE runs, so the shrink can also reclaim the
            ' freed log space; the refresh afterwards shows the new sizes.
            SQL_quiry1("exec('DUMP TRANSACTION " & QuotedDbName() & " WITH  NO_LOG')", False, False)
            SQL_quiry1("exec('BACKUP LOG " & QuotedDbName() & " WITH NO_LOG')", False, False)
            SQL_quiry1("exec('DBCC SHRINKDATABASE (" & QuotedDbName() & ")')", False, False)
            ToolStripButtonRefresh.PerformClick()

        Else
            SQL_quiry(constr, "exec('DUMP TRANSACTION " & QuotedDbName() & " WITH  NO_LOG')", False)
            SQL_quiry(constr, "exec('BACKUP LOG " & QuotedDbName() & " WITH NO_LOG')", False)
            SQL_quiry(constr, "exec('DBCC SHRINKDATABASE (" & QuotedDbName() & ")')", False)
            ToolStripButtonRefresh.PerformClick()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        If constr.Length = 0 Then
            ' The new instance starts with constr empty, so it always works against the local
            ' database.
            Dim frm = New FormSpaceInfo
            frm.Show()
        Else
            MsgBox("远程不支持此功能")
        End If

    End Sub

    Private Sub ToolStripButtonRefresh_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRefresh.Click
        If constr.Length = 0 Then

            Try
                ' Truncating first keeps repeated refreshes from piling up rows. In the next
                ' statement, sp_MSforeachtable puts each table name in place of ?, and the doubled
                ' quotes become single quotes around that name.
                SQL_quiry1("TRUNCATE table tb_SpaceInfoTable", False, False)
                SQL_quiry1("EXEC SP_MSFOREACHTABLE @COMMAND1 = N'INSERT INTO tb_SpaceInfoTable(name,rows,reserved,data,index_size,unused) EXEC SP_SPACEUSED ''?'''", False, False)
                Me.Tb_SpaceInfoTableTableAdapter.Fill(Me.JalvitiaDataSet.tb_SpaceInfoTable)
                Me.Tb_SpaceInfoTableTotalTableAdapter.Fill(Me.JalvitiaDataSet.tb_SpaceInfoTableTotal)
            Catch ex As Exception
                Try
                    ' The columns match sp_spaceused's result: name, rows, and four size strings
                    ' such as "2048 KB".
                    SQL_quiry1("CREATE TABLE tb_SpaceInfoTable(ID int identity(1,1),name sysname,rows char(11),reserved varchar(18),data varchar(18),index_size varchar(18),unused varchar(18))", False, False)
                    SQL_quiry1("TRUNCATE table tb_SpaceInfoTable", False, False)
                    SQL_quiry1("EXEC SP_MSFOREACHTABLE @COMMAND1 = N'INSERT INTO tb_SpaceInfoTable(name,rows,reserved,data,index_size,unused) EXEC SP_SPACEUSED ''?'''", False, False)
                    Me.Tb_SpaceInfoTableTableAdapter.Fill(Me.JalvitiaDataSet.tb_SpaceInfoTable)
                    Me.Tb_SpaceInfoTableTotalTableAdapter.Fill(Me.JalvitiaDataSet.tb_SpaceInfoTableTotal)
                Catch ex2 As Exception
                    MsgBox("请重新刷新")
                End Try
            End Try

        Else
            Try
                SQL_quiry(constr, "TRUNCATE table tb_SpaceInfoTable", False)
                SQL_quiry(constr, "EXEC SP_MSFOREACHTABLE @COMMAND1 = N'INSERT INTO tb_SpaceInfoTable(name,rows,reserved,data,index_size,unused) EXEC SP_SPACEUSED ''?'''", False)
                ' The remote path reads its results back with constr through connectSQL instead of
                ' the table adapters.
                Call connectSQL()
            Catch ex As Exception
                Try
                    SQL_quiry(constr, "CREATE TABLE tb_SpaceInfoTable(ID int identity(1,1),name sysname,rows char(11),reserved varchar(18),data varchar(18),index_size varchar(18),unused varchar(18))", False)
                    SQL_quiry(constr, "TRUNCATE table tb_SpaceInfoTable", False)
                    SQL_quiry(constr, "EXEC SP_MSFOREACHTABLE @COMMAND1 = N'INSERT INTO tb_SpaceInfoTable(name,rows,reserved,data,index_size,unused) EXEC SP_SPACEUSED ''?'''", False)
                    Call connectSQL()
                Catch ex2 As Exception
                    MsgBox("请重新刷新")
                End Try
            End Try
        End If

    End Sub


    Public Sub connectSQL()

        Dim dscop As SqlConnection = New SqlConnection(constr)
        ' Strips "KB" from each size and divides by 1024 to give MB, for example "2048 KB" becomes
        ' 2048, which becomes 2. Rows are sorted by data size, largest first.
        Dim sqlcomm As SqlCommand = New SqlCommand("SELECT     ID, name, rows, CAST(REPLACE(reserved, 'KB', '') AS decimal(28, 0)) / 1024  AS reserved,CAST(REPLACE(data, 'KB', '') AS decimal(28, 0)) / 1024 AS data,CAST(REPLACE(index_size, 'KB', '') AS decimal(28, 0)) / 1024 AS index_size,CAST(REPLACE(unused, 'KB', '') AS decimal(28, 0)) / 1024 AS unused  FROM tb_SpaceInfoTable ORDER BY CAST(REPLACE(data, 'KB', '') AS decimal(28, 0)) DESC", dscop)
        Dim sqldata As SqlDataAdapter = New SqlDataAdapter()

        sqlcomm.CommandType = CommandType.Text

        sqldata.SelectCommand = sqlcomm
        Dim sqldt As DataTable = New DataTable
        ' Fill opens and closes the still-closed connection on its own.
        sqldata.Fill(sqldt)
        Tb_SpaceInfoTableBindingSource.DataSource = sqldt


        Dim dscop2 As SqlConnection = New SqlConnection(constr)
        ' An aggregate without GROUP BY returns a single row of totals, and each sum is NULL when
        ' the work table is empty.
        Dim sqlcomm2 As SqlCommand = New SqlCommand("SELECT sum(CAST(REPLACE(reserved, 'KB', '') AS decimal(28, 0)) / 1024)  AS reserved,sum(CAST(REPLACE(data, 'KB', '') AS decimal(28, 0)) / 1024) AS data,sum(CAST(REPLACE(index_size, 'KB', '') AS decimal(28, 0)) / 1024) AS index_size,sum(CAST(REPLACE(unused, 'KB', '') AS decimal(28, 0)) / 1024) AS unused FROM tb_SpaceInfoTable ORDER BY sum(CAST(REPLACE(data, 'KB', '') AS decimal(28, 0)) / 1024)  DESC", dscop2)
        Dim sqldata2 As SqlDataAdapter = New SqlDataAdapter()

        sqlcomm2.CommandType = CommandType.Text

        sqldata2.SelectCommand = sqlcomm2
        Dim sqldt2 As DataTable = New DataTable
        sqldata2.Fill(sqldt2)
        Tb_SpaceInfoTableTotalBindingSource.DataSource = sqldt2
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ' Two confirmations guard the truncation because the operation log can no longer be
        ' queried after it.
        If MsgBox("清理后不能再查询操作日志!!!!!", vbOKCancel) = vbOK Then
            If MsgBox("再次确认: 清理后不能再查询操作日志!!!!!", vbOKCancel) = vbOK Then
                ' This statement goes through _state.fsql instead of constr or SQL_quiry1, and the
                ' refresh then reloads the sizes.
                _state.fsql.Ado.ExecuteNonQuery("TRUNCATE TABLE Sys_log_All", Nothing)
                _log.sale(0, $"--------------{PCNameAndUid()}[清理LOG表成功]", 9999)
                ToolStripButtonRefresh.PerformClick()
            End If
        End If
    End Sub


End Class
End Namespace
