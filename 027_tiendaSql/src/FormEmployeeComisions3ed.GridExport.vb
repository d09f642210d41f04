Namespace tienda_Sql
Partial Public Class FormEmployeeComisions3ed

    ''' <summary>The value in the column of the grid's current row (DataGridViewCellExtensions.当前单元格).</summary>
    Private Shared Function 当前单元格(dgv As DataGridView, columnName As String) As Object
        Return DORVOLIO.DataGridViewCellExtensions.当前单元格(dgv, columnName)
    End Function

    ''' <summary>Exports the grid to Excel under this name, as the program's other reports do (ClassExpToFile.ExpExcel).</summary>
    Private Shared Sub 导出Excel(fileName As String, dgv As DataGridView, subDir As String, dgvFoot As DataGridView)
        DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, If(subDir, My.Settings.F2_Txt), dgv, fileName, 1, False, False, False, False, "", dgvFoot)
    End Sub
End Class
End Namespace
