' Holds shared OPOS constants as Short values: device states, result codes, open and registry
' error codes, binary conversion modes, health-check levels, power reporting and power state
' values, error locus and response values, and power status update codes. Callers compare device
' results and properties against these numbers. The printer extended codes 201 to 216 in Module1
' belong to the same ErrorCodeExtended space as the open and registry codes here.
Namespace tienda_Sql
Module Module2
    '------------------------------------------------------------------------
    ' Common OPOS constants
    '------------------------------------------------------------------------

    '----------------------------------------------------------------------
    ' Constants for State
    '----------------------------------------------------------------------
    Public Const OPOS_S_CLOSED As Short = 1
    ''' <summary>
    ''' The state values run consecutively from 1 (closed) to 4 (error), so a device that has been
    ''' opened reports 2, 3 or 4.
    ''' </summary>
    Public Const OPOS_S_IDLE As Short = 2
    Public Const OPOS_S_BUSY As Short = 3
    Public Const OPOS_S_ERROR As Short = 4

    ' Return values for Open, Claim, and the Data Event.
    Public Const OPOS_SUCCESS As Short = 0

    ' These values are returned by members when an error occurs. In 
    ' addition, they can be returned by the Open, Claim, or Release method.
    Public Const OPOS_E_CLOSED As Short = 101
    ''' <summary>
    ''' Error results run consecutively from 101 to 114, apart from OPOS_SUCCESS (0), so any nonzero
    ''' result from Open, Claim or Release should fall in this block.
    ''' </summary>
    Public Const OPOS_E_CLAIMED As Short = 102
    Public Const OPOS_E_NOTCLAIMED As Short = 103
    Public Const OPOS_E_NOSERVICE As Short = 104
    Public Const OPOS_E_DISABLED As Short = 105
    Public Const OPOS_E_ILLEGAL As Short = 106
    Public Const OPOS_E_NOHARDWARE As Short = 107
    Public Const OPOS_E_OFFLINE As Short = 108
    Public Const OPOS_E_NOEXIST As Short = 109
    Public Const OPOS_E_EXISTS As Short = 110
    Public Const OPOS_E_FAILURE As Short = 111
    Public Const OPOS_E_TIMEOUT As Short = 112
    Public Const OPOS_E_BUSY As Short = 113
    ''' <summary>
    ''' A result of 114 means the detail is in ErrorCodeExtended, where values such as the printer
    ''' codes 201 to 216 or the 300 and 400 ranges below apply.
    ''' </summary>
    Public Const OPOS_E_EXTENDED As Short = 114

    '----------------------------------------------------------------------
    ' Constants for ErrorCodeExtended
    '----------------------------------------------------------------------	  
    ' Open specific error codes.
    Public Const OPOS_OR_ALREADYOPEN As Short = 301
    ''' <summary>
    ''' Open failure codes occupy 301 to 307, which keeps them apart from the 101-series result
    ''' codes.
    ''' </summary>
    Public Const OPOS_OR_REGBADNAME As Short = 302
    Public Const OPOS_OR_REGPROGID As Short = 303
    Public Const OPOS_OR_CREATE As Short = 304
    Public Const OPOS_OR_BADIF As Short = 305
    Public Const OPOS_OR_FAILEDOPEN As Short = 306
    Public Const OPOS_OR_BADVERSION As Short = 307

    ' Registry specific error codes
    Public Const OPOS_ORS_NOPORT As Short = 401
    ''' <summary>
    ''' Registry codes start at 401, but OPOS_ORS_SPECIFIC jumps to 450, which leaves 404 to 449
    ''' unassigned in this module.
    ''' </summary>
    Public Const OPOS_ORS_NOTSUPPORTED As Short = 402
    Public Const OPOS_ORS_CONFIG As Short = 403
    Public Const OPOS_ORS_SPECIFIC As Short = 450

    '---------------------------------------------------------------------
    ' Constants for BinaryConversion
    '---------------------------------------------------------------------
    Public Const OPOS_BC_NONE As Short = 0
    ''' <summary>
    ''' With 0, binary data is passed unchanged; 1 and 2 select nibble and decimal packing of each
    ''' byte.
    ''' </summary>
    Public Const OPOS_BC_NIBBLE As Short = 1
    Public Const OPOS_BC_DECIMAL As Short = 2

    '----------------------------------------------------------------------
    ' Constants for CheckHealth level
    '----------------------------------------------------------------------
    Public Const OPOS_CH_INTERNAL As Short = 1
    ''' <summary>
    ''' These values are passed to CheckHealth and rise from 1 (internal) to 3 (interactive) as the
    ''' test reaches further beyond the service itself.
    ''' </summary>
    Public Const OPOS_CH_EXTERNAL As Short = 2
    Public Const OPOS_CH_INTERACTIVE As Short = 3

    '----------------------------------------------------------------------
    ' Constants for CapPowerReporting and PowerNotify property
    '----------------------------------------------------------------------
    Public Const OPOS_PR_NONE As Short = 0
    ''' <summary>
    ''' 0 means the device cannot report power at all. PowerNotify is only meaningful when this
    ''' value is 1 or 2.
    ''' </summary>
    Public Const OPOS_PR_STANDARD As Short = 1
    Public Const OPOS_PR_ADVANCED As Short = 2

    ''' <summary>
    ''' PowerNotify reuses 0 and 1, but it is an on/off switch and not a reporting level, so these
    ''' values must not be mixed with the three above.
    ''' </summary>
    Public Const OPOS_PN_DISABLED As Short = 0
    Public Const OPOS_PN_ENABLED As Short = 1

    '----------------------------------------------------------------------
    ' Constants for PowerState
    '----------------------------------------------------------------------
    Public Const OPOS_PS_UNKNOWN As Short = 2000
    ''' <summary>
    ''' Power states 2001 to 2004 equal the power status update codes one for one, so an update
    ''' value can be compared with PowerState directly. Only UNKNOWN (2000) has no matching update
    ''' code.
    ''' </summary>
    Public Const OPOS_PS_ONLINE As Short = 2001
    Public Const OPOS_PS_OFF As Short = 2002
    Public Const OPOS_PS_OFFLINE As Short = 2003
    Public Const OPOS_PS_OFF_OFFLINE As Short = 2004

    '----------------------------------------------------------------------
    ' Constants for ErrorLocus
    '----------------------------------------------------------------------
    Public Const OPOS_EL_OUTPUT As Short = 1
    ''' <summary>
    ''' The locus says whether an error event came from output, from input, or from input while data
    ''' was still buffered.
    ''' </summary>
    Public Const OPOS_EL_INPUT As Short = 2
    Public Const OPOS_EL_INPUT_DATA As Short = 3

    '----------------------------------------------------------------------
    ' Constants for ErrorResponse
    '----------------------------------------------------------------------
    Public Const OPOS_ER_RETRY As Short = 11
    ''' <summary>
    ''' These responses, 11 to 13, are set on an error event to retry, clear, or keep reading input.
    ''' The last one applies to buffered input-data errors.
    ''' </summary>
    Public Const OPOS_ER_CLEAR As Short = 12
    Public Const OPOS_ER_CONTINUEINPUT As Short = 13

    '----------------------------------------------------------------------
    ' Constants for power status update codes
    '----------------------------------------------------------------------
    Public Const OPOS_SUE_POWER_ONLINE As Short = 2001
    ''' <summary>
    ''' These share their numbers with the PowerState constants: for example, a status update of
    ''' 2003 equals OPOS_PS_OFFLINE.
    ''' </summary>
    Public Const OPOS_SUE_POWER_OFF As Short = 2002
    Public Const OPOS_SUE_POWER_OFFLINE As Short = 2003
    Public Const OPOS_SUE_POWER_OFF_OFFLINE As Short = 2004

	' Constant for property TimeoutForever
	Public Const OPOS_FOREVER As Short = -1
End Module
End Namespace
