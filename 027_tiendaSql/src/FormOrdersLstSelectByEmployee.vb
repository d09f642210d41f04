Namespace tienda_Sql
''' <summary>The documents of one employee between two dates (FormEmployeeComisions).</summary>
Public Class FormOrdersLstSelectByEmployee
    Inherits FormQueryGrid

    Friend WithEvents ComboBoxEmployee As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 160}
    Friend WithEvents UcTwoDates1 As New Global.DORVOLIO.uc.nf.UcTwoDates
    Friend WithEvents ButtonFind As New Button With {.Text = "查询", .AutoSize = True}

    Public Sub New()
        Text = "按职员查询单据"
        工具栏.Controls.AddRange({ComboBoxEmployee, UcTwoDates1, ButtonFind})
    End Sub

    Private Sub FormOrdersLstSelectByEmployee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxEmployee.DisplayMember = "UserID"
        ComboBoxEmployee.ValueMember = "EmployeeID"
        ComboBoxEmployee.DataSource = Global.DORVOLIO.vb.MsSQL.GetData("SELECT EmployeeID, UserID FROM Config ORDER BY UserID")
    End Sub

    Private Sub ButtonFind_Click(sender As Object, e As EventArgs) Handles ButtonFind.Click
        ' Whole days: the pickers hold the time they were opened at, the orders their day.
        Dim lst = UcTwoDates1.GetDates
        查询("SELECT OrderID, OrderDate, CustomerID, Status, SubTotal, Cash, VISA, PayOthers FROM Orders WHERE EmployeeID = @e AND OrderDate BETWEEN @d1 AND @d2 ORDER BY OrderDate",
            "@e", ComboBoxEmployee.SelectedValue, "@d1", lst(0), "@d2", lst(1))
    End Sub
End Class
End Namespace
