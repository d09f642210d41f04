' Fills the tax grid with order tax rows between date1 and date2, when the form loads and whenever
' the refresh button is clicked.
Imports DORVOLIO
Imports DORVOLIO.vb
Imports DORVOLIO.vb.Report
Namespace tienda_Sql
Public Class FormTaxTotal
    ''' <summary>
    ''' This class never assigns either date, so callers set both before the form loads, because
    ''' Load queries with them immediately.
    ''' </summary>
    Friend date1 As DateTime
    Friend date2 As DateTime

    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
    End Sub

    Private Sub FormTaxTotal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.税率统计刷新()
    End Sub

    Friend Sub 税率统计刷新()
        Me.DataGridView税率统计.DataSource = ModuleMain.GetData(Order_TaxTableAdapter.FillBy2DateNew(date1.FirstSecond, date2.LastSecond), False)
    End Sub

    Private Sub Button税率统计刷新_Click(sender As Object, e As EventArgs) Handles Button税率统计刷新.Click
        Me.税率统计刷新()
    End Sub
End Class
End Namespace
