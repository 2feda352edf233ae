' Collects a client and a relationship to link to an account, either as a beneficial or as a joint
' client. setCode and setDT fill the public fields before the form loads. Load then shows the
' account code and picks the label. The client lookup is filled on demand through QuickCMBLoad.
' Picking a client copies its relationship from a matching row in DT. Save stores the chosen
' values in the public fields and sets m_bSave, so the result can be read after the form closes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports CalteNia.RS_AccountService
Public Class FormCALSAVOAccountBeneficial
    Public m_sAccountCode As String = ""
    ''' <summary>
    ''' A value of 1 shows the "Beneficial:" label; any other value shows "Joint Client:".
    ''' </summary>
    Public m_bBeneficial As Integer = 0
    ''' <summary>
    ''' Used only to look up an existing relationship for the chosen client; setDT swaps the
    ''' reference.
    ''' </summary>
    Public DT As New dsAccount.AccountBeneficialCalsavoDataTable
    Public m_sClientCode As String = ""
    Public m_sRelationship As String = ""
    ''' <summary>
    ''' Becomes True only when Save passes validation, so closing the form any other way leaves it
    ''' False.
    ''' </summary>
    Public m_bSave As Boolean = False
    ''' <summary>
    ''' Must be called before the form loads, because Load reads the account code and the beneficial
    ''' flag.
    ''' </summary>
    Public Sub setCode(v_sAccountCode As String, v_sClientCode As String, v_bBeneficial As Integer)
        Try
            m_sAccountCode = v_sAccountCode
            m_sClientCode = v_sClientCode
            m_bBeneficial = v_bBeneficial
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Public Sub setDT(v_DT As dsAccount.AccountBeneficialCalsavoDataTable)
        Try
            DT = v_DT
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub FormCALSAVOAccountBeneficial_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            TxtAccCode.Text = m_sAccountCode
            If m_bBeneficial = 1 Then
                LblBeneficial.Text = "Beneficial:"
            Else
                LblBeneficial.Text = "Joint Client:"
            End If

        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Picks the load by control name; only CmbClientCode is handled, and any other control is left
    ''' unchanged.
    ''' </summary>
    Public Sub LoadCmb(v_ObjCmb As LookUpEdit, Optional v_sKey As String = "")
        Try
            Dim sControls As String = v_ObjCmb.Name
            Select Case sControls
                Case "CmbClientCode"
                    ' Excludes the client whose code equals the account code. Quotes are doubled
                    ' so the filter stays valid: O'Neil becomes O''Neil.
                    QuickCMBLoad("CLIENTSDF", v_ObjCmb, v_sKey, " qClientCode<>'" & Replace(TxtAccCode.Text, "'", "''") & "'", Nothing, Nothing, Nothing, 0, 0, False)
            End Select


        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_Spin(sender As Object, e As SpinEventArgs)
        ' Marking Spin as handled stops the mouse wheel and arrow keys from stepping through
        ' lookup values.
        e.Handled = True
    End Sub
    Private Sub CmbControl_ButtonPressed(sender As Object, e As ButtonPressedEventArgs)
        Try
            ' Ellipsis reloads with an empty key and then opens the list; Plus opens the client
            ' form modally but does not reload the list afterwards.
            If e.Button.Kind = ButtonPredefines.Ellipsis Then
                LoadCmb(sender, "")
                sender.ShowPopup()
            ElseIf e.Button.Kind = ButtonPredefines.Plus Then
                If sender.Name = "CmbClientCode" Then
                    Using FClt As New FormCALSAVOClient(0)
                        FClt.ShowDialog()
                    End Using
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbControl_ProcessNewValue(sender As Object, e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        ' Typed text that is not in the list is used as the search key for a fresh load.
        If sender.Text IsNot Nothing Then
            LoadCmb(sender, sender.Text)
            sender.ShowPopup()
        End If
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AddHandler Me.CmbClientCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler Me.CmbClientCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler Me.CmbClientCode.Spin, AddressOf CmbControl_Spin
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If dvpAcc.Validate = True Then
                m_sClientCode = CmbClientCode.EditValue
                m_sRelationship = TxtRelationship.Text
                m_bSave = True
                Me.Close()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Private Sub CmbClientCode_EditValueChanged(sender As Object, e As EventArgs) Handles CmbClientCode.EditValueChanged
        Try
            ' VB's And evaluates both comparisons even when the first one fails.
            If TxtAccCode.Text <> "" And CmbClientCode.EditValue <> "" Then
                ' Cleared first, so a client with no matching row ends up with an empty
                ' relationship.
                TxtRelationship.Text = ""
                If DT.Count > 0 Then
                    ' The loop does not stop at the first match, so the last match wins: rows
                    ' "Son" then "Heir" for one client give "Heir".
                    For Each br As dsAccount.AccountBeneficialCalsavoRow In DT
                        ' Deleted rows are skipped, because reading their field values would
                        ' throw.
                        If br.RowState <> DataRowState.Deleted Then
                            If br.qClientCode = CmbClientCode.EditValue Then
                                TxtRelationship.Text = br.Relationship
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub
End Class
