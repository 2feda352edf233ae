' Lets a user view and edit two holiday descriptions for one date: a common holiday keyed by
' country and date, and a public holiday keyed by country, state and date. The caller must set
' CountryID, State and TargetDate before the form loads, because both Load and Save query with
' them. Load copies any existing descriptions into the two text boxes. Save re-reads both records
' and adds, updates or deletes each one to match its box.
Imports CalteNia

Public Class FormCALSAVOHoliday
    Private DTCH As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAACommonHolidayCalsavoDataTable
    Private DTH As CalteNia.RS_UtilitiesService.dsCommonCalsavo.aaAAAHolidayCalsavoDataTable
    Public ComHolDescription As String
    Public PubHolDescription As String
    Public TargetDate As Date
    Public State As String
    Public CountryID As String

    ''' <summary>
    ''' Each holiday follows the same rule: an existing record with a blank box is deleted, one with
    ''' different text is updated, and a missing record is added only if the box has text.
    ''' </summary>
    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnSave.Click

        ' Re-fetched here rather than reusing the table filled at load.
        DTCH = URServices.UtilitiesService.GetSingleCommonHoliday(CountryID, TargetDate)
        If DTCH.Count > 0 Then
            If TxtComHol.Text = "" Then
                URServices.UtilitiesService.DeleteCommonHoliday(CountryID, TargetDate)
            ElseIf TxtComHol.Text <> DTCH(0).ComHolidayDesc Then
                DTCH(0).ComHolidayDesc = TxtComHol.Text
                DTCH(0).KeyInDate = URServices.UtilitiesService.G_dtSysNow
                DTCH(0).KeyInBy = SecurityManager.CurrentUser.qUserID
                URServices.UtilitiesService.UpdateCommonHolidayCalsavo(DTCH)
            End If
        Else
            If TxtComHol.Text <> "" Then
                URServices.UtilitiesService.AddCommonHoliday(CountryID, TargetDate, TxtComHol.Text)
            End If
        End If

        ' Same rules as above, with State as an extra key.
        DTH = URServices.UtilitiesService.GetSingleHoliday(CountryID, State, TargetDate)
        If DTH.Count > 0 Then
            If TxtPubHol.Text = "" Then
                URServices.UtilitiesService.DeletePublicHoliday(CountryID, State, TargetDate)
            ElseIf TxtPubHol.Text <> DTH(0).HolidayDesc Then
                DTH(0).HolidayDesc = TxtPubHol.Text
                DTH(0).KeyInDate = URServices.UtilitiesService.G_dtSysNow
                DTH(0).KeyInBy = SecurityManager.CurrentUser.qUserID
                URServices.UtilitiesService.UpdatePublicHolidayCalsavo(DTH)
            End If
        Else
            If TxtPubHol.Text <> "" Then
                URServices.UtilitiesService.AddPublicHoliday(CountryID, State, TargetDate, TxtPubHol.Text)
            End If
        End If
        MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub
    Private Sub FormHolidayInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        DTCH = URServices.UtilitiesService.GetSingleCommonHoliday(CountryID, TargetDate)
        DTH = URServices.UtilitiesService.GetSingleHoliday(CountryID, State, TargetDate)

        ' Only the first row is shown; with no row, the box keeps its designer text.
        If DTCH.Count > 0 Then
            TxtComHol.Text = DTCH(0).ComHolidayDesc

        End If
        If DTH.Count > 0 Then
            TxtPubHol.Text = DTH(0).HolidayDesc
        End If
    End Sub

End Class
