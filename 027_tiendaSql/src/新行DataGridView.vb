Namespace tienda_Sql
    ''' <summary>
    ''' The DataGridView of the screens whose lines are typed into the grid's new row. When a click
    ''' makes the new row current, Mono's grid runs AddNew, moves its current cell while it does,
    ''' and so takes the new row a second time: that second AddNew commits the first, untouched row
    ''' (NoNullAllowedException from the typed table). The row is taken once, as on Windows, and
    ''' stays uncommitted until it is filled.
    ''' </summary>
    Public Class 新行DataGridView
        Inherits DataGridView

        Private 取新行中 As Boolean

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            If 取新行中 Then Return
            取新行中 = True
            Dim 列 As Integer = CurrentCellAddress.X
            Try
                MyBase.OnUserAddedRow(e)
                ' Mono's AddNew leaves the first column current: the clicked cell stays current.
                If 列 >= 0 AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.ColumnIndex <> 列 Then CurrentCell = Me(列, CurrentCell.RowIndex)
            Finally
                取新行中 = False
            End Try
        End Sub
    End Class
End Namespace
