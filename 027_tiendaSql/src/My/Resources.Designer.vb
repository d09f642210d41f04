Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    'The program's images (blank placeholders: the art is not in the repository).
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("tienda_Sql.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property A330647() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("A330647", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_add_small() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_add_small", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_Close() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_Close", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_config() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_config", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_CSSHand_Sm_N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_CSSHand_Sm_N", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_CSSPrint_Sm_N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_CSSPrint_Sm_N", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_Delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_Delete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_earth() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_earth", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_ed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_ed", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_edit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_edit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_Edit_Lg_N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_Edit_Lg_N", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_exit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_exit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_flag_chinese() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_flag_chinese", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_flag_spanish() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_flag_spanish", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_Lock2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_Lock2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_preferences() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_preferences", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_print() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_print", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_printer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_printer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_save", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_search", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_search3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_search3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_search4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_search4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_switchOff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_switchOff", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_tblexport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_tblexport", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_tblimport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_tblimport", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_tblops() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_tblops", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_usradd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_usradd", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_usrdrop() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_usrdrop", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_usredit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_usredit", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property action_usrlist() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("action_usrlist", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property app_Login_Manager() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("app_Login_Manager", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property b_search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_search", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property b_tblimport() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("b_tblimport", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property client_901() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("client_901", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property closeX_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("closeX_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property config() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("config", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property delivery() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("delivery", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property email_90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("email_90", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property folder_remote_backup_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("folder_remote_backup_green", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property Internet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Internet", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property list() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("list", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property Main_bg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Main_bg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property main_report() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("main_report", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property main_sale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("main_sale", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property NavigatorMoveFirstItem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NavigatorMoveFirstItem", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property NavigatorMoveLastItem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NavigatorMoveLastItem", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property NavigatorMoveNextItem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NavigatorMoveNextItem", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property NavigatorMovePreviousItem() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NavigatorMovePreviousItem", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property NetNoOk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NetNoOk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property NetOk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NetOk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property PuchaseDirect() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PuchaseDirect", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property qr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("qr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property quick_restart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("quick_restart", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property RennonoLOGO2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RennonoLOGO2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property ReoGrid() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ReoGrid", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property report() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property shopping_basket_red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("shopping_basket_red", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property stock_to_top() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stock_to_top", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property sync() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sync", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property T_Delete_Lg_N() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T_Delete_Lg_N", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property teamviewerqs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("teamviewerqs", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        ''' <summary>Looks up a localized resource of type System.Drawing.Bitmap.</summary>
        Friend ReadOnly Property vip1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vip1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
