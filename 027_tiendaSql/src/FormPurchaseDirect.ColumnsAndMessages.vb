' Lets the user choose which columns of 单据 are shown and saves each choice locally, receives
' product comparison lists from other windows through the MvvmLight messenger, and opens related
' import windows or a web page. 初始化显示列 rebuilds the column menu from 单据. toolMenuClick and
' save_config persist a menu click and apply it back to the matching 单据 item. 注册消息 and 注销事件和控件
' form a pair around this form's messenger subscriptions.
Imports System.ComponentModel
Imports System.Diagnostics.Eventing.Reader
Imports System.Runtime.CompilerServices
Imports DORVOLIO
Imports DORVOLIO.Model
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.vb
Imports DORVOLIO.win.Util
Imports GalaSoft.MvvmLight.Threading
Imports Microsoft.Extensions.DependencyInjection
Imports TinyPinyin

Namespace tienda_Sql
Partial Public Class FormPurchaseDirect
    Inherits System.Windows.Forms.Form

    Private Delegate Sub TestDelegate()
    Private Delegate Sub initDelegate()
    Private Delegate Sub Delegate_DG_Orders()

    Private Sub 使用自定义格式ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        使用自定义格式ToolStripMenuItem.Checked = Not 使用自定义格式ToolStripMenuItem.Checked
        ' Flips the stored flag on its own, separately from the menu's check mark, and saves it
        ' straight away so the choice survives a restart.
        My.Settings.DirectImportFormatCheck = Not My.Settings.DirectImportFormatCheck
        My.Settings.Save()
    End Sub

    private sub 初始化显示列()
            ' Clearing first means repeated calls rebuild the menu rather than add duplicates.
            menu显示列.DropDownItems.Clear()

            ''实时获取数值，因为语言可以随时变化
            For Each menuitem In 单据
                Dim HeaderText As String = menuitem.HeaderText
                ' The key prefix must match the one save_config strips off, or the saved key will
                ' not map back to its 单据 item.
                Dim Name As String = Me.Name & "-Row-" & menuitem.Name
                Dim visible1 As Boolean = menuitem.Visible
                Dim 自定义菜单1 = New ToolStripMenuItem(HeaderText) With {
                .Name = Name,
                .Checked = ConfigLocalOld.load_configLocal(Name, "初期数据录入显示列-" & HeaderText, visible1, "configLocal")
            }
                menuitem.Visible = 自定义菜单1.Checked
                menu显示列.DropDownItems.Add(自定义菜单1)
                AddHandler 自定义菜单1.Click, AddressOf Me.toolMenuClick

                ' After the loop, 最后一个列 holds the index of the last visible item in iteration
                ' order.
                If menuitem.Visible Then
                    最后一个列 = menuitem.Index
                End If
            Next menuitem
        End Sub

    Private Sub toolMenuClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' sender is late-bound, so this handler works only for menu items that expose Checked and
        ' Name.
        sender.Checked = Not sender.Checked
        save_config(sender.name.ToString, sender.Checked.ToString)
    End Sub

    Private Sub save_config(ByVal key As String, ByVal value As String)

        ' The saved value is the string "True" or "False", which is also assigned back to Visible.
        ConfigLocalOld.save_configLocal(key, value, "", "configLocal")

        单据(key.Replace(Name & "-Row-", "")).Visible = value
    End Sub

    Private Sub LinkLabel13_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        FormImpCustomer.Show()
    End Sub

    Public Sub 注册消息()
        ' Registration is exact-type only, so BindingList and List messages with the same token
        ' each need their own handler.
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Register(Of BindingList(Of ProductsComparison))(Me, "MessengerFormPurchaseDirect", Sub(message)
                                                                                                                                           Me.Activate()
                                                                                                                                           粘贴处理II(message.ToList())
                                                                                                                                       End Sub, False)
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Register(Of List(Of ProductsComparison))(Me, "MessengerFormPurchaseDirect", Sub(message)
                                                                                                                                       Me.Activate()
                                                                                                                                       粘贴处理II(message)
                                                                                                                                   End Sub, False)
    End Sub

    Public Sub 注销事件和控件()
        ' Removes every registration for this form that 注册消息 made.
        GalaSoft.MvvmLight.Messaging.Messenger.Default.Unregister(Me)
    End Sub

    Private Sub LinkLabel14_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim FormImportDatas1 = ServiceProviderServiceExtensions.GetService(Of FormImportDatas)(App.serviceProvider)
        FormImportDatas1.Show()
    End Sub

    Private Sub LinkLabel15_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start(StaticURL.ImportDatas)
    End Sub

End Class
End Namespace
