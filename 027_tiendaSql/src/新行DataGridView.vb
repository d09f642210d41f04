Namespace tienda_Sql
    ''' <summary>
    ''' The DataGridView of the screens whose lines are typed into the grid's new row. When a click
    ''' makes the new row current, Mono's grid runs AddNew, moves its current cell while it does,
    ''' and so takes the new row a second time: that second AddNew commits the first, untouched row
    ''' (NoNullAllowedException from the typed table). The row is taken once, as on Windows, and
    ''' stays uncommitted until it is filled; a click into another cell of the row taken (Mono has
    ''' by then cleared its mark of it) takes it no second time.
    ''' </summary>
    Public Class 新行DataGridView
        Inherits DataGridView

        Private 取新行中 As Boolean
        ''' <summary>While the move after a typed line goes to the new row, which is then taken only when its edit begins.</summary>
        Private 不取新行 As Boolean
        ''' <summary>Mono's mark of a new row taken and not yet committed (Nothing on Windows).</summary>
        Private Shared ReadOnly 新行编辑 As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ''' <summary>Mono's step that takes (True) or puts back (False) the grid's new row.</summary>
        Private Shared ReadOnly 准备编辑行 As Reflection.MethodInfo = GetType(DataGridView).GetMethod("PrepareEditingRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            If 取新行中 OrElse 不取新行 OrElse (Mono绑定 AndAlso 待提交行(NewRowIndex)) Then Return
            取新行中 = True
            Dim 列 As Integer = CurrentCellAddress.X
            Try
                MyBase.OnUserAddedRow(e)
                ' A click on the new row from a line above the last: Mono's grid first moves to the last line and takes
                ' the row from there, so its mark of the row taken stays set (a move from the new row clears it); the
                ' next move out of the typed cell (the sale's jump to the code cell) then cancelled the row and read the
                ' cell it left (ArgumentOutOfRangeException ended the program). The mark is cleared, as after any taking.
                If Mono绑定 Then 新行编辑.SetValue(Me, False)
                ' Mono's AddNew leaves the first column current: the clicked cell stays current.
                If 列 >= 0 AndAlso CurrentCell IsNot Nothing AndAlso CurrentCell.ColumnIndex <> 列 Then CurrentCell = Me(列, CurrentCell.RowIndex)
            Catch ex As ArgumentOutOfRangeException When Mono绑定
                ' Mono's AddNew moved to the row taken before the grid showed it (Enter in the last line's cell
                ' of the purchase): the rows are shown again from the list, the row taken among them.
                CType(BindingContext(DataSource, DataMember), CurrencyManager).Refresh()
            Finally
                取新行中 = False
            End Try
        End Sub

        ''' <summary>
        ''' A code typed into the new row and Enter: the sale moves to the next line's code cell, which on
        ''' Windows is the new row the typing put under the typed one. Mono's grid keeps the typed row its
        ''' new row (its cells read empty) until its edit ends, so that move was to the very cell being
        ''' edited and did nothing. Here, as on Windows, the typed row takes a new row under it, its edit
        ''' ends (the screen's checks, the value, the line filled) and the row is committed (Mono's grid
        ''' then shows the committed row twice, so it is shown again from its list), and the move goes to
        ''' the new row.
        ''' </summary>
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If Not 值可取() Then Return False
            ' The list filled while the grid is bound (a screen's Load, a refresh): Mono's grid moves to the list's new
            ' position before it shows the row added, that is onto its new row, and took that row as if clicked (the rows
            ' filled were not shown, and a click ended the program). The move waits for the row, as on Windows.
            If Mono绑定 AndAlso rowIndex >= 0 AndAlso rowIndex = NewRowIndex AndAlso rowIndex < CType(BindingContext(DataSource, DataMember), CurrencyManager).Count AndAlso Not 待提交行(rowIndex) Then Return False
            ' A move to another row from a row edited in a grid sorted by a header click (its item in edit, see
            ' OnCellBeginEdit): the row's edit ends and the row takes its place in the sort first, and the move goes to
            ' the row clicked where it then stands (ended inside Mono's move, the rows shown again left it on a lost cell).
            Dim 编辑项 = If(Mono绑定 AndAlso SortedColumn IsNot Nothing AndAlso CurrentCellAddress.Y >= 0 AndAlso rowIndex >= 0 AndAlso rowIndex <> CurrentCellAddress.Y, TryCast(Rows(CurrentCellAddress.Y).DataBoundItem, DataRowView), Nothing)
            If 编辑项 IsNot Nothing AndAlso 编辑项.IsEdit AndAlso Not 编辑项.IsNew Then
                Dim 目标 = If(rowIndex = NewRowIndex, Nothing, Rows(rowIndex).DataBoundItem)
                If Not EndEdit() Then Return False
                编辑项.EndEdit()
                rowIndex = If(目标 Is Nothing, NewRowIndex, CType(BindingContext(DataSource, DataMember), CurrencyManager).List.IndexOf(目标))
                ' Mono's click or key then selects the row at the place clicked before the sort: the row moved to is selected.
                BeginInvoke(New MethodInvoker(Sub() If CurrentCell IsNot Nothing Then CurrentCell = CurrentCell))
            End If
            If Mono绑定 AndAlso Not throughMouseClick AndAlso rowIndex = NewRowIndex AndAlso rowIndex = CurrentCellAddress.Y AndAlso
               columnIndex = CurrentCellAddress.X AndAlso IsCurrentCellInEditMode AndAlso Not Equals(CurrentCell.EditedFormattedValue, CurrentCell.FormattedValue) Then
                新行编辑.SetValue(Me, False)
                准备编辑行.Invoke(Me, {True, False})
                If Not 提交行() Then Return False
                rowIndex = NewRowIndex
            ElseIf Mono绑定 AndAlso rowIndex = NewRowIndex AndAlso CurrentCellAddress.Y = rowIndex - 1 AndAlso 待提交行(rowIndex - 1) Then
                ' Mono's own EndEdit of the typed new row (a Tab to its next cell) has put a new row under it
                ' and moves there: the typed row stays current and uncommitted, as on Windows (taking the
                ' new row committed it unfinished: NoNullAllowedException).
                If Not throughMouseClick AndAlso Not IsCurrentCellInEditMode Then Return True
                ' The move to the new row from that typed row (Enter in its last cell, a click): the row is
                ' committed first, as the sale's Enter does (Mono's AddNew left the move outside the rows).
                If Not 提交行() Then Return False
                rowIndex = NewRowIndex
            End If
            ' Leaving the new row untouched for another row: Mono's grid would commit the row taken
            ' (NoNullAllowedException); it is cancelled and a new row put back, as on Windows.
            If Mono绑定 AndAlso 在新行未编辑 AndAlso rowIndex >= 0 AndAlso rowIndex <> NewRowIndex AndAlso 待提交行(NewRowIndex) Then
                放回新行()
            End If
            ' A move from the row typed above the new row to a line above it, which commits the typed row: Mono's grid
            ' then shows it twice, the second time as an empty row above the new row, where Enter in the last line
            ' went and a code typed was lost; the rows are shown again from the list, as 提交行 does.
            Dim 离开输入行 = Mono绑定 AndAlso rowIndex >= 0 AndAlso rowIndex < CurrentCellAddress.Y AndAlso 待提交行(CurrentCellAddress.Y)
            Try
                If Not MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick) Then Return False
                If 离开输入行 AndAlso RowCount > CType(BindingContext(DataSource, DataMember), CurrencyManager).Count + 1 Then
                    CType(BindingContext(DataSource, DataMember), CurrencyManager).Refresh()
                    CurrentCell = Me(columnIndex, rowIndex)
                End If
                Return True
            Catch ex As NullReferenceException When CurrentCell Is Nothing
                ' Mono's CancelEdit, once it has cancelled the row left untouched, reads the current cell
                ' that went with that row: the move is made again from no current cell.
                Return MyBase.SetCurrentCellAddressCore(columnIndex, Math.Min(rowIndex, RowCount - 1), setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            Catch ex As DataException When Mono绑定 AndAlso rowIndex >= 0 AndAlso (rowIndex < NewRowIndex AndAlso 待提交行(NewRowIndex) OrElse rowIndex < NewRowIndex - 1 AndAlso 待提交行(NewRowIndex - 1))
                ' The move to another line committed the row taken (the new row, or the row typed above it
                ' whose code found no product) and left without its line's values (NoNullAllowedException,
                ' e.g. after Esc on the product list): it is no line, and is dropped as Windows drops the
                ' new row left untouched; the rows are shown again from the list (Mono's grid kept the dropped
                ' row's line) and the grid is on the line clicked.
                放回新行()
                CType(BindingContext(DataSource, DataMember), CurrencyManager).Refresh()
                CurrentCell = Me(columnIndex, rowIndex)
                Return True
            Catch ex As DataException When Mono绑定 AndAlso IsCurrentCellInEditMode AndAlso 待提交行(CurrentCellAddress.Y)
                ' A Tab from the typed new row while its value is refused (a code with no product, after Esc on the
                ' product list): Mono's EndEdit commits the row unfinished (NoNullAllowedException ended the program);
                ' the row stays, its cell in edit, as on Windows and as after a click (OnMouseDown).
                EditingControl.Focus()
                Return False
            Finally
                不取新行 = False
            End Try
        End Function

        ''' <summary>A cell of a row in a grid sorted by a header click begins its edit: the row's item is put in edit, as
        ''' Windows' grid does, so the value goes into the list only when the row is left. Mono's grid wrote it at once:
        ''' the row moved to its new place in the sort under the cell still in edit, and Mono's grid, showing the rows
        ''' again, wrote the same value into each row that took the edited row's place on its way.</summary>
        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            Dim 项 = If(Mono绑定 AndAlso SortedColumn IsNot Nothing, TryCast(Rows(e.RowIndex).DataBoundItem, DataRowView), Nothing)
            If 项 IsNot Nothing AndAlso Not 项.IsNew Then 项.BeginEdit()
            MyBase.OnCellBeginEdit(e)
        End Sub

        ''' <summary>The new row that the move after a typed line left untaken is taken when its edit begins (a
        ''' key, a click), as on Windows; a save meanwhile stores no empty row.</summary>
        Public Overrides Function BeginEdit(selectAll As Boolean) As Boolean
            If Mono绑定 AndAlso 在新行未编辑 AndAlso Not 待提交行(NewRowIndex) Then OnUserAddedRow(New DataGridViewRowEventArgs(Rows(NewRowIndex)))
            Return MyBase.BeginEdit(selectAll)
        End Function

        ''' <summary>A cell of the new row taken whose edit ends empty (only entered, or its text erased): Mono's commit
        ''' stores the empty text "" where Windows' parse gives the column's null (the style's NullValue "" stands for it),
        ''' so the row passed the table's NOT NULL and 推车管理's save on CellEndEdit stored it empty; the row takes the null,
        ''' and the row left is dropped as Windows drops the new row left untouched.</summary>
        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            Dim 格 = If(Mono绑定 AndAlso e.ColumnIndex >= 0 AndAlso Columns(e.ColumnIndex).IsDataBound AndAlso 待提交行(e.RowIndex), Me(e.ColumnIndex, e.RowIndex), Nothing)
            If 格 IsNot Nothing AndAlso 格.IsInEditMode AndAlso Equals(格.EditedFormattedValue, "") AndAlso Equals(格.InheritedStyle.NullValue, "") Then CType(Rows(e.RowIndex).DataBoundItem, DataRowView)(格.OwningColumn.DataPropertyName) = 格.InheritedStyle.DataSourceNullValue
            MyBase.OnCellValueChanged(e)
        End Sub

        ''' <summary>Enter in the typed new row of a screen that does not move on Enter itself: the move to the
        ''' next line's new row that the sale makes (Mono's own EndEdit left the typed row the new row,
        ''' whose cells read empty, while the screen's CellEndEdit read it).</summary>
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData = Keys.Enter AndAlso IsCurrentCellInEditMode AndAlso CurrentCellAddress.Y = NewRowIndex AndAlso Not Equals(CurrentCell.EditedFormattedValue, CurrentCell.FormattedValue) Then Return SetCurrentCellAddressCore(CurrentCellAddress.X, CurrentCellAddress.Y, True, False, False) OrElse True
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ''' <summary>Esc in the new row taken: Mono's CancelEdit puts the new row back and then reads the current
        ''' cell that went with the row taken (NullReferenceException); the cursor stays in that cell of the
        ''' new row and the grid keeps the keyboard its editing control had, as on Windows.</summary>
        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            Dim 列 As Integer = CurrentCellAddress.X
            Try
                Return MyBase.ProcessDataGridViewKey(e)
            Catch ex As NullReferenceException When e.KeyCode = Keys.Escape AndAlso CurrentCell Is Nothing AndAlso 列 >= 0 AndAlso NewRowIndex >= 0
                CurrentCell = Me(列, NewRowIndex)
                Focus()
                Return True
            End Try
        End Function

        ''' <summary>A click while the value typed into the row taken is refused (a code with no product, after Esc
        ''' on the product list): Mono's EndEdit then commits the row unfinished (NoNullAllowedException); the
        ''' row stays, its cell in edit, as on Windows.</summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            ' A click while a cell of the new row taken is in edit with nothing typed (its edit begun by a click): Mono's EndEdit
            ' of the click made the untouched row a row of the grid, which the move to another row committed (an empty '-1' row
            ' shown, or, in a grid sorted by a header click, a row moved in the sort: ArgumentOutOfRangeException ended the
            ' program). The edit is cancelled and the row put back first, as Windows drops the new row left untouched.
            If Mono绑定 AndAlso IsCurrentCellInEditMode AndAlso CurrentCellAddress.Y = NewRowIndex AndAlso 待提交行(NewRowIndex) AndAlso Equals(CurrentCell.EditedFormattedValue, CurrentCell.FormattedValue) Then
                Dim 列 As Integer = CurrentCellAddress.X
                Try
                    CancelEdit()
                Catch ex As NullReferenceException When CurrentCell Is Nothing
                    ' A list with no other row: Mono's CancelEdit reads the current cell gone with the row taken, as after Esc.
                    CurrentCell = Me(列, NewRowIndex)
                End Try
            End If
            Try
                MyBase.OnMouseDown(e)
            Catch ex As DataException When Mono绑定 AndAlso IsCurrentCellInEditMode AndAlso 待提交行(CurrentCellAddress.Y)
                EditingControl.Focus()
            End Try
        End Sub

        ''' <summary>A header click with the new row taken and untouched: Mono's sort kept the row taken as a row of the list
        ''' (a negative id shown, and the next click committed it or read a row gone); the row is put back before the sort,
        ''' as Windows drops the new row left untouched.</summary>
        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            If Mono绑定 AndAlso 在新行未编辑 AndAlso 待提交行(NewRowIndex) Then 放回新行()
            MyBase.OnColumnHeaderMouseClick(e)
        End Sub

        ''' <summary>Leaving the grid (for the screen's save button) with the new row taken and untouched: the
        ''' row is cancelled, as on Windows, so the screen's EndEdit stores no empty row.</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            If Mono绑定 AndAlso 在新行未编辑 AndAlso 待提交行(NewRowIndex) Then 放回新行()
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>Mono's grid (新行编辑 is Nothing on Windows) bound to a list: where the steps of this class are needed.</summary>
        Private ReadOnly Property Mono绑定 As Boolean
            Get
                Return 新行编辑 IsNot Nothing AndAlso DataSource IsNot Nothing
            End Get
        End Property

        ''' <summary>The current cell is in the grid's new row, not in edit.</summary>
        Private ReadOnly Property 在新行未编辑 As Boolean
            Get
                Return NewRowIndex >= 0 AndAlso CurrentCellAddress.Y = NewRowIndex AndAlso Not IsCurrentCellInEditMode
            End Get
        End Property

        ''' <summary>Ends the typed row's edit and commits it (Mono's grid then shows the committed row twice, so it
        ''' is shown again from its list); False when its edit does not end, or when the row can't be committed (a line
        ''' without its values, e.g. a code whose line was not filled: NoNullAllowedException ended the program): the row
        ''' stays as typed and the move is not made, as on Windows.</summary>
        Private Function 提交行() As Boolean
            If Not EndEdit() Then Return False
            Dim 数据 = CType(BindingContext(DataSource, DataMember), CurrencyManager)
            Try
                数据.EndCurrentEdit()
            Catch ex As DataException
                Return False
            End Try
            数据.Refresh()
            不取新行 = True
            Return True
        End Function

        ''' <summary>Whether the value typed into the cell in edit is one its column takes. One it refuses (letters in a
        ''' number) raises the grid's DataError, and the cell stays in edit with it, as on Windows (Mono's EndEdit, its
        ''' commit refused, ended the row's edit: a new row committed unfinished, NoNullAllowedException).</summary>
        Private Function 值可取() As Boolean
            If Not IsCurrentCellInEditMode Then Return True
            Try
                CurrentCell.ParseFormattedValue(CurrentCell.EditedFormattedValue, CurrentCell.InheritedStyle, Nothing, Nothing)
                Return True
            Catch ex As Exception
                Return CommitEdit(DataGridViewDataErrorContexts.Commit)
            End Try
        End Function

        ''' <summary>Cancels the row taken and puts the grid's new row back.</summary>
        Private Sub 放回新行()
            Dim 列表 = CType(BindingContext(DataSource, DataMember), CurrencyManager).List
            CType(列表(列表.Count - 1), DataRowView).CancelEdit()
            新行编辑.SetValue(Me, False)
            准备编辑行.Invoke(Me, {False, False})
        End Sub

        ''' <summary>Whether the grid's row 行 is the list's last item, taken (AddNew) and not yet committed.</summary>
        Private Function 待提交行(行 As Integer) As Boolean
            Dim 列表 = CType(BindingContext(DataSource, DataMember), CurrencyManager).List
            Return 列表.Count > 0 AndAlso 列表.Count - 1 = 行 AndAlso TypeOf 列表(列表.Count - 1) Is DataRowView AndAlso CType(列表(列表.Count - 1), DataRowView).IsNew
        End Function
    End Class
End Namespace
