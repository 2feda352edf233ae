''' <summary>
''' Defaults shared by the program: how date settings are written as text and in which culture
''' they are read back. The format has no culture-dependent separator, so text written with Format
''' under any current culture reads back with ParseExact.
''' </summary>
Public Module MdlGlobal

    Public g_DefaultDateFormatString As String = "yyyy-MM-dd"
    Public g_DefaultLocalization As String = "en-GB"

End Module
