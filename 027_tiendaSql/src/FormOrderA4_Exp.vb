' Lets the user view and export an order's detail lines, choosing how product names are shown
' through ComboBox_CheckBox22_Pname. On load, a saved format string picks the combo index, and
' each index change reruns expOld, which refills Order_Details_TicketTableAdapter's grid from one
' of several queries. ButtonExp exports that grid to Excel, while exp builds its Excel output
' through the ORM service and then locates the file.
Imports DORVOLIO.DataFilter
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
Public Class FormOrderA4_Exp
    ''' <summary>
    ''' Resolved once when the form is constructed; GetRequiredService throws if ClassOrdersORM is
    ''' not registered, so the form cannot be created without it.
    ''' </summary>
    Protected _classOrdersORM As ClassOrdersORM = App.serviceProvider.GetRequiredService(Of ClassOrdersORM)()
 
    Sub New()
    InitializeComponent()
        ' Runs after InitializeComponent because it walks the panels and controls that call
        ' creates.
        ClassLanguageHelper.HiDpiForeachPanelControls(Me)
        ' Add any initialization after the InitializeComponent() call.
    End Sub
 
 
    ''' <summary>
    ''' Starts from the saved language and is then toggled by LinkLabel语言 only for this form's
    ''' lifetime; the setting itself is not written back.
    ''' </summary>
    Dim _gstrAppCulture As String = My.Settings.Language

    '窗体初始化***********
    '******************
    Private Sub FormOrderA4_Exp_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        multi_leng_str.Trans_DataGridHeaderText(Order_DetailsDataGridView, My.Settings.Language, False)
        Dim strFacFormat As String = My.Settings.Facformat
        ' A string compared with Nothing in VB is also equal when empty, so a blank invoice ID
        ' uses the Albformat string.
        If FacturaIDTextBox.Text = Nothing Then strFacFormat = My.Settings.Albformat
        ComboBox_CheckBox22_Pname.Items.Add("仅名称II")

   
        Dim code As String
        ' Format strings shorter than 22 characters leave the combo selection untouched.
        If Len(strFacFormat) >= 22 Then
            code = strFacFormat.Substring(21, 1)
            ' Val reads the 22nd character: "3" selects index 3, while a letter or "0" gives 0.
            ' Any resulting selection change fires SelectedIndexChanged, which calls expOld and
            ' loads the grid.
            Select Case Val(code)
                Case 2
                    Me.ComboBox_CheckBox22_Pname.SelectedIndex = 2
                Case 1
                    Me.ComboBox_CheckBox22_Pname.SelectedIndex = 1
                Case 3
                    Me.ComboBox_CheckBox22_Pname.SelectedIndex = 3
                Case 4
                    Me.ComboBox_CheckBox22_Pname.SelectedIndex = 4
                Case 5
                    Me.ComboBox_CheckBox22_Pname.SelectedIndex = 5
                Case Else
                    Me.ComboBox_CheckBox22_Pname.SelectedIndex = 0
            End Select

        End If

    End Sub

    '******************************
    '窗体初始化结束

    Private Sub LinkLabel语言_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel语言.LinkClicked
        ' Each click alternates between "es-ES" and an empty culture, whatever language the form
        ' started in.
        If _gstrAppCulture <> "es-ES" Then
            _gstrAppCulture = "es-ES"
        Else
            _gstrAppCulture = ""
        End If
        ClassLanguageHelper.ChangeLanguage(Me, _gstrAppCulture)
    End Sub

    Private Sub ButtonExp_Click(sender As Object, e As EventArgs) Handles ButtonExp.Click
        ' Exports whatever the detail grid currently shows, so the result depends on the last
        ' query expOld ran.
        DORVOLIO.ClassExpToFile.ExpExcel(My.Settings.Exp2Excel2007Plus, My.Settings.ExpExcelCfg1, My.Settings.F2_Txt, Order_DetailsDataGridView, "Order" + Me.OrderIDTextBox.Text, 1, False, False, False, False, "", Nothing)

    End Sub
    Sub expOld()
        ' A non-numeric order ID leaves the current binding unchanged.
        If Not IsNumeric(Me.OrderIDTextBox.Text) Then Exit Sub
        Dim iOrderid = Me.OrderIDTextBox.Text
        Select Case Me.ComboBox_CheckBox22_Pname.SelectedIndex
            Case 1
                OrderDetailsTicketBindingSource.DataSource = GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByESP(iOrderid), False)
            Case 2
                OrderDetailsTicketBindingSource.DataSource = GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByCHN(iOrderid), False)
            Case 3

                ' Index 3 picks one of two queries depending on the OrderUseBarCode setting.
                If My.Settings.OrderUseBarCode Then
                    OrderDetailsTicketBindingSource.DataSource = GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByRemoveChnBarcode(iOrderid), False)

                Else
                    OrderDetailsTicketBindingSource.DataSource = GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByRemoveChnBarcode2(iOrderid), False)


                End If
            Case 4
                ' Cases 4 and Else fill the form's own dataset table and bind to it; the other cases
                ' bind the binding source to separately fetched data.
                Me.Order_Details_TicketTableAdapter.FillByRemoveChnBarcode2(Me.JalvitiaDataSet.Order_Details_Ticket, CInt(Me.OrderIDTextBox.Text))
                OrderDetailsTicketBindingSource.DataSource = Me.JalvitiaDataSet.Order_Details_Ticket

            Case 5
                OrderDetailsTicketBindingSource.DataSource = GetData(DORVOLIO.vb.Report.Order_Details_TicketTableAdapter.FillByProductNameII(iOrderid), False)
            Case Else
                Me.Order_Details_TicketTableAdapter.FillByLast2Codes(Me.JalvitiaDataSet.Order_Details_Ticket, CInt(Me.OrderIDTextBox.Text))
                OrderDetailsTicketBindingSource.DataSource = Me.JalvitiaDataSet.Order_Details_Ticket
        End Select

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        expOld()

    End Sub

    Private Sub ComboBox_CheckBox22_Pname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_CheckBox22_Pname.SelectedIndexChanged
        expOld()
    End Sub
    Private Sub ButtonExpNew_Click(sender As Object, e As EventArgs) Handles ButtonExpNew.Click

        exp()

    End Sub
    Sub exp(Optional format As Integer = 0)
        ' Stops early on a non-numeric ID, so CInt below only receives numeric text.
        If Not IsNumeric(Me.OrderIDTextBox.Text) Then Exit Sub
        ' Called with the same format before Excel输出 produces the file for this order.
        _classOrdersORM.单据详单(CInt(Me.OrderIDTextBox.Text), 0, "", format)
        Dim files As String = _classOrdersORM.Excel输出("Order" + Me.OrderIDTextBox.Text, format)
        DORVOLIO.FileExtensions.Locatefile(files)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Button2 and Button3 differ from ButtonExpNew only in the format number passed through to
        ' the ORM.
        exp(2)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        exp(3)
    End Sub
End Class
End Namespace
