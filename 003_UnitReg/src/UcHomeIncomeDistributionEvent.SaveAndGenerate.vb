' Backs a user control for income distribution events: a form to enter or edit one event, and a
' grid that lists events by ex-date so the user can pick some and run generation or reset for
' them. The constructor wires the two lookup combos to shared handlers, groups the form editors
' into arrays that are enabled or disabled as a set, and fills the grid for the business date.
' SaveEvent copies the form into a typed IncomeDistributionEvent table and sends it to the
' transaction service. ListEvent adds a client-side Select column, and GenerateIncomeDist and
' ResetIncomeDist act only on rows whose Select cell is True. CalcNetDistribution works out the
' total, net and per-unit figures from the income and tax editors.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Practices.EnterpriseLibrary.Common
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports FendarenWinLib
Imports FendarenWinLib.FendarenGlobalLib
Imports CalteNia
Imports CalteNia.RS_TransactionService
Partial Public Class UcHomeIncomeDistributionEvent
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Read from the _Setting table through GetDesc when the field initialisers run, which is
    ''' before the constructor body, so both settings are fixed for the life of the control. The
    ''' result is converted implicitly to Double.
    ''' </summary>
    Dim dWTHTaxRate As Double = URServices.UtilitiesService.GetDesc("S_Value", "_Setting", "S_Name", "DistWTHTaxRate", "")
    Dim sWTHTaxFundType As String = URServices.UtilitiesService.GetDesc("S_Value", "_Setting", "S_Name", "DistWTHTaxFundType", "")
    ''' <summary>
    ''' Initialise sets this flag back to True.
    ''' </summary>
    Dim bCalc As Boolean = True

#Region "Initialization"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler cmbFundCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbFundCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler cmbFundCode.Spin, AddressOf CmbControl_Spin
        AddHandler cmbDistType.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbDistType.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler cmbDistType.Spin, AddressOf CmbControl_Spin
        ' Editors that are switched on or off as a group through ControlsEnable. The totals, net
        ' distribution and units editors are left out, so they stay as they are when the group is
        ' toggled.
        objNewEvent = {cmbFundCode, dtpEntitlementDate, dtpExDate, dtpPayDate, calcNAVBeforeDist, calcDistPerUnit, calcGDistPerUnnit, calcNewUnitPrice, calcReInvestAmt, dtpReInvestDate, calcTaxIncome, calcTaxRate, calcLocTaxation, calcForTaxation, calcNonAllowExp, calcNonTaxInc, calcDivEqualization, CalcWTHTax, CalcWTHTaxAmt}
        ' Subset of the new-event editors that hold the reinvestment fields.
        objReInv = {calcNewUnitPrice, calcReInvestAmt, dtpReInvestDate}
        chkNewEvent.CheckState = CheckState.Unchecked
        chkReinvest.CheckState = CheckState.Unchecked

        ' The generate grid starts out showing the events whose ex-date is the current business
        ' date.
        dtpGenExDate.EditValue = g_dtBizDate
        ListEvent(dtpGenExDate.EditValue)

    End Sub

    ''' <summary>
    ''' Clears the form for a fresh entry: text is blanked, amounts are set to zero, every date is
    ''' set to the business date, and the new-event editors are disabled.
    ''' </summary>
    Private Sub Initialise()
        Try
            txtEventID.Text = ""
            txtDescription.Text = ""
            cmbDistType.SetMyValue("")
            txtDistNo.Text = ""
            cmbFundCode.EditValue = ""
            dtpExDate.EditValue = g_dtBizDate
            dtpEntitlementDate.EditValue = g_dtBizDate
            dtpPayDate.EditValue = g_dtBizDate
            dtpReInvestDate.EditValue = g_dtBizDate
            calcDistPerUnit.Value = 0
            calcGDistPerUnnit.Value = 0
            calcTaxRate.Value = 0
            CalcWTHTax.Value = 0
            calcDivEqualization.Value = 0
            calcTotDist.Value = 0
            calcNAVBeforeDist.Value = 0
            calcNewUnitPrice.Value = 0
            calcTaxIncome.Value = 0
            calcNonAllowExp.Value = 0
            calcNonTaxInc.Value = 0
            calcForTaxation.Value = 0
            calcLocTaxation.Value = 0
            calcNetDist.Value = 0
            txtStatus.Text = ""
            calcReInvestAmt.Value = 0
            calcTotUnits.Value = 0
            calcReinvestUnit.Value = 0
            calcWTHTaxUnit.Value = 0
            CalcWTHTaxAmt.Value = 0
            chkReinvest.CheckState = CheckState.Unchecked
            ControlsEnable(objNewEvent, False)
            bCalc = True
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sets Enabled on each item late-bound, through Object. An item with no Enabled property
    ''' raises an error at run time, which goes to the presentation policy, and the items after it
    ''' are left as they were.
    ''' </summary>
    Private Sub ControlsEnable(v_ControlsObj() As Object, v_bEnable As Boolean)
        Try
            For Each oControl In v_ControlsObj
                oControl.Enabled = v_bEnable
            Next
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

#End Region
#Region "Save"
    ''' <summary>
    ''' Returns True only after the service update has been called. The caller gets the result text
    ''' through r_sMesg, and nothing is written when validation fails.
    ''' </summary>
    Private Function SaveEvent(ByRef r_sMesg As String) As Boolean
        Try
            SaveEvent = False
            Dim dtIncDist As New dsTransaction.IncomeDistributionEventDataTable
            Dim drIncDist As dsTransaction.IncomeDistributionEventRow
            Dim v_sEventID As String
            v_sEventID = txtEventID.Text

            If DxValidationEvent.Validate Then

                ' The text "N" in the event ID box marks an unsaved event. Any other value is
                ' treated as an existing ID and is loaded from the service.
                If v_sEventID = "N" Then
                    drIncDist = dtIncDist.NewIncomeDistributionEventRow
                    ' Both values are looked up by the fund code text. The rounding digits are
                    ' used for TotalUnits, and the company ID is stored on the row.
                    Dim v_iUnitRounding As Integer = URServices.UtilitiesService.GetDesc("UnitRounding", "FundCalsavo", "qFundCode", cmbFundCode.Text, "")
                    Dim v_sFundCoID As String = URServices.UtilitiesService.GetDesc("qCompanyID", "FundCalsavo", "qFundCode", cmbFundCode.Text, "")

                    ' A new event ID is taken from the "EVT" running-number series before the row
                    ' is built.
                    v_sEventID = URServices.UtilitiesService.FendarenRunningNo("EVT", "")

                    With drIncDist

                        .qEventID = v_sEventID
                        .Description = txtDescription.Text
                        .qFundCode = cmbFundCode.EditValue
                        .DistType = cmbDistType.EditValue
                        .DistNo = txtDistNo.Text
                        ' On a new row the three event dates are stored as dd-MMM-yyyy strings.
                        .EntitlementDate = Format(dtpEntitlementDate.EditValue, "dd-MMM-yyyy")
                        .ExDate = Format(dtpExDate.EditValue, "dd-MMM-yyyy")
                        .PaymentDate = Format(dtpPayDate.EditValue, "dd-MMM-yyyy")
                        .DistributionPerUnit = calcDistPerUnit.Value
                        .GrossDistPerUnit = calcGDistPerUnnit.Value
                        ' Units are rounded to the fund's digits with midpoint away from zero. For
                        ' example, 10.125 with 2 digits becomes 10.13, where banker's rounding
                        ' would give 10.12.
                        .TotalUnits = Math.Round(calcTotUnits.Value, v_iUnitRounding, MidpointRounding.AwayFromZero)
                        .TaxRate = calcTaxRate.Value
                        .WTHTaxRate = CalcWTHTax.Value
                        .WTHTaxAmt = CalcWTHTaxAmt.Value
                        .WTHTaxUnit = calcWTHTaxUnit.Value
                        .DividendEqualization = calcDivEqualization.Value
                        .ReinvestAmt = calcReInvestAmt.Value
                        .TotalDistribution = calcTotDist.Value
                        .TaxableIncome = calcTaxIncome.Value
                        .LocalTaxation = calcLocTaxation.Value
                        .ForeignTaxation = calcForTaxation.Value
                        .NonTaxableInc = calcNonTaxInc.Value
                        .NonAllowableExp = calcNonAllowExp.Value
                        .NetDistAmount = calcNetDist.Value
                        .NewUnitPrice = calcNewUnitPrice.Value
                        .NAVBeforeDistribution = calcNAVBeforeDist.Value
                        .ReInvestDate = Format(dtpReInvestDate.DateTime, "dd-MMM-yyyy")
                        .ReinvestUnit = calcReinvestUnit.Value
                        .Status = txtStatus.EditValue
                        ' A new row always starts with the description "New" and zero record
                        ' counters, and the current user and system time fill both the key-in and
                        ' the approval stamps.
                        .StatusDesc = "New"
                        .LastExecRecCount = 0
                        .TotalRecords = 0
                        .FundCoID = v_sFundCoID
                        .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                        .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                        .LastApprovedBy = SecurityManager.CurrentUser.qUserID
                        .LastApprovedDate = URServices.UtilitiesService.G_dtSysNow
                        dtIncDist.Rows.Add(drIncDist)
                        URServices.TransactionService.UpdateIncomeDistEvent(dtIncDist)
                        r_sMesg = "New Income Distribution Event ID created: " + v_sEventID
                        SaveEvent = True

                    End With
                ElseIf v_sEventID <> "N" Then

                    ' Every row returned for the ID is overwritten from the form. If none come
                    ' back, the loop does nothing, but the update is still called and the message
                    ' still reports the save.
                    dtIncDist = URServices.TransactionService.GetIncomeDistEventbyID(v_sEventID)

                    For Each drIncDist In dtIncDist
                        Dim v_iUnitRounding As Integer = URServices.UtilitiesService.GetDesc("UnitRounding", "FundCalsavo", "qFundCode", cmbFundCode.Text, "")
                        Dim v_sFundCoID As String = URServices.UtilitiesService.GetDesc("qCompanyID", "FundCalsavo", "qFundCode", cmbFundCode.Text, "")
                        With drIncDist
                            .Description = txtDescription.Text
                            .qFundCode = cmbFundCode.EditValue
                            .DistType = cmbDistType.EditValue
                            .DistNo = txtDistNo.Text
                            .ExDate = dtpExDate.EditValue
                            .EntitlementDate = dtpEntitlementDate.EditValue
                            .PaymentDate = Format(dtpPayDate.EditValue, "dd-MMM-yyyy")
                            .DistributionPerUnit = calcDistPerUnit.Value
                            .GrossDistPerUnit = calcGDistPerUnnit.Value
                            .TotalUnits = Math.Round(calcTotUnits.Value, v_iUnitRounding, MidpointRounding.AwayFromZero)
                            .TaxRate = calcTaxRate.Value
                            .WTHTaxRate = CalcWTHTax.Value
                            .WTHTaxAmt = CalcWTHTaxAmt.Value
                            .WTHTaxUnit = calcWTHTaxUnit.Value
                            .DividendEqualization = calcDivEqualization.Value
                            .ReinvestAmt = calcReInvestAmt.Value
                            .ReinvestUnit = calcReinvestUnit.Value
                            .TotalDistribution = calcTotDist.Value
                            .TaxableIncome = calcTaxIncome.Value
                            .LocalTaxation = calcLocTaxation.Value
                            .ForeignTaxation = calcForTaxation.Value
                            .NonTaxableInc = calcNonTaxInc.Value
                            .NonAllowableExp = calcNonAllowExp.Value
                            .NetDistAmount = calcNetDist.Value
                            .NewUnitPrice = calcNewUnitPrice.Value
                            .NAVBeforeDistribution = calcNAVBeforeDist.Value
                            .ReInvestDate = Format(dtpReInvestDate.EditValue, "dd-MMM-yyyy")
                            .Status = txtStatus.EditValue
                            ' The description follows the status: "Y" gives "Processed!", "N"
                            ' gives "New", and any other code gives the pending-reinvestment text.
                            .StatusDesc = IIf(.Status = "Y", "Processed!", IIf(.Status = "N", "New", "Processed with Pending Reinvestment!"))
                            ' These two counters are assigned to themselves, so the stored values
                            ' carry over unchanged.
                            .LastExecRecCount = .LastExecRecCount
                            .TotalRecords = .TotalRecords
                            ' The company ID is refreshed from the fund only while the status is
                            ' "N". Once processed, the stored company is kept even if the fund
                            ' code was changed.
                            .FundCoID = IIf(.Status = "N", v_sFundCoID, .FundCoID)
                            .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                            .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow
                            .LastApprovedBy = SecurityManager.CurrentUser.qUserID
                            .LastApprovedDate = URServices.UtilitiesService.G_dtSysNow
                        End With
                    Next
                    URServices.TransactionService.UpdateIncomeDistEvent(dtIncDist)
                    r_sMesg = "Income Distribution Event ID: " + v_sEventID + " Saved."
                    SaveEvent = True
                Else
                    MsgBox("Event not found.", MsgBoxStyle.Critical, "Unable to save")
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Function
#End Region
#Region "Generate"

    ''' <summary>
    ''' Reloads the generate grid with the events for one ex-date and clears the select-all box,
    ''' since every reloaded row starts unselected.
    ''' </summary>
    Private Sub ListEvent(ByVal v_dtExDate As DateTime)
        Try
            chkAll.Checked = False
            Dim dtbIncDist As New DataTable
            ' Formatting to dd-MMM-yyyy and converting back into the DateTime parameter drops any
            ' time of day before the lookup.
            v_dtExDate = Format(v_dtExDate, "dd-MMM-yyyy")
            ' The grid is detached from the old table before the service call, so it shows nothing
            ' if the fetch fails.
            gcGenIncDist.DataSource = Nothing
            dtbIncDist = URServices.TransactionService.GetIncomeDistEventbyExDate(v_dtExDate)

            Dim drSelect As DataColumn
            ' Select and Progress exist only on the client. Adding a column that has a
            ' DefaultValue fills the rows already in the table, so every event starts unticked at
            ' 0.
            drSelect = New DataColumn("Select", GetType(Boolean))
            drSelect.DefaultValue = False
            dtbIncDist.Columns.Add(drSelect)
            Dim drProgress As DataColumn
            drProgress = New DataColumn("Progress", GetType(Integer))
            drProgress.DefaultValue = 0
            dtbIncDist.Columns.Add(drProgress)
            gcGenIncDist.DataSource = dtbIncDist
            gvGenIncDist.BestFitColumns()
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    ''' <summary>
    ''' Each item is cast to Control, so anything that is not a Control raises an invalid cast
    ''' partway through the array.
    ''' </summary>
    Private Sub RemoveControlValidateError(ByVal v_objControl As Object())
        Try
            For Each oControl As Control In v_objControl
                DxValidationEvent.RemoveControlError(oControl)
            Next
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

    ''' <summary>
    ''' Sends all ticked grid rows to the process service in one call. It returns False with a
    ''' prompt when nothing is ticked, and the service's reply comes back through r_sMsg.
    ''' </summary>
    Private Function GenerateIncomeDist(ByRef r_sMsg As String) As Boolean

        Try
            Dim v_iCount As Integer = 0
            Dim sSelectEvent As String = ""
            GenerateIncomeDist = False

            ' Walks the rows visible in the view by handle, so rows hidden by a filter are never
            ' picked up even if ticked.
            For i = 0 To gvGenIncDist.RowCount - 1
                If gvGenIncDist.GetRowCellValue(i, gccSelect) = True Then

                    If sSelectEvent = "" Then
                        ' Builds a pipe-separated list in grid order. For example, ticking EVT1
                        ' and EVT3 gives "EVT1|EVT3".
                        sSelectEvent = gvGenIncDist.GetRowCellValue(i, gccEventID)
                    Else
                        sSelectEvent += "|" & gvGenIncDist.GetRowCellValue(i, gccEventID)
                    End If
                    v_iCount = v_iCount + 1
                End If
            Next
            If v_iCount = 0 Then
                MsgBox("Please select Event(s).", MsgBoxStyle.Information, "No Event Selected")
                Exit Function
            End If
            ' "INCDIST" is passed along as the process code for this run.
            URServices.ProcessService.GenerateIncomeDistribution(sSelectEvent, r_sMsg, "INCDIST")
            GenerateIncomeDist = True
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Function

    ''' <summary>
    ''' Unlike generation, this resets each ticked event with its own service call, passing the
    ''' event ID, fund code and ex-date from that row.
    ''' </summary>
    Private Function ResetIncomeDist(ByRef r_sMsg As String) As Boolean
        Try
            Dim v_iCount As Integer = 0
            ResetIncomeDist = False
            Dim v_sEventID As String = ""
            Dim v_sFundCode As String = ""
            Dim v_ExDate As Date
            For i = 0 To gvGenIncDist.RowCount - 1
                If gvGenIncDist.GetRowCellValue(i, gccSelect) = True Then
                    v_sEventID = gvGenIncDist.GetRowCellValue(i, gccEventID)
                    v_sFundCode = gvGenIncDist.GetRowCellValue(i, gccFundCode)
                    v_ExDate = gvGenIncDist.GetRowCellValue(i, gccExDate)

                    ' r_sMsg is passed to every call, so after the loop it holds only what the
                    ' last call left there.
                    URServices.TransactionService.ResetIncomeDistribution(v_sEventID, v_sFundCode, v_ExDate, r_sMsg)

                    v_iCount = v_iCount + 1
                End If
            Next

            ' The count is checked after the loop, so the prompt shows only when no row was
            ' ticked. Otherwise every reset has already run.
            If v_iCount = 0 Then
                MsgBox("Please select Event(s).", MsgBoxStyle.Information, "No Event Selected")
                Exit Function
            End If

            ResetIncomeDist = True
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Function

#End Region

#Region "MyCode"
    ''' <summary>
    ''' Each figure is recalculated only when one of its inputs is non-zero, so if all inputs are
    ''' zero the previous total or net value stays in place.
    ''' </summary>
    Private Sub CalcNetDistribution()

        If calcTaxIncome.Value <> 0 Or calcNonTaxInc.Value <> 0 Or calcDivEqualization.Value <> 0 Or calcNonAllowExp.Value <> 0 Then
            ' Total = taxable + non-taxable + dividend equalization − non-allowable, rounded to 2
            ' places. For example, 1000 + 200 + 50 − 30 gives 1220.00.
            calcTotDist.Value = Math.Round(calcTaxIncome.Value + calcNonTaxInc.Value + calcDivEqualization.Value - calcNonAllowExp.Value, 2, MidpointRounding.AwayFromZero)
        End If
        If CalcWTHTaxAmt.Value <> 0 Or calcLocTaxation.Value <> 0 Or calcForTaxation.Value <> 0 Then
            ' Net = total − local tax − foreign tax − WTH tax amount, rounded to 2 places.
            ' Continuing the example, 1220 − 100 − 20 − 12.2 gives 1087.80.
            calcNetDist.Value = Math.Round(calcTotDist.Value - calcLocTaxation.Value - calcForTaxation.Value - CalcWTHTaxAmt.Value, 2, MidpointRounding.AwayFromZero)
        End If
        ' The per-unit value is net divided by total units and is not rounded here. For example,
        ' 1087.80 / 10000 gives 0.10878. When units are zero the division is skipped and the old
        ' per-unit value stays.
        If calcTotUnits.Value <> 0 Then
            calcDistPerUnit.Value = calcNetDist.Value / calcTotUnits.Value
        End If

    End Sub

    ''' <summary>
    ''' Chooses the lookup source from the control's Name. Any other name matches no case and leaves
    ''' the control untouched, and the optional key is passed through to QuickCMBLoad.
    ''' </summary>
    Public Sub LoadCmb(v_ObjCmb As LookUpEdit, Optional v_sKey As String = "")

        Try
            Select Case v_ObjCmb.Name
                Case "cmbFundCode"
                    QuickCMBLoad("FUNDSDF", v_ObjCmb, v_sKey)
                Case "cmbDistType"
                    ' The distribution-type list draws on the ATTRIBUTE source, filtered to the
                    ' rows whose AttributeCode is 'DistType'.
                    QuickCMBLoad("ATTRIBUTE", v_ObjCmb, v_sKey, "AttributeCode = 'DistType'")
            End Select
        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try

    End Sub

#End Region
End Class
