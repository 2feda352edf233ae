Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Practices.EnterpriseLibrary
Imports Microsoft.Practices.EnterpriseLibrary.Common
Imports CalteNia
''' <summary>
''' Keeps two fields of the company's GlobalCalsavo rows in step with globals: each sub loads the
''' rows for g_CurrentCompanyID, writes one value into every row, copies it to the matching global
''' and passes the table back to the service. g_CurrentCompanyID must be set before either sub is
''' called.
''' </summary>
Public Module ModGlobal

    'Update CurrSequence of global_calsavo Table
    Public Sub UpdateCurrSequence(ByVal v_iCurrSeq As Integer)
        Dim dtb_globalsdf As RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable = URServices.UtilitiesService.GetGlobalCalsavo(g_CurrentCompanyID)

        ' Every returned row gets the same value; if the table is empty no row changes, yet the
        ' global below is still set.
        For Each dr_gCalsavo As RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoRow In dtb_globalsdf
            dr_gCalsavo.CurrSequence = v_iCurrSeq
        Next

        ' update global var
        g_CurrSequence = v_iCurrSeq

        URServices.UtilitiesService.UpdateGlobalCalsavo(dtb_globalsdf)
    End Sub


    'Update EODLock of global_calsavo Table
    Public Sub UpdateCurrEODLock(ByVal v_bEODLock As Boolean)
        Dim dtb_globalsdf As New RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoDataTable
        dtb_globalsdf = URServices.UtilitiesService.GetGlobalCalsavo(g_CurrentCompanyID)

        For Each dr_gCalsavo As RS_UtilitiesService.dsCommonCalsavo.GlobalCalsavoRow In dtb_globalsdf
            dr_gCalsavo.EODLock = v_bEODLock
        Next

        ' update global var
        g_EODLock = v_bEODLock

        URServices.UtilitiesService.UpdateGlobalCalsavo(dtb_globalsdf)
    End Sub

End Module
