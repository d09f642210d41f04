Imports System.Reflection
Imports System.Windows.Forms

Public Module DataGridViewExtensions
    Public Sub TransFrom(ByRef formA As Form, Optional 翻译dgv As Boolean = False, Optional checktitle As Boolean = True, Optional 翻译dgvAll As Boolean = False, Optional checktitleForce As Boolean = False)

        Debug.WriteLine($"{Now} TransFrom")
        ' Arguments follow the callee's order, with checktitle ahead of 翻译dgv, unlike this
        ' signature.
        Call winformCtrl.TransTitleForeachPanelControls(formA, "", Nothing, checktitle, 翻译dgv, 翻译dgvAll, checktitleForce)
        Debug.WriteLine($"{Now} TransFrom end")

    End Sub


End Module
