Namespace tienda_Sql
Module Module1
    ''' <summary>
    ''' Station codes are single bits, and the combined codes are sums of distinct bits. For
    ''' example, JOURNAL_RECEIPT is 1 + 2 = 3 and RECEIPT_SLIP is 2 + 4 = 6.
    ''' </summary>
    Public Const PTR_S_JOURNAL As Short = 1
    Public Const PTR_S_RECEIPT As Short = 2
    Public Const PTR_S_SLIP As Short = 4
    Public Const PTR_S_JOURNAL_RECEIPT As Short = (PTR_S_JOURNAL + PTR_S_RECEIPT)
    Public Const PTR_S_JOURNAL_SLIP As Short = (PTR_S_JOURNAL + PTR_S_SLIP)
    Public Const PTR_S_RECEIPT_SLIP As Short = (PTR_S_RECEIPT + PTR_S_SLIP)
    ' For backwards compatibility
    Public Const PTR_TWO_RECEIPT_JOURNAL As Short = PTR_S_JOURNAL_RECEIPT
    ''' <summary>
    ''' These aliases, with the one above, hold the same values 3, 5 and 6 as the combined station
    ''' codes, so old and new names compare equal.
    ''' </summary>
    Public Const PTR_TWO_SLIP_JOURNAL As Short = PTR_S_JOURNAL_SLIP
    Public Const PTR_TWO_SLIP_RECEIPT As Short = PTR_S_RECEIPT_SLIP

    ' Character Coding Scheme Properties
    Public Const PTR_CCS_ALPHA As Short = 1			' Default
    ''' <summary>
    ''' With ALPHA above, the coding scheme values are neither bits nor contiguous: 1, 10, 11, 997,
    ''' 998.
    ''' </summary>
    Public Const PTR_CCS_ASCII As Short = 998	' CharacterSet
    Public Const PTR_CCS_KANA As Short = 10
    Public Const PTR_CCS_KANJI As Short = 11
    Public Const PTR_CCS_UNICODE As Short = 997

    ' Deprecated CCS Properties 
    Public Const PTR_CS_UNICODE As Short = 997		
    ''' <summary>
    ''' These deprecated names, with UNICODE above, reuse 997 and 998 from the scheme constants. 999
    ''' has no scheme counterpart.
    ''' </summary>
    Public Const PTR_CS_ASCII As Short =998
    Public Const PTR_CS_WINDOWS As Short =999

    ''' <summary>
    ''' Error levels and map modes are single choices numbered from 1, not flags. No zero value
    ''' exists, so 0 matches none of them.
    ''' </summary>
    Public Const PTR_EL_NONE As Short = 1			' ErrorLevel
    Public Const PTR_EL_RECOVERABLE As Short = 2
    Public Const PTR_EL_FATAL As Short = 3

    Public Const PTR_MM_DOTS As Short = 1			' MapMode
    Public Const PTR_MM_TWIPS As Short = 2
    Public Const PTR_MM_ENGLISH As Short = 3
    Public Const PTR_MM_METRIC As Short = 4

    ''' <summary>
    ''' Color values are distinct bits, 1 to 64 and 256 to 1024, with 128 unused. They can be tested
    ''' with And.
    ''' </summary>
    Public Const PTR_COLOR_PRIMARY As Short = 1		' PrintColor
    Public Const PTR_COLOR_CUSTOM1 As Short = 2
    Public Const PTR_COLOR_CUSTOM2 As Short = 4
    Public Const PTR_COLOR_CUSTOM3 As Short = 8
    Public Const PTR_COLOR_CUSTOM4 As Short = 16
    Public Const PTR_COLOR_CUSTOM5 As Short = 32
    Public Const PTR_COLOR_CUSTOM6 As Short = 64
    Public Const PTR_COLOR_CYAN As Short = 256			' Color cyan
    Public Const PTR_COLOR_MAGENTA As Short = 512		' Color magenta
    Public Const PTR_COLOR_YELLOW As Short = 1024		' Color yellow
    ''' <summary>
    ''' This is a Double, not a Short or Integer, because 2 * 1024^3 = 2147483648, one more than
    ''' Integer's maximum of 2147483647.
    ''' </summary>
    Public Const PTR_COLOR_FULL As Double = (2.0 * 1024 * 1024 * 1024)	' Full color mode (one pass only)

    ''' <summary>
    ''' This is an Integer because the value exceeds Short's 32767. The states below are bits, but
    ''' OK is 0, so test OK by equality: And with 0 always yields 0.
    ''' </summary>
    Public Const PTR_CART_UNKNOWN As Integer = 268435456	' Cartridge state is unknown
    Public Const PTR_CART_OK As Short = 0   		 	' Working properly 
    Public Const PTR_CART_REMOVED As Short = 1   	' Currently being changed
    Public Const PTR_CART_EMPTY As Short = 2
    Public Const PTR_CART_NEAREND As Short = 4      	' In warning state (low only)
    Public Const PTR_CART_CLEANING As Short = 8

    Public Const PTR_CN_DISABLED As Short = 0
    Public Const PTR_CN_ENABLED As Short = 1

    Public Const PTR_CP_FULLCUT As Short = 100

    ' PrintBarcode Alignment Parameter
    Public Const PTR_BC_LEFT As Short = -1
    ''' <summary>
    ''' With LEFT above, alignment keywords are -1 to -3. The PTR_BM_ alignment constants reuse the
    ''' same numbers, so a value alone does not tell barcode alignment from bitmap alignment.
    ''' </summary>
    Public Const PTR_BC_CENTER As Short = -2
    Public Const PTR_BC_RIGHT As Short = -3

    ' PrintBarcode Text Position Parameter
    Public Const PTR_BC_TEXT_NONE As Short = -11
    ''' <summary>
    ''' With NONE above, text positions are -11 to -13. PTR_BM_ASIS also equals -11.
    ''' </summary>
    Public Const PTR_BC_TEXT_ABOVE As Short = -12
    Public Const PTR_BC_TEXT_BELOW As Short = -13

    ' Symbologies available for PrintBarcode (one-dimensional types)
    Public Const PTR_BCS_UPCA As Short = 101			' Digits   
    ''' <summary>
    ''' With UPCA above, one-dimensional symbologies run 101 to 122, two-dimensional ones start at
    ''' 201, and OTHER is 501.
    ''' </summary>
    Public Const PTR_BCS_UPCE As Short = 102			' Digits   
    ''' <summary>
    ''' JAN8 and EAN8 share 103, and JAN13 and EAN13 share 104. A Select Case that lists both names
    ''' in separate cases only ever reaches the first.
    ''' </summary>
    Public Const PTR_BCS_JAN8 As Short = 103			' = EAN 8                
    Public Const PTR_BCS_EAN8 As Short = 103			' Digits   
    Public Const PTR_BCS_JAN13 As Short = 104		' EAN 13               
    Public Const PTR_BCS_EAN13 As Short = 104		' Digits   
    Public Const PTR_BCS_TF As Short = 105			' (Discrete 2 of 5)  
    Public Const PTR_BCS_ITF As Short = 106			' (Interleaved 2 of 5) 
    Public Const PTR_BCS_Codabar As Short = 107		' Digits, -, $, :, /, ., + 	
    Public Const PTR_BCS_Code39 As Short = 108		' Alpha, Digits, Space, -, ., $, /, +, %
    Public Const PTR_BCS_Code93 As Short = 109		' Full ASCII
    Public Const PTR_BCS_Code128 As Short = 110		' Full ASCII
    Public Const PTR_BCS_UPCA_S As Short = 111		' UPC-A with supplemental barcode
    Public Const PTR_BCS_UPCE_S As Short = 112		' UPC-E with supplemental barcode
    Public Const PTR_BCS_UPCD1 As Short = 113		' UPC-Picture with D1
    Public Const PTR_BCS_UPCD2 As Short = 114		' UPC-Picture with D2
    Public Const PTR_BCS_UPCD3 As Short = 115		' UPC-Picture with D3.
    Public Const PTR_BCS_UPCD4 As Short = 116		' UPC-Picture with D4.
    Public Const PTR_BCS_UPCD5 As Short = 117		' UPC-Picture with D5.
    Public Const PTR_BCS_EAN8_S As Short = 118		' EAN 8 with supplemental barcode
    Public Const PTR_BCS_EAN13_S As Short = 119		' EAN 13 with supplemental barcode
    Public Const PTR_BCS_EAN128 As Short = 120		' EAN 128  
    Public Const PTR_BCS_OCRA As Short = 121
    Public Const PTR_BCS_OCRB As Short = 122

    Public Const PTR_BCS_PDF417 As Short = 201		' Two-dimensional types
    Public Const PTR_BCS_MAXICODE As Short = 202		' Full ASCII		

    Public Const PTR_BCS_OTHER As Short = 501

    Public Const PTR_BM_ASIS As Short = -11			' Print the characters as they 
    '* are in the image (no scaling, 
    '* no rotation)
    Public Const PTR_BM_LEFT As Short = -1
    Public Const PTR_BM_CENTER As Short = -2
    Public Const PTR_BM_RIGHT As Short = -3
    ' Alignment Parameter
    ' Up to device implementation 

    ' RotatePrint Printing Orientation
    Public Const PTR_RP_NORMAL As Short = 1
    ''' <summary>
    ''' Orientations skip 2 to 4: normal is 1 above, and the rotations are 5, 6 and 7.
    ''' </summary>
    Public Const PTR_RP_RIGHT90 As Short = 5
    Public Const PTR_RP_LEFT90 As Short = 6
    Public Const PTR_RP_ROTATE180 As Short = 7

    ' SetLogo location
    Public Const PTR_L_TOP As Short = 1
    Public Const PTR_L_BOTTOM As Short = 2

    ' Transaction print mode parameter
    Public Const PTR_TP_TRANSACTION As Short = 11
    Public Const PTR_TP_NORMAL As Short = 12

    ' MarkFeed Constants 
    ' ----------------------
    ' Used with MarkFeed function.
    Public Const PTR_MF_TO_TAKEUP As Short = 1
    Public Const PTR_MF_TO_CUTTER As Short = 2
    Public Const PTR_MF_TO_CURRENT_TOF As Short = 4
    Public Const PTR_MF_TO_NEXT_TOF As Short = 8

    ' Print side constants
    Public Const PTR_PS_UNKNOWN As Short = 0
    Public Const PTR_PS_SIDE1 As Short = 1
    Public Const PTR_PS_SIDE2 As Short = 2
    Public Const PTR_PS_OPPOSITE As Short = 3

    ' Upper level Status Update codes
    Public Const PTR_SUE_COVER_OPEN As Short = 11
    ''' <summary>
    ''' With COVER_OPEN above, status codes group by tens: 1x cover, 2x paper, 4x and 5x cartridge.
    ''' Paper codes come in threes per station: journal 21-23, receipt 24-26, slip 27-29.
    ''' </summary>
    Public Const PTR_SUE_COVER_OK As Short = 12
    Public Const PTR_SUE_JRN_EMPTY As Short = 21
    Public Const PTR_SUE_JRN_NEAREMPTY As Short = 22
    Public Const PTR_SUE_JRN_PAPEROK As Short = 23
    Public Const PTR_SUE_REC_EMPTY As Short = 24
    Public Const PTR_SUE_REC_NEAREMPTY As Short = 25
    Public Const PTR_SUE_REC_PAPEROK As Short = 26
    Public Const PTR_SUE_SLP_EMPTY As Short = 27
    Public Const PTR_SUE_SLP_NEAREMPTY As Short = 28
    Public Const PTR_SUE_SLP_PAPEROK As Short = 29

    ''' <summary>
    ''' Cartridge status codes come in fours per station: journal 41-44, receipt 45-48, slip 49-52.
    ''' </summary>
    Public Const PTR_SUE_JRN_CARTRIDGE_EMPTY As Short = 41
    Public Const PTR_SUE_JRN_CARTRIDGE_NEAREMPTY As Short = 42
    Public Const PTR_SUE_JRN_HEAD_CLEANING As Short = 43
    Public Const PTR_SUE_JRN_CARTRIDGE_OK As Short = 44
    Public Const PTR_SUE_REC_CARTRIDGE_EMPTY As Short = 45
    Public Const PTR_SUE_REC_CARTRIDGE_NEAREMPTY As Short = 46
    Public Const PTR_SUE_REC_HEAD_CLEANING As Short = 47
    Public Const PTR_SUE_REC_CARTRIDGE_OK As Short = 48
    Public Const PTR_SUE_SLP_CARTRIDGE_EMPTY As Short = 49
    Public Const PTR_SUE_SLP_CARTRIDGE_NEAREMPTY As Short = 50
    Public Const PTR_SUE_SLP_HEAD_CLEANING As Short = 51
    Public Const PTR_SUE_SLP_CARTRIDGE_OK As Short = 52

    Public Const PTR_SUE_IDLE As Short = 1001

    ' Extended error codes
    Public Const OPOS_EPTR_COVER_OPEN As Short = 201	' Cover open 
    ''' <summary>
    ''' With COVER_OPEN above, extended printer errors run 201 to 216. The values 201 and 202 also
    ''' equal PTR_BCS_PDF417 and PTR_BCS_MAXICODE, so match a value only against its own group.
    ''' </summary>
    Public Const OPOS_EPTR_JRN_EMPTY As Short = 202		' Journal out of paper
    Public Const OPOS_EPTR_REC_EMPTY As Short = 203		' Receipt out of paper
    Public Const OPOS_EPTR_SLP_EMPTY As Short = 204		' Slip out of paper
    Public Const OPOS_EPTR_SLP_FORM As Short = 205		' Form not in correct position
    Public Const OPOS_EPTR_TOOBIG As Short = 206		' Form goes beyond print window
    Public Const OPOS_EPTR_BADFORMAT As Short = 207		' Form format is incorrect
    ''' <summary>
    ''' Cartridge errors come in threes per station: journal 208-210, receipt 211-213, slip 214-216.
    ''' </summary>
    Public Const OPOS_EPTR_JRN_CARTRIDGE_REMOVED As Short = 208
    Public Const OPOS_EPTR_JRN_CARTRIDGE_EMPTY As Short = 209
    Public Const OPOS_EPTR_JRN_HEAD_CLEANING As Short = 210
    Public Const OPOS_EPTR_REC_CARTRIDGE_REMOVED As Short = 211
    Public Const OPOS_EPTR_REC_CARTRIDGE_EMPTY As Short = 212
    Public Const OPOS_EPTR_REC_HEAD_CLEANING As Short = 213
    Public Const OPOS_EPTR_SLP_CARTRIDGE_REMOVED As Short = 214
    Public Const OPOS_EPTR_SLP_CARTRIDGE_EMPTY As Short = 215
    Public Const OPOS_EPTR_SLP_HEAD_CLEANING As Short = 216
	' DirectIO output data constants
	Public Const PTR_DI_OUTPUT As Integer = 0
	''' <summary>
	''' PRN_DI_PRINT_FLASH_BITMAP and PRN_DI_INTERNATIONAL_CHAR in Module3 hold the same values 0
	''' and 1, but as Short.
	''' </summary>
	Public Const PTR_DI_INTERNATIONALCHAR As Integer = 1

End Module
End Namespace
