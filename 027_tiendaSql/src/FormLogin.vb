Imports System.Data.SqlClient
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.vb

Namespace tienda_Sql
''' <summary>
''' The login after the database choice (FormSQLSelect, FormSQL_Muit) and after a logout: the
''' user and password are checked against the employees' logins (table Config: EmployeeID,
''' UserID, UserPW and the rights), then the main menu opens with that user's rights.
''' </summary>
Public Class FormLogin

    Private Sub FormLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = "登录 - " & My.Settings.SQLDB_name
        Try
            Using cnn As New SqlConnection(ConPublic.ConnectionString), cmd As New SqlCommand("SELECT UserID FROM Config WHERE ISNULL(User_hide, 0) = 0 ORDER BY EmployeeID", cnn)
                cnn.Open()
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        ComboBoxUser.Items.Add(Convert.ToString(rd(0)))
                    End While
                End Using
            End Using
        Catch ex As Exception
            LabelMsg.Text = ex.Message
        End Try
        If ComboBoxUser.Items.Count > 0 Then ComboBoxUser.SelectedIndex = 0
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        Try
            If Not 登录(ComboBoxUser.Text, TextBoxPW.Text) Then
                LabelMsg.Text = If(My.Settings.Language = "es-ES", "Usuario o contraseña incorrecta", "用户名或密码错误")
                TextBoxPW.SelectAll()
                Return
            End If
        Catch ex As Exception
            LabelMsg.Text = ex.Message
            Return
        End Try
        ' The main menu takes this user's rights, also when it is open already (a new login after
        ' a logout), and his name after its Load has set the texts of its language.
        FormMainMenu.Show()
        FormMainMenu.Rights()
        Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        ' Leaving the login after a logout ends the program: the hidden main menu closes too.
        If My.Forms.m_FormMainMenu IsNot Nothing AndAlso Not My.Forms.m_FormMainMenu.Visible Then My.Forms.m_FormMainMenu.Close()
        Close()
    End Sub

    ''' <summary>
    ''' True when the user exists and the password is his; then he is 当前用户 and his rights are
    ''' in AuthoritysOld.
    ''' </summary>
    Friend Shared Function 登录(user As String, password As String) As Boolean
        Dim dt As New DataTable
        Using cnn As New SqlConnection(ConPublic.ConnectionString),
              da As New SqlDataAdapter("SELECT EmployeeID, UserID, UserPW, Language, OrderList, Config, ReportDay, ReportMonth, ReportHide, DelDB, EditProduct, EditCustomer, CustomerPay, Authority_Vouchers FROM Config WHERE UserID = @UserID", cnn)
            da.SelectCommand.Parameters.AddWithValue("@UserID", user)
            da.Fill(dt)
        End Using
        If dt.Rows.Count = 0 OrElse Convert.ToString(dt.Rows(0)("UserPW")) <> password Then Return False
        Dim r = dt.Rows(0)
        Dim 权 = Function(column As String) Not IsDBNull(r(column)) AndAlso CBool(r(column))
        当前用户 = New ConfigLite With {
            .EmployeeID = CInt(r("EmployeeID")), .Username = Convert.ToString(r("UserID")), .Language = Convert.ToString(r("Language")),
            .OrderList = 权("OrderList"), .ConfigK = 权("Config"), .ReportDay = 权("ReportDay"), .ReportMonth = 权("ReportMonth"),
            .ReportHide = 权("ReportHide"), .DelDB = 权("DelDB"), .EditProduct = 权("EditProduct"), .EditCustomer = 权("EditCustomer"),
            .CustomerPay = 权("CustomerPay"), .Authority_Vouchers = 权("Authority_Vouchers")}
        AuthoritysOld.Config = 当前用户.ConfigK
        AuthoritysOld.OrderList = 当前用户.OrderList
        AuthoritysOld.ReportMonth = 当前用户.ReportMonth
        AuthoritysOld.ReportHide = 当前用户.ReportHide
        AuthoritysOld.DelDB = 当前用户.DelDB
        AuthoritysOld.CustomerPay = 当前用户.CustomerPay
        ' EditCustomer is the right 销售/商品/客户, EditProduct the right 进货/成本/店长 (ConfigLite).
        AuthoritysOld.Sale_Product_Customer = 当前用户.EditCustomer
        AuthoritysOld.Purchase_PricePurchase = 当前用户.EditProduct
        Return True
    End Function
End Class
End Namespace
