Namespace tienda_Sql
''' <summary>
''' This module declares PTR_TWO_RECEIPT_JOURNAL again, with the same value 3 as Module1.
''' Unqualified uses that see both modules are ambiguous, so qualify the name with its module.
''' </summary>
Module Module3
    '------------------------------------------------------------------------
    ' Passbook Printer/Deposit Slip Scanner UPOS Constants
    '------------------------------------------------------------------------

	Public Const PTR_TWO_RECEIPT_JOURNAL As Short = 3

	' DirectIO Commands for Retail Posprinter and Deposit Slip Scanner
	Public Const PRN_DI_PRINT_FLASH_BITMAP As Short = 0	' PrintFlashBitmap command
	Public Const PRN_DI_INTERNATIONAL_CHAR As Short = 1	' Set International char command
	
	'International characters codes, as enumerated in PRN_DI_INTERNATIONAL_CHAR
	Public Const PRN_DI_CHAR_USA As Short = 1
	''' <summary>
	''' With USA above, country codes run 1 to 10. Denmark has two separate codes, 5 and 10.
	''' </summary>
	Public Const PRN_DI_CHAR_FRANCE As Short = 2
	Public Const PRN_DI_CHAR_GERMANY As Short = 3
	Public Const PRN_DI_CHAR_UK As Short = 4
	Public Const PRN_DI_CHAR_DENMARK1 As Short = 5
	Public Const PRN_DI_CHAR_SWEDEN As Short = 6
	Public Const PRN_DI_CHAR_ITALY As Short = 7
	Public Const PRN_DI_CHAR_SPAIN1 As Short = 8
	Public Const PRN_DI_CHAR_NORWAY As Short = 9
	Public Const PRN_DI_CHAR_DENMARK2 As Short = 10

End Module
End Namespace
