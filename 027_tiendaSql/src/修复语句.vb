Namespace DORVOLIO.vb.Report
''' <summary>
''' Statements that repair stored data (the customer list's 批量设置 menu runs them).
''' </summary>
Public NotInheritable Class 修复语句
    ''' <summary>
    ''' Takes tabs and line breaks out of the names of products, customers and suppliers and trims
    ''' the spaces around them, so that a name typed or pasted with them is found and printed whole.
    ''' </summary>
    Public Const 修复商品客户供应商名称异常字符 As String =
        "UPDATE Products SET ProductName = LTRIM(RTRIM(REPLACE(REPLACE(REPLACE(ProductName, CHAR(9), ' '), CHAR(13), ''), CHAR(10), ''))) WHERE ProductName IS NOT NULL;" &
        "UPDATE Customers SET CompanyName = LTRIM(RTRIM(REPLACE(REPLACE(REPLACE(CompanyName, CHAR(9), ' '), CHAR(13), ''), CHAR(10), ''))) WHERE CompanyName IS NOT NULL;" &
        "UPDATE Suppliers SET CompanyName = LTRIM(RTRIM(REPLACE(REPLACE(REPLACE(CompanyName, CHAR(9), ' '), CHAR(13), ''), CHAR(10), ''))) WHERE CompanyName IS NOT NULL"
End Class
End Namespace
