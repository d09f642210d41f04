' Language switching and toast helpers shared by forms. A language change sets the thread UI
' culture, retranslates the form and its controls, persists the choice to My.Settings and shows a
' toast. Every Toast variant only publishes a ModuleMain.OptionToast on the MVVM Light default
' Messenger under the token "总线消息". Only recipients registered with that same token display it.
Imports GalaSoft.MvvmLight.Messaging
Imports Rookie.Component

Namespace tienda_Sql
    Public Module FormExtensions
        ''' <summary>
        ''' The whole sequence sits in a swallowing Try. If, for example, the culture name is
        ''' invalid, CultureInfo throws and nothing is translated, saved or announced.
        ''' </summary>
        Public Sub MenuChangeLanguage(ByRef formA As Form, gstrAppCulture As String, Optional 翻译dgv As Boolean = False, Optional checktitle As Boolean = True, Optional 翻译dgvAll As Boolean = False)
            Try
                ' "zh" and Nothing both become "", the invariant culture. The toast then reads
                ' "切换语言中文" instead of showing a code.
                If gstrAppCulture Is Nothing OrElse gstrAppCulture = "zh" Then gstrAppCulture = ""
                System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(gstrAppCulture)
                ClassLanguageHelper.ChangeLanguage(formA, gstrAppCulture)
                DORVOLIO.winformCtrl.TransTitleForeachPanelControls(formA, "", Nothing, checktitle, 翻译dgv, 翻译dgvAll)
                ' The stored value is the normalized one, so "zh" is saved as "".
                My.Settings.Language = gstrAppCulture
                My.Settings.Save()
                ModuleMain.ShowToast(String.Format("切换语言{0}", If(gstrAppCulture = "", "中文", gstrAppCulture)), AlertType.Info, formA, AlertDuration.Normal)
            Catch ex As Exception

            End Try
        End Sub

        Public Sub 附加多语言菜单(formA As Form, Optional MenuStrip1 As MenuStrip = Nothing, Optional MenuStrip2 As BindingNavigator = Nothing, Optional 翻译dgv As Boolean = False, Optional checktitle As Boolean = True, Optional 翻译dgvAll As Boolean = False, Optional FuncAtt As Func(Of Boolean) = Nothing)
            ' The lambda is the callback DORVOLIO invokes with the chosen language. It applies the
            ' language, then runs FuncAtt if given (its result is ignored), and always reports
            ' True.
            DORVOLIO.FormExtensions.动态附加多语言菜单(formA, MenuStrip1, MenuStrip2, 翻译dgv, checktitle, 翻译dgvAll,
                Function(语言 As String)
                    MenuChangeLanguage(formA, 语言, 翻译dgv, checktitle, 翻译dgvAll)
                    If FuncAtt IsNot Nothing Then FuncAtt.Invoke()
                    Return True
                End Function)
        End Sub

        Friend Sub Toast(ByRef formA As Form, InfoChn As String, Optional toastType As Rookie.Component.AlertType = Rookie.Component.AlertType.Info)
            Messenger.Default.Send(Of ModuleMain.OptionToast)(New ModuleMain.OptionToast(InfoChn, formA, toastType, AlertDuration.Normal), "总线消息")
        End Sub

        Friend Sub ToastError(ByRef formA As Form, InfoChn As String)
            Messenger.Default.Send(Of ModuleMain.OptionToast)(New ModuleMain.OptionToast(InfoChn, formA, AlertType.Error, AlertDuration.Normal), "总线消息")
        End Sub

        Friend Sub ToastWarning(ByRef formA As Form, InfoChn As String)
            Messenger.Default.Send(Of ModuleMain.OptionToast)(New ModuleMain.OptionToast(InfoChn, formA, AlertType.Warning, AlertDuration.Normal), "总线消息")
        End Sub

        ''' <summary>
        ''' Unlike Toast, which uses Normal, success toasts default to Long. ToastSuccessNeverHide
        ''' defaults to Never.
        ''' </summary>
        Friend Sub ToastSuccess(ByRef formA As Form, InfoChn As String, Optional duration As AlertDuration = AlertDuration.Long)
            Messenger.Default.Send(Of ModuleMain.OptionToast)(New ModuleMain.OptionToast(InfoChn, formA, AlertType.Success, duration), "总线消息")
        End Sub

        Friend Sub ToastSuccessNeverHide(ByRef formA As Form, InfoChn As String, Optional duration As AlertDuration = AlertDuration.Never)
            Messenger.Default.Send(Of ModuleMain.OptionToast)(New ModuleMain.OptionToast(InfoChn, formA, AlertType.Success, duration), "总线消息")
        End Sub

        Friend Sub ToastOrders(InfoChn As String, Optional toastType As Rookie.Component.AlertType = Rookie.Component.AlertType.Info)
            ' Targets the My.Forms default FormOrders instance, which My.Forms creates if none
            ' exists yet.
            Messenger.Default.Send(Of ModuleMain.OptionToast)(New ModuleMain.OptionToast(InfoChn, My.Forms.FormOrders, toastType, AlertDuration.Normal), "总线消息")
        End Sub
    End Module
End Namespace
