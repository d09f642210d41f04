Namespace tienda_Sql
''' <summary>
''' The sale log's entries that belong to no order (POSLogService.sale takes one of these as the order):
''' 调试检查, the checks of an outside connection (FormRalletro's sends), logged as order 0 like the
''' program's other system lines.
''' </summary>
Public Enum SaleFunctionType
    调试检查 = 0
End Enum
End Namespace
