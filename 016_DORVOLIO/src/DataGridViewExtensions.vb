' Two thin wrappers hand work to other modules. MethodTransGridViewTitle passes its grid-layout
' options straight to FormExtensions.GenDgv and returns the same grid so that further calls can be
' chained on it. TransFrom wraps a single call to winformCtrl.TransTitleForeachPanelControls on a
' form, with timestamped debug lines around it.
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Runtime.CompilerServices

Public Module DataGridViewExtensions
    ''' <summary>
    ''' Lays out a grid for display through FormExtensions.GenDgv and returns it.
    ''' </summary>
    <Extension>
    Public Function MethodTransGridViewTitle(GridViewA As DataGridView, Optional HideColumn As String() = Nothing, Optional ShowColumn As String() = Nothing, Optional NumberColumn As String() = Nothing, Optional AdditionalColumn As String() = Nothing, Optional FormatNumber As Integer = 2, Optional SortMode As DataGridViewColumnSortMode? = Nothing, Optional ReadOnlyColumn As String() = Nothing, Optional FrozenColumn As String() = Nothing, Optional Language As String = "", Optional AutoSizeColumnMode As DataGridViewAutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None, Optional taxlist As Object = Nothing, Optional dpirate As Double = 1, Optional BigFontColumn As String() = Nothing, Optional ShowColumns As Object = Nothing, Optional RowHeight As Integer = 0, Optional ShowNO As Boolean = False, Optional StyleColumn As String() = Nothing, Optional SelectionMode As DataGridViewSelectionMode = DataGridViewSelectionMode.FullRowSelect, Optional IsReadOnly As Boolean = True, Optional AllowUserToAddRows As Boolean = False) As DataGridView
        ' Arguments keep this method's parameter order, except that Nothing fills the GenDgv slot
        ' between StyleColumn and SelectionMode, which this method does not expose.
        Winforms.FormExtensions.GenDgv(GridViewA, HideColumn, ShowColumn, NumberColumn, AdditionalColumn, FormatNumber, SortMode, ReadOnlyColumn, FrozenColumn, Language, AutoSizeColumnMode, taxlist, dpirate, BigFontColumn, ShowColumns, RowHeight, ShowNO, StyleColumn, Nothing, SelectionMode, IsReadOnly, AllowUserToAddRows)
        ' The grid passed in is the one returned, so results can be chained.
        Return GridViewA
    End Function

    Public Sub TransFrom(ByRef formA As Form, Optional 翻译dgv As Boolean = False, Optional checktitle As Boolean = True, Optional 翻译dgvAll As Boolean = False, Optional checktitleForce As Boolean = False)

        ' The start and end timestamps bracket the call, so its duration can be read from the
        ' debug output in Debug builds.
        Debug.WriteLine($"{Now} TransFrom")
        ' Arguments follow the callee's order, with checktitle ahead of 翻译dgv, unlike this
        ' signature.
        Call winformCtrl.TransTitleForeachPanelControls(formA, "", Nothing, checktitle, 翻译dgv, 翻译dgvAll, checktitleForce)
        Debug.WriteLine($"{Now} TransFrom end")

    End Sub


End Module
