' Sets up the account form's data tables and connects its lookup editors to shared event handlers.
' The constructor builds the designer controls, then sends every listed editor's button presses
' and typed new values to one common handler pair. Spin handling is attached only to the agent,
' client, client address and account category editors. A typed value goes through
' CmbControl_ProcessNewValue, which reloads that editor through LoadCmb with the text and reopens
' its dropdown. Exceptions are routed to the presentation exception policy.
Imports Microsoft.VisualBasic
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling

Partial Public Class FormCALSAVOAccount
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Both start as empty strings, and nothing in this part assigns them.
    ''' </summary>
    Private m_Code As String = ""
    Private m_Mode As String = ""
    ''' <summary>
    ''' DTB and DTJ are separate instances of the same beneficial table type, so rows added to one
    ''' never appear in the other.
    ''' </summary>
    Dim DTB As New CalteNia.RS_AccountService.dsAccount.AccountBeneficialCalsavoDataTable
    Dim DTJ As New CalteNia.RS_AccountService.dsAccount.AccountBeneficialCalsavoDataTable
    Dim DTAttachments As New CalteNia.RS_AccountService.dsAccount.AccountCalsavo_AttachmentsDataTable

    Private Sub CmbControl_ProcessNewValue(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ProcessNewValueEventArgs)
        Try
            ' Because sender is typed Object, Text is resolved at run time. A Nothing text leaves
            ' without loading or opening the popup.
            If sender.Text Is Nothing Then Exit Sub
            ' The cast requires a LookUpEdit, and any other editor type throws here, into the
            ' Catch below.
            LoadCmb(CType(sender, LookUpEdit), sender.text)
            ' The dropdown opens after the reload, so it shows the list LoadCmb just built.
            sender.ShowPopup()

        Catch ex As Exception
            ' The policy decides whether to rethrow. Throw keeps the original stack trace, and a
            ' False result swallows the exception here.
            If ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then
                Throw
            End If
        End Try
    End Sub

    Public Sub New()
        InitializeComponent()
        ' InitializeComponent must run first, because the editors referenced by AddHandler are
        ' created there.
        AddHandler CmbAgentCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAgentCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAgentCode.Spin, AddressOf CmbControl_Spin
        AddHandler CmbClientCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbClientCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbClientCode.Spin, AddressOf CmbControl_Spin
        AddHandler CmbClientAddressCode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbClientAddressCode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbClientAddressCode.Spin, AddressOf CmbControl_Spin
        AddHandler CmbAccountCAT.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbAccountCAT.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbAccountCAT.Spin, AddressOf CmbControl_Spin
        ' From here on, editors get only ButtonPressed and ProcessNewValue, with no Spin handler.
        AddHandler CmbRPMode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbWDLMode.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbNetWorthMil.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbRiskAppetite.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbTimeHorizon.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCashflow.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbRPMode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbWDLMode.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbNetWorthMil.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbRiskAppetite.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbTimeHorizon.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbCashflow.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbBankAccount1.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbBankAccount1.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbBankAccount2.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbBankAccount2.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbIncDistBankAcc1.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbIncDistBankAcc1.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbIncDistBankAcc2.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbIncDistBankAcc2.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbCompanyID.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbCompanyID.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbSignMethod.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbSignMethod.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbIndInsRank.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbIndInsRank.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
        AddHandler CmbDistChannel.ButtonPressed, AddressOf CmbControl_ButtonPressed
        AddHandler CmbDistChannel.ProcessNewValue, AddressOf CmbControl_ProcessNewValue
    End Sub
End Class
