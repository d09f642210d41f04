' Builds the product editor form. The constructor creates the designer controls and keeps the
' products and users data services, global values and session state for the form's other members
' to use. It then passes the whole form to ClassLanguageHelper.HiDpiForeachPanelControls.
Imports System.Data.SqlClient
Imports System.IO
Imports DORVOLIO.vb
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports DORVOLIO.Services

Imports DORVOLIO.Extensions
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.uc.nf
Imports My.Resources
Imports My.Resources.Resources
Imports TinyPinyin
Imports System.Runtime.InteropServices.Marshal

Namespace tienda_Sql

Partial Public Class FormProductEditor20
    Inherits System.Windows.Forms.Form

    Public ProduceAdd_status As Boolean = False
    Public New_Catalogo As Boolean = False
    Public saveok As Boolean = False
    ''' <summary>
    ''' Chr(9) is the tab character.
    ''' </summary>
    Dim CRLF2 As String = Chr(9)
    Dim cancel As Boolean = False
    Dim watch As New Stopwatch
    Dim oldPrice As Double = 0
    Dim DtoValit As Boolean = False
    Dim myPID As Integer = 0

    Dim objOne As New Products
    Dim fjson As String = ""

    Public Sub New(dataService As ProductsDataService, 公共 As GlobalValue, _state As SessionState, _UsersDataService As UsersDataService)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.dataService = dataService
        _公共 = 公共
        Me._state = _state
        Me._UsersDataService = _UsersDataService

        ' This runs after InitializeComponent, so the designer-created controls already exist when
        ' the form is passed in.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)

    End Sub

End Class
End Namespace
