Option Explicit On
Option Infer Off

Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Web.HttpUtility
Imports System.Xml.Serialization
Imports System.Windows.Forms.DataVisualization.Charting

Imports System.Data.SqlClient.SqlDataAdapter
Imports RookieControls.RookieMessageBox

Imports System.Net.NetworkInformation
Imports System.Management

Imports System.Reflection.Emit
Imports Microsoft.VisualBasic.FileIO
Imports RookieControls

Imports Newtonsoft
Imports FluentFTP
Imports Microsoft.Extensions.FileSystemGlobbing.Internal

Imports System.Net.NetworkInformation.IPStatus
Imports System.Data.SQLite



Namespace tienda_Sql
Partial Public Class FormMainMenu

End Class
End Namespace
