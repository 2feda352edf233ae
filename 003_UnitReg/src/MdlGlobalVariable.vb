''' <summary>
''' Friend, so these globals are visible only inside this assembly.
''' </summary>
Friend Module MdlGlobalVariable

    ' CompanyIDs
    Public g_CurrentCompanyID As String

    ' Force Log Out
    Public g_bForceLogOut As Boolean = False

    ' Crystal Report 
    Public g_CrystalReportPath As String

    ' Process Date & Type Global Variables
    Public g_ProcessType As String
    Public g_dtBizDate As Date
    Public g_MonthClosingDay As Integer
    Public g_MonthEndFlag As Boolean
    ''' <summary>
    ''' Kept in step with the GlobalCalsavo table by UpdateCurrSequence and UpdateCurrEODLock.
    ''' </summary>
    Public g_CurrSequence As Integer
    Public g_EODLock As Boolean
    Public g_dtLstBizDate As Date
    Public g_CurrCloseSequence As Integer
    Public g_CurrCloseDate As Date

    ' General Global Definitions
    Public g_CountryID As String  '' Refers to country ID to determine sales tax

End Module
