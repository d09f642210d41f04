' Edits the customer record linked to a mini-program order. On load it finds a customer by the
' order's contact phone or builds a new one, copies the order's shipping data into that customer's
' II fields, and binds them to the form's text boxes. Saving inserts or updates the customer
' through FreeSql. When the setting is on, it also writes the II fields back into the order, in
' the same comma form that the loader splits. A postal-code lookup against a public dataset checks
' the city, map links open addresses, and a copy button puts the shipping block on the clipboard.
Imports System.ServiceProcess
Imports System.Data.SQLite
Imports Microsoft.Extensions.DependencyInjection
Imports FreeSql
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports DSMF
Imports DORVOLIO.Models
Imports TinyPinyin.Core
Imports Newtonsoft.Json
Imports DORVOLIO.Services
Imports Microsoft.Extensions.Logging
Imports DORVOLIO.API

Namespace tienda_Sql
Public Class FormMiniOrderEdit
    ''' <summary>
    ''' Every service is resolved from App.serviceProvider as the form is built. All database reads
    ''' and writes go through _state.fsql.
    ''' </summary>
    Protected dataService As MiniProgramOrderDataService = App.serviceProvider.GetRequiredService(Of MiniProgramOrderDataService)()
    Protected _restService As AppResService = App.serviceProvider.GetRequiredService(Of AppResService)()
    Protected _公共 As GlobalValue = App.serviceProvider.GetRequiredService(Of GlobalValue)()
    Protected _logger As ILogger(Of FormMiniOrderEdit) = App.serviceProvider.GetRequiredService(Of ILogger(Of FormMiniOrderEdit))()
    Protected _state As SessionState = App.serviceProvider.GetRequiredService(Of SessionState)()
    ''' <summary>
    ''' Customer being edited. Load replaces this placeholder with either the stored match or a
    ''' fresh record.
    ''' </summary>
    Dim objOne As New Models.Dto.CustomersLite
    ''' <summary>
    ''' Order handed in by the caller. Load reads it, and save may overwrite its shipping fields.
    ''' </summary>
    Private miniOrders As Models.Entity.MiniOrders

    ''' <summary>
    ''' The order must not be Nothing, because Load dereferences it at once.
    ''' </summary>
    Public Sub New(miniOrders As Models.Entity.MiniOrders)
        InitializeComponent()
        Me.miniOrders = miniOrders

    End Sub

    ''' <summary>
    ''' The form only sees this key when KeyPreview is set or no child control holds focus.
    ''' </summary>
    Private Sub FormMiniOrderEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub FormMiniOrderEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Matches on the order's contact phone. ToOne yields Nothing when no customer has that
        ' phone.
        Dim objIN = _state.fsql.Select(Of Models.Dto.CustomersLite)().Where(Function(a) a.Phone = miniOrders.LinkmanPhone).ToOne
        If objIN Is Nothing Then
            '新建
            Text = Text & "[新]"
            ' A new customer is tagged with group "miniApp" and DG 0 from the start.
            Dim fjson = New DORVOLIO.Models.CustomersfJson With {.Group = "miniApp", .DG = 0}
            ' CustomerID is left unset here. ButtonSave treats a CustomerID of 0 as unsaved and
            ' inserts the record instead of updating it.
            objOne = New Models.Dto.CustomersLite With {.UUID = Guid.NewGuid.ToString _
            , .CompanyName = miniOrders.CustomerName _
            , .ContactName = miniOrders.CustomerName _
            , .Phone = miniOrders.LinkmanPhone _
            , .Address = miniOrders.Street _
            , .City = miniOrders.City _
            , .Region = miniOrders.Province _
            , .PostalCode = miniOrders.Zip _
            , .TaxNumber = miniOrders.TaxNumber _
            , .Country = miniOrders.Country _
            , .VIPID = miniOrders.openId _
            , .Remark = "miniApp:" & Date.Now.ToString _
            , .Discount = 0 _
            , .fjson = fjson
            }
            Me.Toast("新客户资料建立.", Rookie.Component.AlertType.Success)
        Else
            objOne = objIN
            ' Older records without a UUID get one now, and it is stored on the next update.
            If String.IsNullOrEmpty(objOne.UUID) Then
                objOne.UUID = Guid.NewGuid.ToString
            End If
            ' One stored without fjson (a customer made in the customer screen) gets an empty one: the group below fills it.
            If objOne.fjson Is Nothing Then objOne.fjson = New DORVOLIO.Models.CustomersfJson
            Me.Toast("客户单据收货信息已导入.", Rookie.Component.AlertType.Info)
            ' A stored customer already has an ID, so the copied block can carry it.
            Button复制地址.Enabled = True
        End If
        '原单信息带入其他
        objOne.CompanyNameII = miniOrders.CustomerName
        objOne.PhoneII = miniOrders.LinkmanPhone
        ' Splits on ASCII comma, fullwidth comma, ideographic full stop and hyphen. For example,
        ' "Calle Mayor,12,3,B,Madrid,Madrid" yields six parts.
        Dim adder = miniOrders.Adder.Split(","c, "，"c, "。"c, "-"c)
        objOne.AddressII = adder(0)
        ' Only a four-part or longer address gives a number. With the six parts above, that is
        ' "12". "Calle Mayor,12" gives an empty number.
        objOne.AddressNumberII = If(adder.Length > 1 AndAlso adder.Length > 3, adder(1), "")
        Dim FloorRoomII As String = ""
        ' Needs five or more parts. The loop joins parts from the third up to the one three from
        ' the end, with no separator, leaving the last two out. With six parts, i runs 2 to 3,
        ' giving "3B". With the five-part string that save writes, it takes only the third part.
        If adder.Length > 2 AndAlso adder.Length >= 5 Then
            For i As Integer = 2 To adder.Length - 3
                FloorRoomII &= adder(i)
            Next
        End If
        objOne.AddressFloorRoomII = FloorRoomII
        objOne.CityII = miniOrders.City
        objOne.RegionII = miniOrders.Province
        objOne.PostalCodeII = miniOrders.Zip
        objOne.TaxNumberII = miniOrders.TaxNumber
        ' Empty becomes "ES". For example, "Spain" is uppercased to "SPAIN" and then replaced by
        ' "ES".
        objOne.CountryII = If(String.IsNullOrEmpty(miniOrders.Country), "ES", miniOrders.Country.ToUpper.Replace("SPAIN", "ES"))
        ' Fills the group for stored customers that had none, including those just given an empty
        ' fjson.
        If String.IsNullOrEmpty(objOne.fjson.Group) Then objOne.fjson.Group = "miniApp"
        新绑定()
    End Sub

    ''' <summary>
    ''' Binding runs after objOne is final, since the bindings hold that instance.
    ''' </summary>
    Sub 新绑定()
        Try
            绑定设置项(TextBoxAddr, "Adder", propertyName绑定.Text, miniOrders, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(CustomerIDLabel1, "CustomerID", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(VIPLabel, "VIPID", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxUUID, "UUID", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxCompanyNameII, "CompanyNameII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxPhoneII, "PhoneII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxAddressII, "AddressII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxCityII, "CityII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxRegionII, "RegionII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxPostalCodeII, "PostalCodeII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxTaxNumberII, "TaxNumberII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxAddressNumberII, "AddressNumberII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxAddressFloorRoomII, "AddressFloorRoomII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(TextBoxCountryII, "CountryII", propertyName绑定.Text, objOne, DataSourceUpdateMode.OnPropertyChanged, False)
            '设置自动化
            绑定设置项(CheckBox3, "AutoAppCustomerNameTransToPinyin", propertyName绑定.CheckBox, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
            绑定设置项(CheckBox1, "AutoAppSaveInfoII2miniOrders", propertyName绑定.CheckBox, Nothing, DataSourceUpdateMode.OnPropertyChanged, False)
        Finally
        End Try
        ' Conversion is skipped for names of one character or fewer, and for names whose first
        ' character is not Chinese. Pinyin syllables are separated by spaces.
        If _公共.appSetting.AutoAppCustomerNameTransToPinyin Then
            If Not String.IsNullOrEmpty(TextBoxCompanyNameII.Text) AndAlso TextBoxCompanyNameII.Text.Length > 1 Then
                If PinyinHelper.IsChinese(CChar(TextBoxCompanyNameII.Text.Substring(0, 1))) Then
                    TextBoxCompanyNameII.Text = PinyinHelper.GetPinyin(TextBoxCompanyNameII.Text, " ")
                End If
            End If
        End If
        反查城市()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' Disabled while saving and re-enabled only when the insert or update reports success.
        ' Copying therefore never outruns a failed save.
        Button复制地址.Enabled = False
        Dim [iN] As Integer
        If objOne.CustomerID = 0 Then
            ' ExecuteIdentity returns the new key, and 0 is read as a failed insert.
            [iN] = CInt(_state.fsql.Insert(Of Models.Dto.CustomersLite)().AppendData(objOne).ExecuteIdentity)
            If Not [iN] = 0 Then
                Me.ToastSuccess("添加成功.", Rookie.Component.AlertDuration.Short)
                objOne.CustomerID = [iN]
                CustomerIDLabel1.Text = [iN]
                Button复制地址.Enabled = True
            Else
                Me.ToastWarning("添加失败.")
            End If
        Else
            [iN] = _state.fsql.Update(Of Models.Dto.CustomersLite)().SetSource(objOne).ExecuteAffrows
            ' Success means exactly one row changed, matched on the record's key.
            If [iN] = 1 Then
                Me.ToastSuccess("保存成功.", Rookie.Component.AlertDuration.Short)
                Button复制地址.Enabled = True
            Else
                Me.ToastWarning("保存失败.")
            End If
        End If
        Me.Activate()
        ' This write-back runs whether or not the customer save succeeded.
        If _公共.appSetting.AutoAppSaveInfoII2miniOrders Then
            miniOrders.CustomerName = objOne.CompanyNameII
            miniOrders.LinkmanPhone = objOne.PhoneII
            ' Rebuilt as five comma-separated parts: street, number, floor/room, city, region. On
            ' reload, Load's split maps them back to street, number and floor/room, unless a field
            ' contains one of the split characters.
            miniOrders.Adder = $"{objOne.AddressII},{objOne.AddressNumberII},{objOne.AddressFloorRoomII},{objOne.CityII},{objOne.RegionII}"
            miniOrders.City = objOne.CityII
            miniOrders.Province = objOne.RegionII
            miniOrders.Zip = objOne.PostalCodeII
            miniOrders.TaxNumber = objOne.TaxNumberII
            miniOrders.Country = objOne.CountryII
            ' Updates the order row from the modified order object. Any result other than one
            ' affected row is reported as failure.
            [iN] = _state.fsql.Update(Of Models.Entity.MiniOrders)().SetSource(miniOrders).ExecuteAffrows
            If [iN] = 1 Then
                Me.ToastSuccess("原单JSON保存成功.", Rookie.Component.AlertDuration.Short)
            Else
                Me.ToastWarning("原单JSON保存失败.")
            End If
            Me.Activate()
        End If
    End Sub

    Private Sub LinkLabelToPinYin_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelToPinYin.LinkClicked
        TextBoxCompanyNameII.Text = PinyinHelper.GetPinyin(TextBoxCompanyNameII.Text, " ")
    End Sub

    ''' <summary>
    ''' Puts the order's original customer name back into the II name box.
    ''' </summary>
    Private Sub Label26_Click(sender As Object, e As EventArgs)
        TextBoxCompanyNameII.Text = miniOrders.CustomerName
    End Sub

    Private Sub Button复制地址_Click(sender As Object, e As EventArgs) Handles Button复制地址.Click
        ' Each field sits on its own line behind a tab. The ID is padded to six digits, so 42
        ' becomes "000042".
        Dim adder = $"
{(objOne.CustomerID).ToString.PadLeft(6, "0"c)}
{vbTab}{objOne.CompanyNameII}
{vbTab}{objOne.CountryII}
{vbTab}{objOne.PostalCodeII}
{vbTab}{objOne.CityII}
{vbTab}{objOne.AddressII}
{vbTab}{objOne.AddressNumberII}
{vbTab}{objOne.AddressFloorRoomII}
{vbTab}{objOne.PhoneII}
"
        ' Removing CRLF breaks leaves one tab-separated line on the clipboard. The toast shows the
        ' unflattened text.
        My.Computer.Clipboard.SetText(adder.Replace(vbCrLf, ""))
        Me.ToastSuccess("已复制到剪贴板: " & adder, Rookie.Component.AlertDuration.Short)
    End Sub

    Private Sub LinkLabel检查原始地址_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel检查原始地址.LinkClicked
        检查地址(miniOrders.Adder)
    End Sub
    ''' <summary>
    ''' Empty input does nothing. The URL comes from StaticURL.Googlemaps and opens with the
    ''' system's default handler. Any failure to start it is ignored.
    ''' </summary>
    Public Sub 检查地址(地址 As String)
        Try
            If Not String.IsNullOrEmpty(地址) Then
                Process.Start(StaticURL.Googlemaps(地址))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the edited II fields but leaves out the floor/room part.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        检查地址($"{objOne.AddressII},{objOne.AddressNumberII},{objOne.PostalCodeII},{objOne.CityII},{objOne.RegionII}")

    End Sub

    Private Sub LinkLabel反查城市_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel反查城市.LinkClicked
        反查城市()
    End Sub

    ''' <summary>
    ''' Copies a non-empty lookup result into the city box and clears the mismatch colour.
    ''' </summary>
    Private Sub LinkLabel使用反查结果_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel使用反查结果.LinkClicked

        If Not String.IsNullOrEmpty(TextBox反查城市.Text) Then
            TextBoxCityII.Text = TextBox反查城市.Text
            TextBoxCityII.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Async Sub is fire-and-forget, so Load and the link return before the lookup ends. Every
    ''' error, whether network, JSON, or a null value, lands in the catch as a warning toast.
    ''' </summary>
    Async Sub 反查城市()
        Try
            ' Resets any red left by an earlier mismatch before a new check.
            TextBoxCityII.ForeColor = Color.Black
            Dim fetchUri As String = "https://public.opendatasoft.com/api/records/1.0/search/"
            ' Searches the postal-code dataset with the II postal code as the query text.
            Dim fetchParameters As String = $"q={objOne.PostalCodeII}&fields=nombre,codigo_postal&dataset=espana-codigos-postales-y-ine-spain-postal-and-ine-codes&timezone=Europe%2FBerlin&lang=en"
            Dim respose = Await _restService.fetch(fetchUri, fetchParameters, "GET", "access-token", "", "Bearer", "", "application/json", True)
            Dim jsons = JsonConvert.DeserializeObject(Of PostCodeAPI.Rootobject)(respose)
            Dim recordArray As PostCodeAPI.Record() = jsons.records

            ' The loop variable shadows the field, so Me.objOne is used for the customer.
            For Each objOne As PostCodeAPI.Record In recordArray
                ' Takes the first record whose codigo_postal equals the code exactly. Other
                ' returned records are skipped.
                If objOne.fields.codigo_postal.Equals(Me.objOne.PostalCodeII) Then
                    TextBox反查城市.Text = objOne.fields.nombre
                    ' A case-insensitive compare, so "madrid" and "Madrid" count as a match. A
                    ' mismatch turns the city text red and shows a warning.
                    If Not Me.objOne.CityII.ToLower.Equals(TextBox反查城市.Text.ToLower) Then
                        Me.ToastWarning("反查城市和资料城市不匹配.")
                        TextBoxCityII.ForeColor = Color.Red
                    End If
                    Exit For
                End If
            Next
        Catch ex As Exception
            Me.ToastWarning("反查城市失败.")
        End Try

    End Sub

End Class
End Namespace
