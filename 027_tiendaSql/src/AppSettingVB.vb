' Holds the application's settings in one shared instance that is loaded from a binary file and
' written back only on request. Create builds the instance on first use. It then tries to replace
' it with the stored copy, using a binder that admits only this class and Color. SaveSettings
' writes whatever the shared instance holds, so Create must have run first. Every setter stores
' its field and then raises PropertyChanged with the exact property name, which is what the
' binding helpers match against to refresh bound controls.
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

Namespace tienda_Sql
    ''' <summary>系统缓存设置
    ''' 更新控件前请先完成设置项的保存
    ''' </summary>
    <Serializable()> Public Class AppSettingVB
        Implements INotifyPropertyChanged
        ''' <summary>
        ''' Relative path, so it resolves against the current working directory. It is the main
        ''' module's file name, lowercased, with ".jpg" appended.
        ''' </summary>
        Private Shared FileName As String = Process.GetCurrentProcess.MainModule.ModuleName.ToLower & ".jpg" '设置保存文件：进程名称.jpg
        Private Shared instance As AppSettingVB

        ''' <summary>
        ''' Lazy accessor: only the first call touches the disk. Any read or deserialization failure
        ''' is swallowed, so the freshly built default object stays as the instance and later calls
        ''' return it unchanged.
        ''' </summary>
        Public Shared Function Create() As AppSettingVB
            If instance Is Nothing Then
                Debug.WriteLine(DateTime.Now.ToLongTimeString & "-----  初始化本地设置 -----  ")
                instance = New AppSettingVB()
                Try
                    If IO.File.Exists(FileName) Then
                        Using stream As Stream = File.OpenRead(FileName)
                            Dim deserializer As New BinaryFormatter()
                            ' Any type in the stream other than the two allowed ones makes
                            ' BindToType throw. Create's catch then keeps the default settings.
                            deserializer.Binder = New SettingsTypeBinder()
                            ' The formatter fills fields directly and does not run property
                            ' setters. Side effects such as the CusDpiRate update of
                            ' ModuleMain.dpirate therefore do not happen on load.
                            instance = CType(deserializer.Deserialize(stream), AppSettingVB)
                        End Using
                    End If
                Catch ex As Exception

                End Try
            End If
            Return instance
        End Function
        ''' <summary>
        ''' File.Create truncates an existing file, and the whole shared instance is written.
        ''' Nothing is caught here, so I/O or serialization errors reach the caller.
        ''' </summary>
        Public Shared Sub SaveSettings()
            Using stream As Stream = File.Create(AppSettingVB.FileName)
                Dim serializer As New BinaryFormatter()
                serializer.Serialize(stream, instance)
            End Using
        End Sub


        Public Sub New()
        End Sub

        Private NotInheritable Class SettingsTypeBinder
            Inherits SerializationBinder

            Private Shared ReadOnly AllowedTypes As Type() = {GetType(AppSettingVB), GetType(Drawing.Color)}

            ''' <summary>
            ''' Ignores version, culture and key in assemblyName and compares only the simple name.
            ''' For example, "System.Drawing, Version=…, Culture=neutral, …" reduces to
            ''' "System.Drawing" before being matched with the full type name.
            ''' </summary>
            Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
                Dim simpleName As String = New AssemblyName(assemblyName).Name
                For Each allowed As Type In AllowedTypes
                    If allowed.FullName = typeName AndAlso allowed.Assembly.GetName().Name = simpleName Then
                        Return allowed
                    End If
                Next
                Throw New SerializationException("不支持的设置类型: " & typeName)
            End Function
        End Class

        ''' <summary>
        ''' Subscribers are not written to the file, so a deserialized instance starts with no
        ''' handlers. Controls must be bound after Create returns.
        ''' </summary>
        <NonSerialized()> Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>属性字段发生了变化时触发
        ''' </summary>
        ''' <param name="name">触发属性的名称
        ''' </param>
        Protected Sub OnPropertyChanged(ByVal name As String)
            ' With no subscribers this raises nothing.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
        End Sub

#Region "区域"
        ''' <summary>
        ''' 输出控制台
        ''' </summary>
        Public Property ConsoleWrite As Boolean
            Set(value As Boolean)
                _ConsoleWrite = value
                OnPropertyChanged("ConsoleWrite")
            End Set
            Get
                Return _ConsoleWrite
            End Get
        End Property
        Dim _ConsoleWrite As Boolean

        ''' <summary>
        ''' debug 
        ''' </summary>
        Public Property DebugLevel As Int32
            Set(value As Int32)
                _DebugLevel = value
                OnPropertyChanged("DebugLevel")
            End Set
            Get
                Return _DebugLevel
            End Get
        End Property
        Dim _DebugLevel As Int32
        ''' <summary>
        ''' debug 
        ''' </summary>
        Public Property DebugOutput As Int32
            Set(value As Int32)
                _DebugOutput = value
                OnPropertyChanged("DebugOutput")
            End Set
            Get
                Return _DebugOutput
            End Get
        End Property
        Dim _DebugOutput As Int32


        ''' <summary>0 win10 发光 ,1 win11
        ''' </summary>
        Public Property Theme As Int32
            Set(value As Int32)
                _Theme = value
                OnPropertyChanged("Theme")
            End Set
            Get
                Return _Theme
            End Get
        End Property
        Dim _Theme As Int32

        Public Property BackColor As Drawing.Color
            Set(value As Drawing.Color)
                _BackColor = value
                OnPropertyChanged("BackColor")
            End Set
            Get
                Return _BackColor
            End Get
        End Property
        Dim _BackColor As Drawing.Color

        Public Property ForeColor As Drawing.Color
            Set(value As Drawing.Color)
                _ForeColor = value
                OnPropertyChanged("ForeColor")
            End Set
            Get
                Return _ForeColor
            End Get
        End Property
        Dim _ForeColor As Drawing.Color

        Public Property 使用3列格式 As Boolean
            Set(value As Boolean)
                _使用3列格式 = value
                OnPropertyChanged("使用3列格式")
            End Set
            Get
                Return _使用3列格式
            End Get
        End Property
        Dim _使用3列格式 As Boolean

        Public Property CusDpiRate As Double
            Set(value As Double)
                _CusDpiRate = value
                ' The value is always stored, but only a positive one is pushed to
                ' ModuleMain.dpirate. For example, setting 0 keeps the previous global rate.
                If value > 0.0 Then
                    ModuleMain.dpirate = value
                End If
                OnPropertyChanged("CusDpiRate")
            End Set
            Get
                Return _CusDpiRate
            End Get
        End Property
        Dim _CusDpiRate As Double

        Public Property 接口数据导入后不转移到完成文件夹 As Boolean
            Set(value As Boolean)
                _接口数据导入后不转移到完成文件夹 = value
                OnPropertyChanged("接口数据导入后不转移到完成文件夹")
            End Set
            Get
                Return _接口数据导入后不转移到完成文件夹
            End Get
        End Property
        Dim _接口数据导入后不转移到完成文件夹 As Boolean

        Public Property 强制使用OLEDB12 As Boolean
            Set(value As Boolean)
                _强制使用OLEDB12 = value
                OnPropertyChanged("强制使用OLEDB12")
            End Set
            Get
                Return _强制使用OLEDB12
            End Get
        End Property
        ''' <summary>
        ''' OptionalField lets a stored file that lacks this member still load, with False as the
        ''' value. Non-optional fields missing from a file make deserialization fail, and Create
        ''' then falls back to defaults.
        ''' </summary>
        <OptionalField> Dim _强制使用OLEDB12 As Boolean


        Dim _禁用进程本机例外 As Boolean
        Public Property 禁用进程本机例外 As Boolean
            Set(value As Boolean)
                _禁用进程本机例外 = value
                OnPropertyChanged("禁用进程本机例外")
            End Set
            Get
                Return _禁用进程本机例外
            End Get
        End Property


#End Region
    End Class

End Namespace
