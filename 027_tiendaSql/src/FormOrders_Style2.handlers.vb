Imports System.IO.Ports
Imports Wuqi.Webdiy
Imports tienda_Sql.CashlogyConnector
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports NLog
Imports System.Data.SQLite
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports FreeSql
Imports FontAwesome.Sharp
Imports DORVOLIO.DB
Imports DORVOLIO.DB.MSSQL
Imports DORVOLIO.Model.Pay
Imports DORVOLIO.vb
Imports CashlogyConnectorDLL
Imports DORVOLIO.Models.Dto
Imports DORVOLIO
Imports System.Threading
Imports DORVOLIO.Models.Entity
Imports System.Linq.Expressions
Imports DORVOLIO.Enums
Imports Microsoft.Extensions.DependencyInjection
Imports DORVOLIO.Model
Imports DORVOLIO.Services.Models.WinForm
Imports tienda_Sql.Views.User_Select
Imports System.IO.File
Imports tienda_Sql.打印
Imports Magicodes.IE.Core
Imports MiniProgramApi.Model.Requests
Imports MiniProgramApi.Model.Requests.CouponRequests
Imports tienda_Sql.安全密码
Imports System.Data
Imports System.Threading.Thread
Imports System.Management
Imports tienda_Sql.ModuleMain
Imports DORVOLIO.Services
Imports Microsoft.Extensions.Configuration
Imports Lanrilix.AudioPlayer
Imports Renci.SshNet
Imports DORVOLIO.NetControls
Imports System.Data.Common
Imports Newtonsoft.Json
Imports Rookie
Imports DORVOLIO.My.Resources
Imports DSMF
Imports Newtonsoft.Json.Linq
Imports tienda_Sql.Cartitas
Imports DORVOLIO.Connector
Imports Microsoft.Extensions.Logging
Imports DORVOLIO.Extensions
Imports DORVOLIO.Models.Dto.OrdersLite2
Imports Microsoft
Imports Microsoft.ReportingServices
Imports DORVOLIO.Models.Dto.OrdersLite
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.Logging
Imports DORVOLIO.Models
Imports DORVOLIO.winformCtrl
Imports FreeSql.DataAnnotations
Imports System.Text
Imports ModuleMain
Imports ModuleMain.Tools
Imports Magicodes.ExporterAndImporter.Excel
Imports DORVOLIO.Login
Imports DORVOLIO.Print
Imports DORVOLIO.views
Imports RookieControls
Imports RookieControls.Notifications
Imports tienda_Sql.Win.Util
Imports System.Runtime.InteropServices
Imports tienda_Sql.jalvitiaDataSetTableAdapters

Namespace tienda_Sql
Partial Class FormOrders_Style2

    ' The handlers of this form, as its other version FormOrders has them.

    Private Sub 组装单ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 组装单ToolStripMenuItem.Click
        FormDensenPC.Show()
    End Sub

    Private Sub 输入成品条码BToolStripMenuItem_Click(s As Object, e As EventArgs) Handles 输入条码BToolStripMenuItem.Click
        输入成品条码(s, e)
    End Sub

    Private Sub LabelMSG_Click(sender As Object, e As EventArgs) Handles LabelMSG.Click
        屏幕回显信息("", True, "")
    End Sub

End Class
End Namespace
