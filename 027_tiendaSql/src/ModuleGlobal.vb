' Helpers that bind a control property to a member of a data source, defaulting to the shared
' appSetting from GlobalValue. The typed wrappers only choose which control property is bound and
' whether formatting is enabled. All of them end in 绑定设置项, which also subscribes to the source's
' PropertyChanged so the control rereads the member when it changes.
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.Control
Imports DORVOLIO
Imports DORVOLIO.Enums
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
    Module Module绑定
#Region "设置"

        ''' <summary>绑定设置信息
        ''' </summary>
        ''' <param name="ctrl"></param>
        ''' <param name="dataMember">sy.Users1.bakupMySQLfolder</param>
        Friend Sub 绑定设置项String(ByVal ctrl As Control, ByVal dataMember As String, Optional ByVal dataSource As Object = Nothing, Optional ByVal updateMode As DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项(ctrl, dataMember, propertyName绑定.Text, dataSource, updateMode)
        End Sub

        ''' <summary>绑定设置信息
        ''' </summary>
        Friend Sub 绑定设置项Bool(ByVal ctrl As Control, ByVal dataMember As String, Optional ByVal dataSource As Object = Nothing, Optional ByVal updateMode As DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项(ctrl, dataMember, propertyName绑定.Checked, dataSource, updateMode)
        End Sub
        ''' <summary>
        ''' Binds the control's Value property.
        ''' </summary>
        Friend Sub 绑定设置项NumericUpDown(ByVal ctrl As Control, ByVal dataMember As String, Optional ByVal dataSource As Object = Nothing, Optional ByVal updateMode As DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项(ctrl, dataMember, propertyName绑定.Value, dataSource, updateMode)
        End Sub
        ''' <summary>
        ''' Binds Checked with formatting enabled, letting the binding convert an integer member to
        ''' and from the Boolean property.
        ''' </summary>
        Friend Sub 绑定设置项IntToBool(ByVal ctrl As Control, ByVal dataMember As String, Optional ByVal dataSource As Object = Nothing, Optional ByVal updateMode As DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项(ctrl, dataMember, propertyName绑定.Checked, dataSource, updateMode, True)
        End Sub

        ''' <summary>
        ''' Binds the control's DataSource property, with formatting enabled.
        ''' </summary>
        Friend Sub 绑定DataSource(ByVal ctrl As Control, ByVal dataMember As String, Optional ByVal dataSource As Object = Nothing, Optional ByVal updateMode As DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged)
            绑定设置项(ctrl, dataMember, propertyName绑定.DataSource, dataSource, updateMode, True)
        End Sub

        ''' <summary>绑定设置信息
        ''' </summary>
        ''' <param name="ctrl"></param>
        ''' <param name="dataMember">sy.Users1.bakupMySQLfolder</param>
        Friend Sub 绑定设置项(ByVal ctrl As Control, ByVal dataMember As String, Optional propertyName As propertyName绑定 = propertyName绑定.Checked, Optional ByVal dataSource As Object = Nothing, Optional ByVal updateMode As DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged, Optional ByVal formattingEnabled As Boolean = False)
            ' Any failure, for example a member name that the source lacks, is swallowed and
            ' leaves the control unbound.
            Try
                ' Only when the source is omitted does the control receive a display name from
                ' appSetting, given its current text. The name goes into Text for Checked bindings
                ' and into Tag for the others.
                If dataSource Is Nothing Then
                    Dim _公共 = App.serviceProvider.GetRequiredService(Of DORVOLIO.Services.GlobalValue)()
                    dataSource = _公共.appSetting
                    If propertyName = propertyName绑定.Checked Then
                        ctrl.Text = _公共.appSetting.GetDisplayNameI(dataMember, ctrl.Text)
                    Else
                        ctrl.Tag = _公共.appSetting.GetDisplayNameI(dataMember, ctrl.Text)
                    End If
                End If
                ' The CheckBox enum value maps to the "Checked" property name. Every other value
                ' uses its own enum name as the control property.
                Dim b = ctrl.DataBindings.Add(If(propertyName = propertyName绑定.CheckBox, NameOf(CheckBox.Checked), propertyName.ToString), dataSource, dataMember, formattingEnabled, updateMode)
                ' Mono's bindings do not follow INotifyPropertyChanged (the data services raise it
                ' through Fody): the control reads the member again when it changes.
                Dim npc = TryCast(dataSource, System.ComponentModel.INotifyPropertyChanged)
                If npc IsNot Nothing Then
                    ' The comparison is an exact match with dataMember. A setter such as
                    ' ConsoleWrite raising "ConsoleWrite" refreshes a control bound to
                    ' "ConsoleWrite", but a dotted path would never match.
                    Dim h As System.ComponentModel.PropertyChangedEventHandler = Sub(s, e) If e.PropertyName = dataMember Then b.ReadValue()
                    AddHandler npc.PropertyChanged, h
                    ' Unsubscribing on Disposed keeps the long-lived source from holding and
                    ' refreshing a control that no longer exists.
                    AddHandler ctrl.Disposed, Sub() RemoveHandler npc.PropertyChanged, h
                End If
            Catch ex As Exception

            End Try

        End Sub

#End Region


    End Module
End Namespace
