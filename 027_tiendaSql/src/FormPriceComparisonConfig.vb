' Pairs the form's checkboxes with comparison setting keys when the form loads. Each call to 绑定设置项
' passes a checkbox, a key string, propertyName绑定.Checked, Nothing,
' DataSourceUpdateMode.OnPropertyChanged and False.
Imports DORVOLIO.Enums
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection
Namespace tienda_Sql
Public Class FormPriceComparisonConfig
    ''' <summary>
    ''' Resolved while the form is constructed; GetRequiredService throws InvalidOperationException
    ''' if GlobalValue has no registration, so the form cannot be created without it.
    ''' </summary>
    Private _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()

    ''' <summary>
    ''' OnPropertyChanged is the WinForms mode that pushes a value to the data source as soon as the
    ''' control property changes. Each key is paired with one checkbox, and CheckBox1 gets
    ''' "ComparisonForceUsePriceExist".
    ''' </summary>
    Private Sub FormPriceComparisonConfig_Load(sender As Object, e As EventArgs) Handles Me.Load
        绑定设置项(CheckBoxComparisonOrderCompleteReadonly, "ComparisonOrderCompleteReadonly", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBoxComparisonOrderSuperAlert, "ComparisonOrderSuperAlert", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBoxComparisonPurchasePriceAddTax, "ComparisonPurchasePriceAddTax", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBoxComparisonUnitpriceAuto1, "ComparisonUnitpriceAuto1", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBoxComparisonDefaultAdditionalQuantity, "ComparisonDefaultAdditionalQuantity", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBox调用供应商的销售价公式, "ComparisonUseSuppliersSalesPriceFormula", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBox毛利率公式II, "ComparisonGrossFormulaII", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBox四舍五入, "ComparisonRounding", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBoxComparisonOnlyQtqCorrctCheck, "ComparisonOnlyQtqCorrctCheck", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        绑定设置项(CheckBox1, "ComparisonForceUsePriceExist", propertyName绑定.Checked, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
    End Sub
End Class
End Namespace
