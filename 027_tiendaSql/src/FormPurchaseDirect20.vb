' Declares the per-instance state of this partial form class: a result string and an id, two
' thread handles, prices and unit counts under the AddProduct_ prefix, record counters, two grid
' column collections, and protected session, logger, global-value and product data service
' references.
Imports System.Threading
Imports System.Threading.Thread
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net.WebRequestMethods
Imports Newtonsoft.Json
Imports Newtonsoft
Imports DORVOLIO.Models
Imports DORVOLIO.sync
Imports DORVOLIO.Services
Imports FreeSql.Internal.Model

Imports DORVOLIO.ConfigHelper
Imports Newtonsoft.Json.Linq
Imports DORVOLIO.weiban.yeahka
Imports tienda_Sql.ES.FarmaciaWinfarma
Imports System.Net.Http
Imports System.Net.Mail
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO
Imports tienda_Sql.Forms_Sys
Imports DORVOLIO.Extensions
Imports NLog.LayoutRenderers

Namespace tienda_Sql
Partial Public Class FormPurchaseDirect20

    Friend DialogResult1 As String
    Friend pid As String
    Private step1 As Integer
    ''' <summary>
    ''' Both thread references are declared on one line and hold Nothing until they are assigned.
    ''' </summary>
    Private mythread0 As Thread, mythread1 As Thread
    Private Split1 As Integer
    Private fields2() As String
    Private AddProduct_priceBuy As Double
    Private AddProduct_UnitPrice1 As Double
    Private AddProduct_Unis As Integer
    Private AddProduct_Unis2 As Integer
    Private AddProduct_UnitPrice2 As Double
    Private AddProduct_UnitPrice3 As Double
    Private AddProduct_UnitPrice4 As Double
    Private AddProduct_Iva As Double
    Private real_Recores As Integer
    Private Add_Recores As Integer
    ''' <summary>
    ''' Dim at class level declares a Private field, so these match the Private counters above.
    ''' </summary>
    Dim Update_Recores As Integer
    Dim 商品 As DataGridViewColumnCollection
    Dim 单据 As DataGridViewColumnCollection
    ''' <summary>
    ''' Protected fields stay reachable from classes that inherit this form.
    ''' </summary>
    Protected _state As SessionState
    Protected _logger As Microsoft.Extensions.Logging.ILogger(Of FormPurchaseDirect20)
    Protected _公共 As GlobalValue
    Protected dataService As ProductsDataService
    Protected _dataServiceSearch As ProductsDataService


End Class
End Namespace
