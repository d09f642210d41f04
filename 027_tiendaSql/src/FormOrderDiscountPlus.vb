Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormOrderDiscountPlus

    Protected orderDiscount As DORVOLIO.Models.Entity.OrderDiscount
    Protected 单据合计处理 As 单据合计处理
    ''' <summary>
    ''' Resolved from App.serviceProvider when the form is constructed, so the provider must exist
    ''' before any instance is created.
    ''' </summary>
    Protected _公共 As DORVOLIO.Services.GlobalValue = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)

    Private Sub FormOrderDiscountPlus_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Every binding uses DataSourceUpdateMode.OnPropertyChanged, so values entered in the two
    ''' numeric inputs reach orderDiscount as they change, not on OK. The last two bindings pass
    ''' Nothing as source and name properties of _公共 rather than of orderDiscount.
    ''' </summary>
    Public Sub 初始化(_单据合计处理 As 单据合计处理, _orderDiscount As DORVOLIO.Models.Entity.OrderDiscount)
        Me.单据合计处理 = _单据合计处理
        orderDiscount = _orderDiscount
        绑定设置项(LabelTotal, NameOf(orderDiscount.TotalF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折扣反算, NameOf(orderDiscount.Discount), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折扣金额, NameOf(orderDiscount.DiscountValueF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label单据金额, NameOf(orderDiscount.SubTotalF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(InputNumber折上折I.numericUpDown1, NameOf(orderDiscount.DiscountI), DORVOLIO.Enums.propertyName绑定.Value, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折后金额I, NameOf(orderDiscount.SubTotalIF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折上折金额I, NameOf(orderDiscount.DiscountValueIF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(InputNumber折上折II.numericUpDown1, NameOf(orderDiscount.DiscountII), DORVOLIO.Enums.propertyName绑定.Value, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折后金额II, NameOf(orderDiscount.SubTotalIIF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折上折金额II, NameOf(orderDiscount.DiscountValueIIF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label最终折扣, NameOf(orderDiscount.DiscountValueFinalF), DORVOLIO.Enums.propertyName绑定.Text, orderDiscount, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折上折I含星号, NameOf(_公共.EnableDtoIWithStarProducts), DORVOLIO.Enums.propertyName绑定.Visible, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(Label折上折II含星号, NameOf(_公共.EnableDtoIIWithStarProducts), DORVOLIO.Enums.propertyName绑定.Visible, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        单据合计处理._销售._orders.OrderDiscounts = orderDiscount
        DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' Nothing is written back to the order here.
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonApply_Click(sender As Object, e As EventArgs) Handles ButtonApply.Click
        单据合计处理._销售._orders.OrderDiscounts = orderDiscount
        ' Using Yes instead of OK lets the caller tell Apply from OK, though both store the same
        ' discount.
        DialogResult = DialogResult.Yes
        Me.Close()
    End Sub
End Class
End Namespace
