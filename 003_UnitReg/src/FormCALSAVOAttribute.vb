' Provides a dialog for adding a new attribute under an attribute code, or for editing the
' description of an existing one. The caller picks the mode through setCode before the form loads:
' an empty attribute means add, and a non-empty one means edit. The attribute-code lookup refills
' its list through LoadCmb when its ellipsis is pressed or text is typed. Picking a code runs
' AssignMask, which sets the attribute box's mask and length from that code's type. Save checks
' for duplicates when adding, updates the matching rows when editing, stores the table and closes
' the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports CalteNia
Imports CalteNia.Common
Imports ValmeLor._CommonFXN
Imports CalteNia.URServices.GeneralService
Imports CalteNia.SecurityManager
Imports DevExpress.XtraEditors.Mask
Imports FendarenControls.FendarenLookUpEdit
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Public Class FormCALSAVOAttribute

    ''' <summary>
    ''' Code passed in by the caller; when it is non-empty, the Load handler locks the code lookup
    ''' to this value.
    ''' </summary>
    Dim m_AttriCode As String = ""
    ''' <summary>
    ''' Attribute passed in by the caller; an empty value selects add mode in both Load and Save,
    ''' and any other value selects edit mode.
    ''' </summary>
    Dim m_Attri As String = ""

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler CType(CmbAttributeCode, LookUpEdit).ButtonPressed, AddressOf CmbControl_ButtonPressed
        ' All three handlers are attached in code rather than through Handles, each through a cast
        ' to the base type that declares the event.
        AddHandler CType(CmbAttributeCode, LookUpEditBase).ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CType(CmbAttributeCode, TextEdit).Spin, AddressOf CmbControl_Spin

    End Sub

    ''' <summary>
    ''' Has an effect only if called before the form's Load event, since only Load and Save read
    ''' these fields.
    ''' </summary>
    Public Sub setCode(v_sAttriCode As String, v_sAttri As String)
        m_AttriCode = v_sAttriCode
        m_Attri = v_sAttri
    End Sub

    ''' <summary>
    ''' Only a control named CmbAttributeCode is loaded; for any other name this does nothing. A
    ''' non-empty key is the text the user typed.
    ''' </summary>
    Sub LoadCmb(v_ObjCmb As LookUpEdit, Optional v_sKey As String = "")

        Try

            Select Case v_ObjCmb.Name

                Case "CmbAttributeCode"
                    Call QuickCMBLoad("ATTRIBUTECODE", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)

            End Select

        Catch ex As Exception
            ' The "PresentationPolicy" exception policy decides whether the exception is rethrown
            ' or only handled.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_Spin(sender As Object, e As SpinEventArgs)
        ' Marking the spin as handled stops the arrow keys and mouse wheel from stepping through
        ' the lookup values.
        e.Handled = True
    End Sub

    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)

        Try
            ' Only the ellipsis button reloads the list; any other button keeps the editor's
            ' default behaviour.
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)

        ' Text typed that is not in the list becomes the key for reloading the lookup, and the
        ' popup opens on the filtered result.
        If sender.Text IsNot Nothing Then
            LoadCmb(sender, sender.text)
            sender.ShowPopup()
        End If

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            ' If validation fails, nothing is saved and the form stays open.
            If dvpData.Validate Then
                Dim loTable As New CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCalsavoDataTable

                ' Add mode: a code plus attribute pair that already exists is rejected before a
                ' new row is built.
                If m_Attri = "" Then
                    loTable = URServices.GeneralService.GetDataByAttriCodeByAttri(CmbAttributeCode.EditValue, TxtAttribute.Text)

                    ' Any match counts as a duplicate.
                    If loTable.Rows.Count >= 1 Then
                        MessageBox.Show(CmbAttributeCode.EditValue & " - " & TxtAttribute.Text & " already exist in the system!", "Unable to Save!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If

                    Dim loRow As CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCalsavoRow = loTable.NewAttributeCalsavoRow

                    loRow.AttributeCode = CmbAttributeCode.EditValue
                    loRow.Attribute = TxtAttribute.Text
                    loRow.Description = TxtDesc.Text
                    loRow.KeyInDate = URServices.UtilitiesService.G_dtSysNow
                    ' Each saved row is stamped with the service's system time and the current
                    ' user's ID.
                    loRow.KeyInBy = SecurityManager.CurrentUser.qUserID

                    loTable.Rows.Add(loRow)
                Else
                    ' Edit mode: every row that matches the code and attribute gets the new
                    ' description and a fresh stamp.
                    loTable = URServices.GeneralService.GetDataByAttriCodeByAttri(CmbAttributeCode.EditValue, TxtAttribute.Text)


                    For Each row In loTable
                        row.Description = TxtDesc.Text
                        row.KeyInDate = URServices.UtilitiesService.G_dtSysNow
                        row.KeyInBy = SecurityManager.CurrentUser.qUserID
                    Next
                End If

                ' The same call stores both the newly added row and the edited rows.
                URServices.GeneralService.UpdateAttribute(loTable)

                MessageBox.Show("Data Successfully Saved.", "Saved", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Close()
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub FormCALSAVOBenchMark_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' With no preset code, neither branch runs and the user picks both code and attribute
            ' freely.
            If m_AttriCode <> "" Then
                If m_Attri = "" Then

                    CmbAttributeCode.Enabled = False
                    CmbAttributeCode.SetMyValue(m_AttriCode)

                    ' If the preset code did not resolve to a lookup value, the mask step is
                    ' skipped.
                    If IsNothing(CmbAttributeCode.EditValue) Then
                        Exit Sub
                    End If

                    AssignMask()

                Else

                    CmbAttributeCode.Enabled = False
                    txtAttribute.Enabled = False

                    CmbAttributeCode.SetMyValue(m_AttriCode)

                    txtAttribute.Text = m_Attri

                    Dim lotable As New CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCalsavoDataTable

                    lotable = URServices.GeneralService.GetDataByAttriCodeByAttri(m_AttriCode, m_Attri)

                    ' When several rows match, the description shown is the one from the last row.
                    For Each row In lotable
                        TxtDesc.Text = row.Description
                    Next
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub CmbAttributeCode_LostFocus(sender As Object, e As EventArgs) Handles CmbAttributeCode.LostFocus
        Try
            ' Once a code is set, leaving the lookup clears the attribute and description and
            ' reapplies the mask, even if the code did not change.
            If IsNothing(CmbAttributeCode.EditValue) Then
                Exit Sub
            End If

            TxtAttribute.Text = ""
            TxtDesc.Text = ""
            AssignMask()


        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub

    Private Sub AssignMask()
        Try

            Dim loTable As New CalteNia.RS_GeneralService.dsGeneralCALSAVO.AttributeCodeCalsavoDataTable

            loTable = URServices.GeneralService.GetDataByAttributeCode(CmbAttributeCode.EditValue)


            ' The mask changes only when exactly one code row is found; with zero rows or several,
            ' the previous settings remain.
            If loTable.Rows.Count = 1 Then
                If Strings.Left(loTable(0).Item("AttributeCodeType").ToString, 1) = "s" Then
                    TxtAttribute.Properties.Mask.MaskType = MaskType.None
                    ' For an "s" type, the digits after the "s" become the maximum length: "s20"
                    ' gives Right("s20", 2) = "20".
                    TxtAttribute.Properties.MaxLength = Strings.Right(loTable(0).Item("AttributeCodeType").ToString, Len(loTable(0).Item("AttributeCodeType").ToString) - 1)
                ElseIf Strings.Left(loTable(0).Item("AttributeCodeType").ToString, 1) = "f" Then
                    TxtAttribute.Properties.Mask.MaskType = MaskType.RegEx
                    ' For an "f" type the rest of the stored value, after the leading "f", becomes
                    ' the regular-expression mask.
                    TxtAttribute.Properties.Mask.EditMask = Strings.Mid(loTable(0).Item("AttributeCodeType").ToString, 2)
                    TxtAttribute.Properties.MaxLength = 50
                Else
                    ' Any other type prefix clears the mask and resets the limit to 50 characters.
                    TxtAttribute.Properties.Mask.MaskType = MaskType.None
                    TxtAttribute.Properties.MaxLength = 50
                End If
            End If

        Catch ex As Exception
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class
