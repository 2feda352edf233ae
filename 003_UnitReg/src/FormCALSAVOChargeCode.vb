' Edits one charge code record. When no code is set, it creates a new record; otherwise it loads
' the existing record and updates it. setCode must be called before the form loads, because both
' the Load handler and the save handler branch on m_Code. The calc basis lookup is filled on
' demand each time its drop-down button is pressed or a new value is typed. Saving runs the
' validation provider, copies every text box into rows of the charge code table, sends the table
' to the general service in one update call and then closes the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports CalteNia

Public Class FormCALSAVOChargeCode
    ''' <summary>
    ''' An empty string means new-record mode; any other value is the code of the record being
    ''' edited.
    ''' </summary>
    Private m_Code As String = ""
    ''' <summary>
    ''' Call this before the form is shown, because Load reads m_Code only once when the form opens.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler cmbCalcBasis.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler cmbCalcBasis.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        ' Marking spin events handled stops the arrow keys and mouse wheel from stepping the
        ' value, so it changes only through the popup.
        AddHandler cmbCalcBasis.Spin, AddressOf CmbControl_Spin
    End Sub
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' If any validation rule fails, nothing is saved and the form stays open.
            If dvpData.Validate = True Then
                Dim dsChargeCodeCALSAVO As New RS_GeneralService.dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
                If m_Code = "" Then
                    ' The typed code is looked up first: one or more rows means a duplicate. An
                    ' empty result is kept and reused as the table that receives the new row.
                    dsChargeCodeCALSAVO = URServices.GeneralService.GetChargeCodeSdfbyChargeCode(TxtCode.Text)
                    If dsChargeCodeCALSAVO.Rows.Count() >= 1 Then
                        MessageBox.Show(TxtCode.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' The row is created from the same table it is added to, so its columns match
                    ' the schema the service returned.
                    Dim drChargeCodeCALSAVO As RS_GeneralService.dsGeneralCALSAVO.ChargeCodeCalsavoRow = dsChargeCodeCALSAVO.NewChargeCodeCalsavoRow
                    With drChargeCodeCALSAVO
                        .qChargeCode = TxtCode.Text
                        .Description = TxtDesc.Text
                        .CalcBasis = cmbCalcBasis.EditValue
                        ' The text values are assigned straight to the row's properties, and any
                        ' conversion to the column types happens implicitly on assignment.
                        .Maximum = TxtMax.Text
                        .Minimum = TxtMin.Text
                        .FixAmt1 = TxtFixAmt1.Text
                        .ThresholdAmt1 = TxtThresholdAmt1.Text
                        .ChargeRate1 = TxtChargeRate1.Text
                        .FixAmt2 = TxtFixAmt2.Text
                        .ThresholdAmt2 = TxtThresholdAmt2.Text
                        .ChargeRate2 = TxtChargeRate2.Text
                        .FixAmt3 = TxtFixAmt3.Text
                        .ThresholdAmt3 = TxtThresholdAmt3.Text
                        .ChargeRate3 = TxtChargeRate3.Text
                        .FixAmt4 = TxtFixAmt4.Text
                        .ThresholdAmt4 = TxtThresholdAmt4.Text
                        .ChargeRate4 = TxtChargeRate4.Text
                        ' These are audit fields, stamped with the current time and the logged-in
                        ' user on every save.
                        .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                        .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                    End With
                    dsChargeCodeCALSAVO.Rows.Add(drChargeCodeCALSAVO)
                Else
                    ' In edit mode every returned row gets the same values. If the lookup returns
                    ' no rows, the update call and the success message still run.
                    dsChargeCodeCALSAVO = URServices.GeneralService.GetChargeCodeSdfbyChargeCode(m_Code)
                    For Each drChargeCodeCALSAVO As RS_GeneralService.dsGeneralCALSAVO.ChargeCodeCalsavoRow In dsChargeCodeCALSAVO
                        With drChargeCodeCALSAVO
                            .Description = TxtDesc.Text
                            .CalcBasis = cmbCalcBasis.EditValue
                            .Maximum = TxtMax.Text
                            .Minimum = TxtMin.Text
                            .FixAmt1 = TxtFixAmt1.Text
                            .ThresholdAmt1 = TxtThresholdAmt1.Text
                            .ChargeRate1 = TxtChargeRate1.Text
                            .FixAmt2 = TxtFixAmt2.Text
                            .ThresholdAmt2 = TxtThresholdAmt2.Text
                            .ChargeRate2 = TxtChargeRate2.Text
                            .FixAmt3 = TxtFixAmt3.Text
                            .ThresholdAmt3 = TxtThresholdAmt3.Text
                            .ChargeRate3 = TxtChargeRate3.Text
                            .FixAmt4 = TxtFixAmt4.Text
                            .ThresholdAmt4 = TxtThresholdAmt4.Text
                            .ChargeRate4 = TxtChargeRate4.Text
                            .LastKeyInDate = URServices.UtilitiesService.G_dtSysNow()
                            .LastKeyInBy = SecurityManager.CurrentUser.qUserID
                        End With
                    Next

                End If
                ' One call handles both modes: it sends the added row in new mode and the modified
                ' rows in edit mode.
                URServices.GeneralService.UpdateChargeCode(dsChargeCodeCALSAVO)
                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after the update returns; an exception skips both the
                ' message and the close.
                Me.Close()
            End If
        Catch ex As Exception
            ' The policy decides whether to rethrow; a bare Throw keeps the original stack trace.
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
    Private Sub FormCALSAVOChargeCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If m_Code <> "" Then
                ' The code is locked in edit mode, so the key used to look up the row on save
                ' cannot differ from the one that was loaded.
                TxtCode.Enabled = False
                TxtCode.Text = m_Code
                Dim dsChargeCodeCALSAVO As New RS_GeneralService.dsGeneralCALSAVO.ChargeCodeCalsavoDataTable
                dsChargeCodeCALSAVO = URServices.GeneralService.GetChargeCodeSdfbyChargeCode(m_Code)
                ' If several rows come back, the last one's values remain in the fields; if none
                ' come back, the fields stay blank.
                For Each drChargeCodeCALSAVO As RS_GeneralService.dsGeneralCALSAVO.ChargeCodeCalsavoRow In dsChargeCodeCALSAVO
                    TxtDesc.Text = drChargeCodeCALSAVO.Description
                    cmbCalcBasis.SetMyValue(drChargeCodeCALSAVO.CalcBasis)
                    TxtMax.Text = drChargeCodeCALSAVO.Maximum
                    TxtMin.Text = drChargeCodeCALSAVO.Minimum
                    TxtFixAmt1.Text = drChargeCodeCALSAVO.FixAmt1
                    TxtThresholdAmt1.Text = drChargeCodeCALSAVO.ThresholdAmt1
                    TxtChargeRate1.Text = drChargeCodeCALSAVO.ChargeRate1
                    TxtFixAmt2.Text = drChargeCodeCALSAVO.FixAmt2
                    TxtThresholdAmt2.Text = drChargeCodeCALSAVO.ThresholdAmt2
                    TxtChargeRate2.Text = drChargeCodeCALSAVO.ChargeRate2
                    TxtFixAmt3.Text = drChargeCodeCALSAVO.FixAmt3
                    TxtThresholdAmt3.Text = drChargeCodeCALSAVO.ThresholdAmt3
                    TxtChargeRate3.Text = drChargeCodeCALSAVO.ChargeRate3
                    TxtFixAmt4.Text = drChargeCodeCALSAVO.FixAmt4
                    TxtThresholdAmt4.Text = drChargeCodeCALSAVO.ThresholdAmt4
                    TxtChargeRate4.Text = drChargeCodeCALSAVO.ChargeRate4
                Next
            End If
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches on the control's name, so a combo with any other name is left untouched.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "cmbCalcBasis"
                    ' The filter restricts the attribute list to the AGCommCalcBasis entries, and
                    ' v_sKey is passed through unchanged.
                    QuickCMBLoad("ATTRIBUTE", v_ObjCmb, v_sKey, "AttributeCode = 'AGCommCalcBasis'", Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
    Private Sub CmbControl_Spin(ByVal sender As Object, ByVal e As SpinEventArgs)
        e.Handled = True
    End Sub
    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
        Try
            ' Only the combo drop-down button triggers a load; other buttons are ignored.
            If e.Button.Kind = ButtonPredefines.Combo Then
                ' The list is reloaded on every press, so it reflects the current attribute data
                ' each time it opens.
                LoadCmb(sender)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub
    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' sender is late-bound here, so this handler relies on the control exposing Text and
            ' ShowPopup.
            If sender.Text IsNot Nothing Then
                ' The typed text is passed as the key so the reload can use what the user entered.
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If (ExceptionPolicy.HandleException(ex, "PresentationPolicy")) Then
                Throw
            End If
        End Try
    End Sub


End Class
