' Lets the fund form receive a code and a mode from outside, and fills its lookup editors from
' named data sources. LoadCmb picks the source, optional filter and caption text from the editor's
' Name and passes them, with the key, to QuickCMBLoad. A spin handler blocks spin-driven value
' changes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class FormCALSAVOFund
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Only stores the value in m_Code, so any effect depends on the code that later reads that
    ''' field.
    ''' </summary>
    Public Sub setCode(ByVal v_sCode As String)
        m_Code = v_sCode
    End Sub

    Public Sub setMode(ByVal v_sMode As String)
        m_Mode = v_sMode
    End Sub
    ''' <summary>
    ''' v_sKey defaults to an empty string and reaches every QuickCMBLoad call unchanged. An editor
    ''' whose Name matches no Case is left untouched without error, so renaming a control in the
    ''' designer stops it being filled.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Select Case v_ObjCmb.Name
                Case "CmbCurrency"
                    Call QuickCMBLoad("CURRENCYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbCompany"
                    Call QuickCMBLoad("COMPANYSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFundCom"
                    Call QuickCMBLoad("FUNDCOMMCAT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFundClass"
                    Call QuickCMBLoad("FUNDCLASSSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFundType"
                    Call QuickCMBLoad("FUNDTYPESDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFundStructure"
                    Call QuickCMBLoad("FUNDSTRUCTURESDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFundManager"
                    ' The four counterparty lookups read the same COUNTERPARTYSDF source and
                    ' differ only in the CPType filter and the pipe-separated caption text.
                    Call QuickCMBLoad("COUNTERPARTYSDF", v_ObjCmb, v_sKey, "CPType = 0", Nothing, "Fund Manager|Manager Name", Nothing, 0, 0, False)
                Case "CmbFundTrustee"
                    Call QuickCMBLoad("COUNTERPARTYSDF", v_ObjCmb, v_sKey, "CPType = 1", Nothing, "Fund Trustee|Trustee Name", Nothing, 0, 0, False)
                ' Both custodian editors share one Case and so get identical data.
                Case "CmbFundCustodian", "CmbFundSubCustodian"
                    Call QuickCMBLoad("COUNTERPARTYSDF", v_ObjCmb, v_sKey, "CPType = 2", Nothing, "Fund Custodian|Custodian Name", Nothing, 0, 0, False)
                Case "CmbFeederManager"
                    Call QuickCMBLoad("COUNTERPARTYSDF", v_ObjCmb, v_sKey, "CPType = 3", Nothing, "Feeder Manager|Manager Name", Nothing, 0, 0, False)
                Case "CmbBankAccount"
                    Call QuickCMBLoad("BANKACCOUNT", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbBenchmark"
                    Call QuickCMBLoad("BENCHMARKSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbSwitchGroup"
                    Call QuickCMBLoad("SWITCHGROUPSDF", v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbFXSource"
                    ' Both ATTRIBUTE lookups draw from one source and differ only in their
                    ' AttributeCode filter.
                    Call QuickCMBLoad("ATTRIBUTE", v_ObjCmb, v_sKey, "AttributeCode = 'FXSource'", Nothing, Nothing, Nothing, 0, 0, False)
                Case "CmbMaxSettLagType"
                    Call QuickCMBLoad("ATTRIBUTE", v_ObjCmb, v_sKey, "AttributeCode = 'MaxSettLagType'", Nothing, Nothing, Nothing, 0, 0, False)
            End Select
        Catch ex As Exception
            ' The policy decides whether the exception propagates. When HandleException returns
            ' True, Throw rethrows the original exception with its stack trace; otherwise the
            ' exception is swallowed and the editor may stay unfilled.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Marking the spin event handled suppresses the editor's default response, so spin actions
    ''' cannot step through the list and change the selection.
    ''' </summary>
    Private Sub CmbControl_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        e.Handled = True
    End Sub

End Class
