Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Services
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
''' <summary>
''' The category list the product, purchase and promotion screens open by its default instance:
''' FormCategoriesEdit, the category editor, with its services taken from App's container.
''' </summary>
Friend Class FormCategories
    Inherits FormCategoriesEdit

    Public Sub New()
        MyBase.New(App.serviceProvider.GetRequiredService(Of CategoriesDto3DataService), App.serviceProvider.GetRequiredService(Of GlobalValue), App.serviceProvider.GetRequiredService(Of SessionState))
    End Sub
End Class
End Namespace
