' Starts the WinForms application and sets up the shared state that the other shared methods read.
' Main loads optional JSON configuration and fills a DI container. It then keeps the built
' provider in shared fields, sets the data-source name, a local identifier and folders, and starts
' background database connections. Those connections go to an upstream server, a remote Punto host
' and a backup server, in that order. They are followed by optional warm-up of further databases
' listed in the RemoteStrs table. Because the other shared methods use serviceProvider, _state or
' ib, they depend on Main having run first.
Imports System.Threading.Tasks
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.Services
Imports FreeSql
Imports GalaSoft.MvvmLight.Messaging
Imports Microsoft.Extensions.Configuration
Imports Microsoft.Extensions.DependencyInjection
Imports Microsoft.Extensions.logging.abstractions
Imports Microsoft.Extensions.Logging
' Only NLog's LogManager: its ILogger and LogLevel would hide those of Microsoft.Extensions.Logging.
Imports LogManager = NLog.LogManager
Imports NLog.Extensions.Logging

Namespace tienda_Sql
Friend Class App
    ''' <summary>
    ''' Set in Main from the container; 连接数据 and the RemoteStrs methods read its dbname,
    ''' connectionString and fsql through this field.
    ''' </summary>
    Shared _state As SessionState
    Shared Property serviceProvider As ServiceProvider
    Public Shared _services As IServiceCollection
    Public Shared _config As IConfigurationRoot

    ''' <summary>
    ''' Pool of FreeSql instances keyed by server or database name. The idle timeout is 3 * 24 * 60
    ''' = 4320 minutes, which is three days. The same instance is registered as a singleton in
    ''' ConfigureServices, so container consumers share this pool.
    ''' </summary>
    Shared ib As IdleBus(Of IFreeSql) = New IdleBus(Of IFreeSql)(TimeSpan.FromMinutes(3 * 24 * 60))

    ''' <summary>
    ''' Built during type initialization, so logging works before the container exists. Trace is the
    ''' minimum level, so every message reaches both the console and NLog.
    ''' </summary>
    Shared _loggerFactory As ILoggerFactory = LoggerFactory.Create(
        Sub(builder)
            builder.SetMinimumLevel(LogLevel.Trace)
            builder.AddConsole()
            builder.AddNLog()
        End Sub)

    Shared logger As ILogger = _loggerFactory.CreateLogger(Of App)

    Public Shared Sub Main()
        Dim myServices As New ServiceCollection()
        ' The True argument makes the file optional, so a missing appsettings.json gives an empty
        ' configuration instead of an exception. _config has to be set here, because
        ' ConfigureServices reads RedisServer from it.
        _config = New ConfigurationBuilder().AddJsonFile("appsettings.json", True).Build()
        ConfigureServices(myServices)
        tienda_Sql.App.serviceProvider = myServices.BuildServiceProvider()
        ' Shares the same provider with ClassExpToFile so code there can resolve the services
        ' registered here.
        DORVOLIO.ClassExpToFile.ServiceProvider = tienda_Sql.App.serviceProvider
        Dim logger = serviceProvider.GetRequiredService(Of ILogger)()
        Dim globals = serviceProvider.GetRequiredService(Of GlobalValue)
        Dim _systemInit = serviceProvider.GetRequiredService(Of SystemInit)
        _state = serviceProvider.GetRequiredService(Of SessionState)()
        ' Photos go to a "Photo" subfolder of the user's Personal (Documents) folder.
        globals.FolderPath = System.IO.Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Photo")

        _systemInit.初始化设置项("config", False, "")
        ' A name ending in "mdf" maps to "jalvitia", and any other name is used as given. For
        ' example, "shop.mdf" gives "jalvitia" and "tienda" gives "tienda".
        globals.appSetting.DSID = If(My.Settings.SQLDB_name.EndsWith("mdf"), "jalvitia", My.Settings.SQLDB_name)
        ' The first run writes a new GUID to a file named "guid" in the working directory. Later
        ' runs read it back, so the identifier survives restarts while the file remains.
        If Not IO.File.Exists("guid") Then IO.File.WriteAllText("guid", Guid.NewGuid().ToString())
        Dim uuid = IO.File.ReadAllText("guid")

        ' The overrides apply in order. An empty TaxNo replaces the file GUID with the REG
        ' setting, and then a True result from ClassDDNS.云检查() clears the value whatever came
        ' before.
        uuid = If(String.IsNullOrEmpty(My.Settings.TaxNo), My.Settings.REG, uuid)
        uuid = If(ClassDDNS.云检查(), "", uuid)
        globals.appSetting.localuuid = uuid
        ' Runs after DSID and localuuid are set.
        _systemInit.初始化文件夹(False, "")
        设备信息()
        初始化连接()
    End Sub

    ''' <summary>
    ''' Keeps the collection in _services and loads nlog.config before anything is registered. Forms
    ''' are added as transient, so each resolve creates a new window instead of reusing a closed
    ''' one.
    ''' </summary>
    Public Shared Sub ConfigureServices(ByVal services As IServiceCollection)
        _services = services
        services.AddSingleton(Of ILoggerFactory)(_loggerFactory)
        LogManager.LoadConfiguration("nlog.config")
        ' The configuration indexer returns Nothing for a missing key, so RedisServer is passed as
        ' Nothing when appsettings.json lacks it.
        services.AddDorvolioServices(New DORVOLIOServiceCollectionExtensions.DorvolioServicesExtensions With {
            .Configuration = _config,
            .RedisServer = _config("RedisServer")
        })

        services.AddTransient(Of SyncDatabaseSageService)
        services.AddTransient(Of FormDI)()
        services.AddTransient(Of FormMiniWebAPP)()
        services.AddTransient(Of FormCheckError)()
        services.AddTransient(Of FormProductEditor20)()
        services.AddTransient(Of FormPurchaseDirect20)()
        services.AddTransient(Of FormSpecList)()
        services.AddTransient(Of FormPromotions)()
        services.AddTransient(Of FormCategoriesEdit)()
        services.AddTransient(Of FormSeller)()
        services.AddTransient(Of FormReport2020)()
        services.AddTransient(Of FormChgPW)()
        services.AddTransient(Of FormLoginLock)()
        services.AddTransient(Of FormSageMain)()
        services.AddTransient(Of FormVDSP)()

        services.AddTransient(Of FormRemoteCustomer)()
        services.AddTransient(Of FormRemoteCustomer2)()
        services.AddTransient(Of FormSaveB2B)()


        services.AddTransient(Of FormInvoiceSerial)()

        services.AddTransient(Of FormRalletro)()
        services.AddTransient(Of FormAnalysis)()
        services.AddTransient(Of FormOrderTest)()
        services.AddTransient(Of FormAppSqlite)()
        services.AddTransient(Of FormOrdersEdited)()
        services.AddTransient(Of FormSettlements)()
        services.AddTransient(Of DORVOLIO.Winforms.FormOrdersCharts)()
        services.AddTransient(Of DORVOLIO.Winforms.FormOrdersYearsCharts)()
        services.AddTransient(Of DORVOLIO.Winforms.FormTurnoverTask)()
        services.AddTransient(Of ClassOrdersORM)()
        services.AddTransient(Of FormReportAdvance)()
        services.AddTransient(Of FormPriceComparison)()
        services.AddTransient(Of FormPriceComparisonFull)()
        services.AddTransient(Of FormPurchaseDirect)()
        services.AddTransient(Of FormSignalRClient)()
        services.AddTransient(Of FormCashtorAdmin)()
        services.AddTransient(Of FormPurchaseFiter1)()
        services.AddTransient(Of FormImportDatas)()
        services.AddTransient(Of LazyService)()

        '服务功能
        services.AddTransient(Of FormPriceBatchUpdate)
        services.AddTransient(Of FormCategoriesEdit)

        '注册 Logging
        '要写入日志，只需将 ILogger<T> 的实例注入构造函数 （需要依赖项注入）
        services.AddSingleton(GetType(ILogger(Of )), GetType(Logger(Of )))
        services.AddSingleton(Of IDBConnector, tienda_Sql.Services.DBConnectorNF)()
        services.AddSingleton(Of IdleBus(Of IFreeSql))(ib)
        ' The non-generic ILogger resolved by Main and the connection methods is this single
        ' logger created from the factory for App.
        services.AddSingleton(Of ILogger)(logger)

        services.AddSingleton(Of CashlogyConnector.CashlogyConnectorService)()
    End Sub

    Public Sub 导入表(Of T As Class)()
        Dim orders = serviceProvider.GetRequiredService(Of T)()
    End Sub


    ''' <summary>
    ''' Returns at once when UseCache is off; otherwise it repeats the folder initialization that
    ''' Main performs.
    ''' </summary>
    Public Shared Sub 缓存图片()
        Dim appSetting = serviceProvider.GetRequiredService(Of GlobalValue)
        If Not appSetting.appSetting.UseCache Then Return
        Dim _systemInit = serviceProvider.GetRequiredService(Of SystemInit)

        _systemInit.初始化文件夹(False, "")
    End Sub

    ''' <summary>
    ''' Applies the same DSID rule as Main, then records the name and connection string in the
    ''' session state. It evicts any pooled instance under that name so a later lookup is not served
    ''' the old connection. Exceptions are shown in a message box and not rethrown.
    ''' </summary>
    Public Shared Sub 连接数据(ConnectionString As String)
        Try

            Dim appSetting = serviceProvider.GetRequiredService(Of GlobalValue)
            appSetting.appSetting.DSID = If(My.Settings.SQLDB_name.EndsWith("mdf"), "jalvitia", My.Settings.SQLDB_name)
            _state.dbname = appSetting.appSetting.DSID
            _state.connectionString = ConnectionString
            ib.TryRemove(_state.dbname, False)
            连接数据()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only inspects whether the session already holds a FreeSql instance; it creates nothing.
    ''' </summary>
    Private Shared Sub 连接数据()
        If _state.fsql Is Nothing Then
            Dim msg = $"连接数据错误,自动注销:{_state.dbname}"
        End If
    End Sub


    ''' <summary>
    ''' The type must be registered, or GetRequiredService throws. Show is called late-bound on the
    ''' returned Object, so the type needs a Show method.
    ''' </summary>
    Public Shared Sub ShowForm(form1 As Type)
        serviceProvider.GetRequiredService(form1).Show()
    End Sub

    Public Shared Sub 初始化连接()

        ' Runs on a thread-pool thread, so Main returns without waiting. Each server has its own
        ' Try, and the GoTo labels jump to the next step. A missing setting, a rejected connection
        ' string or an exception therefore skips only that server.
        Task.Run(Sub()
                     Dim logger = serviceProvider.GetRequiredService(Of ILogger)()
                     Dim globals = serviceProvider.GetRequiredService(Of GlobalValue)
                     Dim dbConnector = serviceProvider.GetRequiredService(Of Connector)()
                     Dim _state = serviceProvider.GetRequiredService(Of SessionState)()

                     Try
                         If String.IsNullOrEmpty(My.Settings.uplevelServer) Then GoTo L10
                         ' Only strings that start with "Data Source=" are used. Any other result
                         ' from Exp_sql_ConnectionString causes this server to be skipped.
                         Dim connstr1 = Exp_sql_ConnectionString(My.Settings.uplevelServerDDNS, My.Settings.uplevelServer, "", My.Settings.RemotePort, True)

                         If Not connstr1.StartsWith("Data Source=") Then GoTo L10
                         ' The connection is registered under the server setting's value, which
                         ' later lookups use as the key.
                         Dim ifs1 = dbConnector.ib连接数据(My.Settings.uplevelServer, connstr1, Nothing)
                         logger.LogTrace($"上级主机连接")
                     Catch ex As Exception
                         logger.LogError($"上级主机连接 {ex.Message}")
                     End Try
L10:
                     Try
                         If String.IsNullOrEmpty(My.Settings.PUNTOServer) Then GoTo L11
                         Dim res = 远程Punto主机()

                         If Not res.成功 Then
                             logger.LogError($"远程Punto主机连接不成功")
                             GoTo L11
                         End If

                         If Not res.连接字符串.StartsWith("Data Source=") Then GoTo L11
                         Dim ifs1 = dbConnector.ib连接数据(My.Settings.PUNTOServer, res.连接字符串, Nothing)
                         logger.LogTrace($"远程Punto主机连接")
                     Catch ex As Exception
                         logger.LogError($"远程Punto主机连接 {ex.Message}")
                     End Try
L11:
                     Try
                         If String.IsNullOrEmpty(My.Settings.bakupServer) Then GoTo L12
                         Dim res = 备份服务器()

                         If Not res.成功 Then
                             GoTo L12
                         End If

                         If Not res.连接字符串.StartsWith("Data Source=") Then GoTo L12
                         Dim ifs1 = dbConnector.ib连接数据(My.Settings.bakupServer, res.连接字符串, Nothing)
                         logger.LogTrace($"复制服务器连接")
                     Catch ex As Exception
                         logger.LogError($"复制服务器连接 {ex.Message}")
                     End Try
L12:
                     ' Warm-up starts only after all three attempts have finished, on the same
                     ' background thread.
                     If globals.appSetting.WarmupDataConnection Then Call 多点数据预热()
                 End Sub)


    End Sub

    ''' <summary>
    ''' Reads every RemoteStrs row from the session database and tries each row whose SQL is
    ''' non-empty, each inside its own Try so one failure does not stop the loop. globals.多点数据 is
    ''' replaced only when at least one connection succeeds. The new list then holds a "本机" entry
    ''' with SQL Nothing first, followed by the connected rows in table order. If none connect, the
    ''' previous list is kept.
    ''' </summary>
    Public Shared Sub 多点数据预热()

        Dim logger = serviceProvider.GetRequiredService(Of ILogger)()
        Dim globals = serviceProvider.GetRequiredService(Of GlobalValue)
        Dim dbConnector = serviceProvider.GetRequiredService(Of Connector)()


        Try
            Dim list = _state.fsql.Select(Of RemoteStrs).ToList()
            If list.Any Then

                Dim remoteStrs = New List(Of RemoteStrs)()
                For Each e In list.Where(Function(a) Not String.IsNullOrEmpty(a.SQL)).ToList()
                    Try
                        Dim connstr1 = Exp_sql_ConnectionString(e.DDNS, e.SQL, "", My.Settings.RemotePort, True)

                        If Not connstr1.StartsWith("Data Source=") Then Continue For
                        Dim ifs1 = dbConnector.ib连接数据(e.SQL, connstr1, Nothing)
                        logger.LogTrace($"多点数据[{e.Name}]连接")
                        remoteStrs.Add(New RemoteStrs With {.Name = e.Name, .SQL = e.SQL})
                    Catch ex As Exception
                        logger.LogError($"多点数据 {ex.Message}")
                    End Try
                Next

                If remoteStrs.Any Then
                    globals.多点数据 = New List(Of RemoteStrs)
                    globals.多点数据.Add(New RemoteStrs With {.Name = "本机", .SQL = Nothing})
                    globals.多点数据.AddRange(remoteStrs)
                End If
            End If

        Catch ex As Exception
            logger.LogError($"多点数据 {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' 数据 is a zero-based row index; for example, 3 rows with 数据 = 1 select the second row. The
    ''' function returns {Name, connection string} without connecting. It returns Nothing when the
    ''' index is past the end, the row's SQL is empty, the string lacks "Data Source=", or an
    ''' exception occurs. A negative index makes Skip return every row, so the first row is used.
    ''' </summary>
    Public Shared Function Fsql多点数据(数据 As Integer) As List(Of String)
        Dim logger = serviceProvider.GetRequiredService(Of ILogger)()
        Dim globals = serviceProvider.GetRequiredService(Of GlobalValue)
        Dim dbConnector = serviceProvider.GetRequiredService(Of Connector)()
        Try
            Dim list = _state.fsql.Select(Of RemoteStrs).ToList()
            If list.Any Then
                list = list.Skip(数据).Take(1).ToList()
                If list?.Where(Function(a) Not String.IsNullOrEmpty(a.SQL)).ToList?.Count > 0 Then
                    Dim e = list.First()
                    Dim connstr1 = Exp_sql_ConnectionString(e.DDNS, e.SQL, "", My.Settings.RemotePort, True)

                    If Not connstr1.StartsWith("Data Source=") Then Return Nothing
                    Return New List(Of String) From {e.Name, connstr1}
                End If
            End If
        Catch ex As Exception
            logger.LogError($"多点数据 {ex.Message}")
        End Try
        Return Nothing
    End Function

    Public Shared Function 动态字体() As String
        Return If(dpirate = 1, "Microsoft YaHei UI", "Microsoft YaHei UI")
    End Function

    ''' <summary>
    ''' Main does not await this Async Sub. Convert.ToInt32 turns a missing key's Nothing into 0, so
    ''' the first run stores 1 in "pos_count". An online record with a hardware fingerprint and
    ''' local time is then pushed onto the "POS_Online" list. Exceptions are discarded, so an
    ''' unreachable Redis does not interrupt startup.
    ''' </summary>
    Private Shared Async Sub 设备信息()
        Dim globals = serviceProvider.GetRequiredService(Of GlobalValue)
        Try
            Dim posCount As Integer = Convert.ToInt32(Await RedisHelper.GetAsync("pos_count"))
            Await RedisHelper.SetAsync("pos_count", posCount + 1)
            Dim pos_Online = New online_pos With {.Name = My.Settings.CompanyName, .TaxNo = My.Settings.TaxNo, .HDDID = GetHWFingerPrinter(), .OnlineTime = Now.ToString("yyyy-MM-dd HH:mm:ss")}
            Await RedisHelper.LPushAsync("POS_Online", pos_Online)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Callers return before the push completes. The record is added to the head of the
    ''' "POS_Message" list, and any error is discarded.
    ''' </summary>
    Public Shared Async Sub 发送消息(Message As String)
        Try
            Dim pos_msg = New pos_msg With {.Name = My.Settings.CompanyName, .Message = Message, .HDDID = GetHWFingerPrinter(), .Time = Now.ToString("yyyy-MM-dd HH:mm:ss")}
            Await RedisHelper.LPushAsync("POS_Message", pos_msg)
        Catch ex As Exception

        End Try


    End Sub
End Class
End Namespace
