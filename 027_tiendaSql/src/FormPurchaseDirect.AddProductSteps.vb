' Adds products from a purchase document to the ProductsLite table through _state.fsql, and writes
' the chosen codes and name back into that document's grid row. The AddProduct_usercode,
' AddProduct_barcode and AddProduct_ProductName values are read and rewritten here, so they must
' be set before any call. 处理重复编号 only renames and fills the row, while 新添商品 and 处理ASM_REF_重复
' insert. Each insert raises real_Recores and Add_Recores and passes the new id to
' ProductOld.ProductUpLog.
Imports System.ComponentModel
Imports DORVOLIO
Imports DORVOLIO.Models
Imports DORVOLIO.Models.Dto
Imports DORVOLIO.Models.Entity
Imports DORVOLIO.vb
Imports tienda_Sql.root
Namespace tienda_Sql
Partial Public Class FormPurchaseDirect
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and the Finally block runs the
            ' base disposal even if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' 处理编号重复
    ''' </summary>
    ''' <param name="单据行"></param>
    ''' <param name="newItem"></param>
    Private Sub 处理重复编号(ByRef 单据行 As DataGridViewCellCollection, ByRef newItem As ProductsLite)
        ' For user code A1 and barcode 690, the name gains " (A1-690 编号重复)" and both codes become
        ' A1-690.
        AddProduct_ProductName = AddProduct_ProductName & " (" & AddProduct_usercode & "-" & AddProduct_barcode & " 编号重复)"
        AddProduct_usercode = AddProduct_usercode & "-" & AddProduct_barcode
        AddProduct_barcode = AddProduct_usercode
        Dim dupli_UserCode = Me._state.fsql.Select(Of ProductsLite)().Where(Function(a) a.UserCode = AddProduct_usercode).First(Function(a) a.UserCode)
        ' If the combined code is also taken, a yyyyMMddHHmmss stamp is added to both codes and to
        ' the name.
        If dupli_UserCode IsNot Nothing Then
            Dim ss = DateAndTime.Now.ToString("yyyyMMddHHmmss")
            AddProduct_usercode = AddProduct_usercode & "-" & ss
            AddProduct_barcode = AddProduct_barcode & "-" & ss
            AddProduct_ProductName &= " " & ss
        End If
        newItem.UserCode = AddProduct_usercode
        newItem.BarCode = AddProduct_barcode
        newItem.ProductName = AddProduct_ProductName

        单据行("BarCode").Value = AddProduct_barcode
        单据行("UserCode").Value = AddProduct_usercode
        单据行("ProductName").Value = AddProduct_ProductName
    End Sub
    Private Sub 处理ASM_REF_重复(ByRef newItem As ProductsLite)
        Try
            ' 如果编号 没有重复
            Dim isExist = _state.fsql.Select(Of ProductsLite)().Where(Function(a) a.BarCode = AddProduct_barcode AndAlso a.UserCode = AddProduct_usercode).Count
            ' If the same barcode and user code pair is already stored, nothing is inserted and
            ' the counters stay unchanged.
            If isExist > 0 Then Exit Sub
            Dim a1 As Long = Me._state.fsql.Insert(Of ProductsLite)().AppendData(newItem).ExecuteIdentity()
            real_Recores += 1
            Add_Recores += 1
            ProductOld.ProductUpLog(CInt(a1), False)
        Catch ex As Exception
            全局调试.Log("添加商品 " & AddProduct_barcode & ex.Message)
            ' Rethrows after logging so the caller still sees the failure.
            Throw
        End Try
    End Sub
    Private Sub 新添商品(ByRef 单据行 As DataGridViewCellCollection, ByRef newItem As ProductsLite)
        ' 当前条码
        newItem.UserCode = AddProduct_usercode
        newItem.BarCode = AddProduct_barcode
        newItem.ProductName = AddProduct_ProductName
        单据行("BarCode").Value = AddProduct_barcode
        单据行("UserCode").Value = AddProduct_usercode
        单据行("ProductName").Value = AddProduct_ProductName
        ' 商品资料库 添加
        Dim sqlite_newID = Me._state.fsql.Insert(Of ProductsLite)().AppendData(newItem).ExecuteIdentity()
        real_Recores += 1
        Add_Recores += 1
        ' ExecuteIdentity returns the new row id as a Long, and CInt narrows it for the upload
        ' log.
        ProductOld.ProductUpLog(CInt(sqlite_newID), False)
    End Sub

End Class
End Namespace
