Option Strict On
Option Explicit On

Imports System

Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Cus01OrderIdUnique() As Boolean
            Get
                Return CType(Me("Cus01OrderIdUnique"),Boolean)
            End Get
            Set
                Me("Cus01OrderIdUnique") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("29.7")>  _
        Public Property BarcodePagHeight() As Decimal
            Get
                Return CType(Me("BarcodePagHeight"),Decimal)
            End Get
            Set
                Me("BarcodePagHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("21")>  _
        Public Property BarcodePagWidth() As Decimal
            Get
                Return CType(Me("BarcodePagWidth"),Decimal)
            End Get
            Set
                Me("BarcodePagWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TickADEnable() As Boolean
            Get
                Return CType(Me("TickADEnable"),Boolean)
            End Get
            Set
                Me("TickADEnable") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TaxNo2() As String
            Get
                Return CType(Me("TaxNo2"),String)
            End Get
            Set
                Me("TaxNo2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderDetailsAllFun() As Boolean
            Get
                Return CType(Me("OrderDetailsAllFun"),Boolean)
            End Get
            Set
                Me("OrderDetailsAllFun") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(vbCrLf & "          NO HACEMOS DEVOLUCION EN EFECTIVO!" & vbCrLf & "          PERIODO DE CAMBIA EN 15 DIAS!SALVO TARA." & vbCrLf & "          MUCHAS GRACIAS POR SU VISITA" & vbCrLf & "        ")>  _
        Public Property foot_txt() As String
            Get
                Return CType(Me("foot_txt"),String)
            End Get
            Set
                Me("foot_txt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(vbCrLf & "          NO HACEMOS DEVOLUCION EN EFECTIVO!" & vbCrLf & "          PERIODO DE CAMBIA EN 15 DIAS!SALVO TARA." & vbCrLf & "          MUCHAS GRACIAS POR SU VISITA" & vbCrLf & "        ")>  _
        Public Property foot_txt_Vale() As String
            Get
                Return CType(Me("foot_txt_Vale"),String)
            End Get
            Set
                Me("foot_txt_Vale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property ExpPDFSingleTask() As Boolean
            Get
                Return CType(Me("ExpPDFSingleTask"),Boolean)
            End Get
            Set
                Me("ExpPDFSingleTask") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StockListFillBySuppliers() As Boolean
            Get
                Return CType(Me("StockListFillBySuppliers"),Boolean)
            End Get
            Set
                Me("StockListFillBySuppliers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ex105() As Boolean
            Get
                Return CType(Me("ex105"),Boolean)
            End Get
            Set
                Me("ex105") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ivareport_idremark() As Boolean
            Get
                Return CType(Me("ivareport_idremark"),Boolean)
            End Get
            Set
                Me("ivareport_idremark") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property prnServerNo() As String
            Get
                Return CType(Me("prnServerNo"),String)
            End Get
            Set
                Me("prnServerNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaleReturns() As Boolean
            Get
                Return CType(Me("SaleReturns"),Boolean)
            End Get
            Set
                Me("SaleReturns") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderOrderByLast2UserCodes() As Boolean
            Get
                Return CType(Me("OrderOrderByLast2UserCodes"),Boolean)
            End Get
            Set
                Me("OrderOrderByLast2UserCodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OrderOrderByLastUserCodes() As Boolean
            Get
                Return CType(Me("OrderOrderByLastUserCodes"),Boolean)
            End Get
            Set
                Me("OrderOrderByLastUserCodes") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property bakupServerDDNS() As Boolean
            Get
                Return CType(Me("bakupServerDDNS"),Boolean)
            End Get
            Set
                Me("bakupServerDDNS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SyncForceFileInfo() As Boolean
            Get
                Return CType(Me("SyncForceFileInfo"),Boolean)
            End Get
            Set
                Me("SyncForceFileInfo") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\Data\jalvitia.mdf;Integrated Security=True;User Instance=True;Context Connection=False")>  _
        Public ReadOnly Property jalvitiaConnectionString() As String
            Get
                Return CType(Me("jalvitiaConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Data\barcode.mdb")>  _
        Public ReadOnly Property barcodeConnectionString() As String
            Get
                Return CType(Me("barcodeConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\Data\Ropa.mdf;Integrated Security=True;User Instance=True")>  _
        Public ReadOnly Property RopaConnectionString() As String
            Get
                Return CType(Me("RopaConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\Data\remote.mdf;Integrated Security=True;User Instance=True")>  _
        Public ReadOnly Property remoteConnectionString() As String
            Get
                Return CType(Me("remoteConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=|DataDirectory|\JALVITIA.sdf;Max Database Size=2047")>  _
        Public ReadOnly Property ClientJALVITIAConnectionString() As String
            Get
                Return CType(Me("ClientJALVITIAConnectionString"),String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property prnTicketHeadNvLogo() As Boolean
            Get
                Return CType(Me("prnTicketHeadNvLogo"),Boolean)
            End Get
            Set
                Me("prnTicketHeadNvLogo") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.My.MySettings
            Get
                Return Global.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
