Imports DORVOLIO.Models
Imports DORVOLIO.Models.Entity
Imports Microsoft.Extensions.DependencyInjection

Namespace tienda_Sql
''' <summary>
''' The log of one purchase document (FormAdvReport's 进货单号): 007's purchase log
''' Form进货Log (table Sys_log_All_B), with lOID listing the lines of that document.
''' </summary>
Public Class FormSysLogAll_B_OID
    Inherits Global.DORVOLIO.Winforms.Form进货Log

    Public Sub New()
        MyBase.New(App.serviceProvider.GetRequiredService(Of SessionState)())
    End Sub

    Public Sub lOID(oid As Integer)
        SetTitle("Log " & oid)
        OnRefresh = Function() State.fsql.Select(Of Sys_log_All_B)().Where(Function(a) a.OrderID = oid).OrderBy(Function(a) a.ID).ToList()
        RefreshData()
    End Sub
End Class
End Namespace
