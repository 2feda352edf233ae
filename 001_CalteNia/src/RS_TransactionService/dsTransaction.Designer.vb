Namespace RS_TransactionService
Partial Public Class dsTransaction
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablesp_GetFundPrice = CType(MyBase.Tables("sp_GetFundPrice"),sp_GetFundPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetFundPrice) Is Nothing) Then
                Me.tablesp_GetFundPrice.InitVars
            End If
        End If
        Me.tablespGenIncomeDistribution = CType(MyBase.Tables("spGenIncomeDistribution"),spGenIncomeDistributionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGenIncomeDistribution) Is Nothing) Then
                Me.tablespGenIncomeDistribution.InitVars
            End If
        End If
        Me.tablespResetIncomeDistribution = CType(MyBase.Tables("spResetIncomeDistribution"),spResetIncomeDistributionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespResetIncomeDistribution) Is Nothing) Then
                Me.tablespResetIncomeDistribution.InitVars
            End If
        End If
        Me.tableIncomeDistributionUnits = CType(MyBase.Tables("IncomeDistributionUnits"),IncomeDistributionUnitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncomeDistributionUnits) Is Nothing) Then
                Me.tableIncomeDistributionUnits.InitVars
            End If
        End If
        Me.tableUnitTrnReversalView = CType(MyBase.Tables("UnitTrnReversalView"),UnitTrnReversalViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitTrnReversalView) Is Nothing) Then
                Me.tableUnitTrnReversalView.InitVars
            End If
        End If
        Me.tableIncomeDistMethodCalsavo = CType(MyBase.Tables("IncomeDistMethodCalsavo"),IncomeDistMethodCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncomeDistMethodCalsavo) Is Nothing) Then
                Me.tableIncomeDistMethodCalsavo.InitVars
            End If
        End If
        Me.tableSettlementTrn = CType(MyBase.Tables("SettlementTrn"),SettlementTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettlementTrn) Is Nothing) Then
                Me.tableSettlementTrn.InitVars
            End If
        End If
        Me.tableUnitPricesTrn = CType(MyBase.Tables("UnitPricesTrn"),UnitPricesTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitPricesTrn) Is Nothing) Then
                Me.tableUnitPricesTrn.InitVars
            End If
        End If
        Me.tablesp_GetCurrentUnitnValueForRedeemption = CType(MyBase.Tables("sp_GetCurrentUnitnValueForRedeemption"),sp_GetCurrentUnitnValueForRedeemptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetCurrentUnitnValueForRedeemption) Is Nothing) Then
                Me.tablesp_GetCurrentUnitnValueForRedeemption.InitVars
            End If
        End If
        Me.tableSwitchPadWrk = CType(MyBase.Tables("SwitchPadWrk"),SwitchPadWrkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSwitchPadWrk) Is Nothing) Then
                Me.tableSwitchPadWrk.InitVars
            End If
        End If
        Me.tableSwitchPadWrkView = CType(MyBase.Tables("SwitchPadWrkView"),SwitchPadWrkViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSwitchPadWrkView) Is Nothing) Then
                Me.tableSwitchPadWrkView.InitVars
            End If
        End If
        Me.tableAgentTransbyCloseDate = CType(MyBase.Tables("AgentTransbyCloseDate"),AgentTransbyCloseDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAgentTransbyCloseDate) Is Nothing) Then
                Me.tableAgentTransbyCloseDate.InitVars
            End If
        End If
        Me.tablesp_GetAveragePrice = CType(MyBase.Tables("sp_GetAveragePrice"),sp_GetAveragePriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetAveragePrice) Is Nothing) Then
                Me.tablesp_GetAveragePrice.InitVars
            End If
        End If
        Me.tablesp_GetSwitchCount = CType(MyBase.Tables("sp_GetSwitchCount"),sp_GetSwitchCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetSwitchCount) Is Nothing) Then
                Me.tablesp_GetSwitchCount.InitVars
            End If
        End If
        Me.tableTransferPad = CType(MyBase.Tables("TransferPad"),TransferPadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferPad) Is Nothing) Then
                Me.tableTransferPad.InitVars
            End If
        End If
        Me.tableUnitTrn = CType(MyBase.Tables("UnitTrn"),UnitTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitTrn) Is Nothing) Then
                Me.tableUnitTrn.InitVars
            End If
        End If
        Me.tableTransferPadView = CType(MyBase.Tables("TransferPadView"),TransferPadViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferPadView) Is Nothing) Then
                Me.tableTransferPadView.InitVars
            End If
        End If
        Me.tableEPF_LoadTransaction = CType(MyBase.Tables("EPF_LoadTransaction"),EPF_LoadTransactionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEPF_LoadTransaction) Is Nothing) Then
                Me.tableEPF_LoadTransaction.InitVars
            End If
        End If
        Me.tableGetEPFTrnCode = CType(MyBase.Tables("GetEPFTrnCode"),GetEPFTrnCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetEPFTrnCode) Is Nothing) Then
                Me.tableGetEPFTrnCode.InitVars
            End If
        End If
        Me.tablesp_RollFIFOMethod = CType(MyBase.Tables("sp_RollFIFOMethod"),sp_RollFIFOMethodDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RollFIFOMethod) Is Nothing) Then
                Me.tablesp_RollFIFOMethod.InitVars
            End If
        End If
        Me.tablesp_RollUnitTrnCost = CType(MyBase.Tables("sp_RollUnitTrnCost"),sp_RollUnitTrnCostDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_RollUnitTrnCost) Is Nothing) Then
                Me.tablesp_RollUnitTrnCost.InitVars
            End If
        End If
        Me.tablespComplianceCheck = CType(MyBase.Tables("spComplianceCheck"),spComplianceCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespComplianceCheck) Is Nothing) Then
                Me.tablespComplianceCheck.InitVars
            End If
        End If
        Me.tablespEODUpdateReInvUnit = CType(MyBase.Tables("spEODUpdateReInvUnit"),spEODUpdateReInvUnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespEODUpdateReInvUnit) Is Nothing) Then
                Me.tablespEODUpdateReInvUnit.InitVars
            End If
        End If
        Me.tablespIncomeDistAccUnitsDetails = CType(MyBase.Tables("spIncomeDistAccUnitsDetails"),spIncomeDistAccUnitsDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespIncomeDistAccUnitsDetails) Is Nothing) Then
                Me.tablespIncomeDistAccUnitsDetails.InitVars
            End If
        End If
        Me.tableUnsettleUnitTran = CType(MyBase.Tables("UnsettleUnitTran"),UnsettleUnitTranDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnsettleUnitTran) Is Nothing) Then
                Me.tableUnsettleUnitTran.InitVars
            End If
        End If
        Me.tablepUnitOrderView = CType(MyBase.Tables("pUnitOrderView"),pUnitOrderViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepUnitOrderView) Is Nothing) Then
                Me.tablepUnitOrderView.InitVars
            End If
        End If
        Me.tableTransactionCodeCalsavo = CType(MyBase.Tables("TransactionCodeCalsavo"),TransactionCodeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransactionCodeCalsavo) Is Nothing) Then
                Me.tableTransactionCodeCalsavo.InitVars
            End If
        End If
        Me.tablespUpAccByFundHistByTranID = CType(MyBase.Tables("spUpAccByFundHistByTranID"),spUpAccByFundHistByTranIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpAccByFundHistByTranID) Is Nothing) Then
                Me.tablespUpAccByFundHistByTranID.InitVars
            End If
        End If
        Me.tablespGetReUnitisationTranID = CType(MyBase.Tables("spGetReUnitisationTranID"),spGetReUnitisationTranIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGetReUnitisationTranID) Is Nothing) Then
                Me.tablespGetReUnitisationTranID.InitVars
            End If
        End If
        Me.tableUnitOrder = CType(MyBase.Tables("UnitOrder"),UnitOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitOrder) Is Nothing) Then
                Me.tableUnitOrder.InitVars
            End If
        End If
        Me.tablesp_ClientView = CType(MyBase.Tables("sp_ClientView"),sp_ClientViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_ClientView) Is Nothing) Then
                Me.tablesp_ClientView.InitVars
            End If
        End If
        Me.tablespAutoCreateMaturedFundUROrder = CType(MyBase.Tables("spAutoCreateMaturedFundUROrder"),spAutoCreateMaturedFundUROrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespAutoCreateMaturedFundUROrder) Is Nothing) Then
                Me.tablespAutoCreateMaturedFundUROrder.InitVars
            End If
        End If
        Me.tablepvUnitOrderDetails = CType(MyBase.Tables("pvUnitOrderDetails"),pvUnitOrderDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvUnitOrderDetails) Is Nothing) Then
                Me.tablepvUnitOrderDetails.InitVars
            End If
        End If
        Me.tablesp_GetApprovalScreenView = CType(MyBase.Tables("sp_GetApprovalScreenView"),sp_GetApprovalScreenViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetApprovalScreenView) Is Nothing) Then
                Me.tablesp_GetApprovalScreenView.InitVars
            End If
        End If
        Me.tablePerfFeeEqualisationTrn = CType(MyBase.Tables("PerfFeeEqualisationTrn"),PerfFeeEqualisationTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfFeeEqualisationTrn) Is Nothing) Then
                Me.tablePerfFeeEqualisationTrn.InitVars
            End If
        End If
        Me.tablespGenPerfFeeEqualisation = CType(MyBase.Tables("spGenPerfFeeEqualisation"),spGenPerfFeeEqualisationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespGenPerfFeeEqualisation) Is Nothing) Then
                Me.tablespGenPerfFeeEqualisation.InitVars
            End If
        End If
        Me.tablepvPerfFeeEqualisationTrn = CType(MyBase.Tables("pvPerfFeeEqualisationTrn"),pvPerfFeeEqualisationTrnDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepvPerfFeeEqualisationTrn) Is Nothing) Then
                Me.tablepvPerfFeeEqualisationTrn.InitVars
            End If
        End If
        Me.tablespUpPerfFeeEqualisation = CType(MyBase.Tables("spUpPerfFeeEqualisation"),spUpPerfFeeEqualisationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablespUpPerfFeeEqualisation) Is Nothing) Then
                Me.tablespUpPerfFeeEqualisation.InitVars
            End If
        End If
        Me.tablesp_GetAccHWM = CType(MyBase.Tables("sp_GetAccHWM"),sp_GetAccHWMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_GetAccHWM) Is Nothing) Then
                Me.tablesp_GetAccHWM.InitVars
            End If
        End If
        Me.tableIncomeDistributionEvent = CType(MyBase.Tables("IncomeDistributionEvent"),IncomeDistributionEventDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIncomeDistributionEvent) Is Nothing) Then
                Me.tableIncomeDistributionEvent.InitVars
            End If
        End If
        Me.tablepGetCrCnSumbyValueDate = CType(MyBase.Tables("pGetCrCnSumbyValueDate"),pGetCrCnSumbyValueDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepGetCrCnSumbyValueDate) Is Nothing) Then
                Me.tablepGetCrCnSumbyValueDate.InitVars
            End If
        End If
        Me.relationFK_SettlementTrn_UnitTrn = Me.Relations("FK_SettlementTrn_UnitTrn")
        Me.relationFK_IncomeDistMethodCalsavo_AccountCalsavo1 = Me.Relations("FK_IncomeDistMethodCalsavo_AccountCalsavo1")
        Me.relationFK_UnitTrn_AccountCalsavo1 = Me.Relations("FK_UnitTrn_AccountCalsavo1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsTransaction"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsTransaction.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesp_GetFundPrice = New sp_GetFundPriceDataTable()
        MyBase.Tables.Add(Me.tablesp_GetFundPrice)
        Me.tablespGenIncomeDistribution = New spGenIncomeDistributionDataTable()
        MyBase.Tables.Add(Me.tablespGenIncomeDistribution)
        Me.tablespResetIncomeDistribution = New spResetIncomeDistributionDataTable()
        MyBase.Tables.Add(Me.tablespResetIncomeDistribution)
        Me.tableIncomeDistributionUnits = New IncomeDistributionUnitsDataTable()
        MyBase.Tables.Add(Me.tableIncomeDistributionUnits)
        Me.tableUnitTrnReversalView = New UnitTrnReversalViewDataTable()
        MyBase.Tables.Add(Me.tableUnitTrnReversalView)
        Me.tableIncomeDistMethodCalsavo = New IncomeDistMethodCalsavoDataTable()
        MyBase.Tables.Add(Me.tableIncomeDistMethodCalsavo)
        Me.tableSettlementTrn = New SettlementTrnDataTable()
        MyBase.Tables.Add(Me.tableSettlementTrn)
        Me.tableUnitPricesTrn = New UnitPricesTrnDataTable()
        MyBase.Tables.Add(Me.tableUnitPricesTrn)
        Me.tablesp_GetCurrentUnitnValueForRedeemption = New sp_GetCurrentUnitnValueForRedeemptionDataTable()
        MyBase.Tables.Add(Me.tablesp_GetCurrentUnitnValueForRedeemption)
        Me.tableSwitchPadWrk = New SwitchPadWrkDataTable()
        MyBase.Tables.Add(Me.tableSwitchPadWrk)
        Me.tableSwitchPadWrkView = New SwitchPadWrkViewDataTable()
        MyBase.Tables.Add(Me.tableSwitchPadWrkView)
        Me.tableAgentTransbyCloseDate = New AgentTransbyCloseDateDataTable()
        MyBase.Tables.Add(Me.tableAgentTransbyCloseDate)
        Me.tablesp_GetAveragePrice = New sp_GetAveragePriceDataTable()
        MyBase.Tables.Add(Me.tablesp_GetAveragePrice)
        Me.tablesp_GetSwitchCount = New sp_GetSwitchCountDataTable()
        MyBase.Tables.Add(Me.tablesp_GetSwitchCount)
        Me.tableTransferPad = New TransferPadDataTable()
        MyBase.Tables.Add(Me.tableTransferPad)
        Me.tableUnitTrn = New UnitTrnDataTable()
        MyBase.Tables.Add(Me.tableUnitTrn)
        Me.tableTransferPadView = New TransferPadViewDataTable()
        MyBase.Tables.Add(Me.tableTransferPadView)
        Me.tableEPF_LoadTransaction = New EPF_LoadTransactionDataTable()
        MyBase.Tables.Add(Me.tableEPF_LoadTransaction)
        Me.tableGetEPFTrnCode = New GetEPFTrnCodeDataTable()
        MyBase.Tables.Add(Me.tableGetEPFTrnCode)
        Me.tablesp_RollFIFOMethod = New sp_RollFIFOMethodDataTable()
        MyBase.Tables.Add(Me.tablesp_RollFIFOMethod)
        Me.tablesp_RollUnitTrnCost = New sp_RollUnitTrnCostDataTable()
        MyBase.Tables.Add(Me.tablesp_RollUnitTrnCost)
        Me.tablespComplianceCheck = New spComplianceCheckDataTable()
        MyBase.Tables.Add(Me.tablespComplianceCheck)
        Me.tablespEODUpdateReInvUnit = New spEODUpdateReInvUnitDataTable()
        MyBase.Tables.Add(Me.tablespEODUpdateReInvUnit)
        Me.tablespIncomeDistAccUnitsDetails = New spIncomeDistAccUnitsDetailsDataTable()
        MyBase.Tables.Add(Me.tablespIncomeDistAccUnitsDetails)
        Me.tableUnsettleUnitTran = New UnsettleUnitTranDataTable()
        MyBase.Tables.Add(Me.tableUnsettleUnitTran)
        Me.tablepUnitOrderView = New pUnitOrderViewDataTable()
        MyBase.Tables.Add(Me.tablepUnitOrderView)
        Me.tableTransactionCodeCalsavo = New TransactionCodeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableTransactionCodeCalsavo)
        Me.tablespUpAccByFundHistByTranID = New spUpAccByFundHistByTranIDDataTable()
        MyBase.Tables.Add(Me.tablespUpAccByFundHistByTranID)
        Me.tablespGetReUnitisationTranID = New spGetReUnitisationTranIDDataTable()
        MyBase.Tables.Add(Me.tablespGetReUnitisationTranID)
        Me.tableUnitOrder = New UnitOrderDataTable()
        MyBase.Tables.Add(Me.tableUnitOrder)
        Me.tablesp_ClientView = New sp_ClientViewDataTable()
        MyBase.Tables.Add(Me.tablesp_ClientView)
        Me.tablespAutoCreateMaturedFundUROrder = New spAutoCreateMaturedFundUROrderDataTable()
        MyBase.Tables.Add(Me.tablespAutoCreateMaturedFundUROrder)
        Me.tablepvUnitOrderDetails = New pvUnitOrderDetailsDataTable()
        MyBase.Tables.Add(Me.tablepvUnitOrderDetails)
        Me.tablesp_GetApprovalScreenView = New sp_GetApprovalScreenViewDataTable()
        MyBase.Tables.Add(Me.tablesp_GetApprovalScreenView)
        Me.tablePerfFeeEqualisationTrn = New PerfFeeEqualisationTrnDataTable()
        MyBase.Tables.Add(Me.tablePerfFeeEqualisationTrn)
        Me.tablespGenPerfFeeEqualisation = New spGenPerfFeeEqualisationDataTable()
        MyBase.Tables.Add(Me.tablespGenPerfFeeEqualisation)
        Me.tablepvPerfFeeEqualisationTrn = New pvPerfFeeEqualisationTrnDataTable()
        MyBase.Tables.Add(Me.tablepvPerfFeeEqualisationTrn)
        Me.tablespUpPerfFeeEqualisation = New spUpPerfFeeEqualisationDataTable()
        MyBase.Tables.Add(Me.tablespUpPerfFeeEqualisation)
        Me.tablesp_GetAccHWM = New sp_GetAccHWMDataTable()
        MyBase.Tables.Add(Me.tablesp_GetAccHWM)
        Me.tableIncomeDistributionEvent = New IncomeDistributionEventDataTable()
        MyBase.Tables.Add(Me.tableIncomeDistributionEvent)
        Me.tablepGetCrCnSumbyValueDate = New pGetCrCnSumbyValueDateDataTable()
        MyBase.Tables.Add(Me.tablepGetCrCnSumbyValueDate)
        Me.relationFK_SettlementTrn_UnitTrn = New Global.System.Data.DataRelation("FK_SettlementTrn_UnitTrn", New Global.System.Data.DataColumn() {Me.tableUnitTrn.qTranIDColumn}, New Global.System.Data.DataColumn() {Me.tableSettlementTrn.qTranIDColumn}, false)
        Me.Relations.Add(Me.relationFK_SettlementTrn_UnitTrn)
        Me.relationFK_IncomeDistMethodCalsavo_AccountCalsavo1 = New Global.System.Data.DataRelation("FK_IncomeDistMethodCalsavo_AccountCalsavo1", New Global.System.Data.DataColumn() {Me.tableUnsettleUnitTran.qAccountCodeColumn}, New Global.System.Data.DataColumn() {Me.tableIncomeDistMethodCalsavo.qAccountCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_IncomeDistMethodCalsavo_AccountCalsavo1)
        Me.relationFK_UnitTrn_AccountCalsavo1 = New Global.System.Data.DataRelation("FK_UnitTrn_AccountCalsavo1", New Global.System.Data.DataColumn() {Me.tableUnsettleUnitTran.qAccountCodeColumn}, New Global.System.Data.DataColumn() {Me.tableUnitTrn.qAccountCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_UnitTrn_AccountCalsavo1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetFundPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespGenIncomeDistribution() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespResetIncomeDistribution() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeIncomeDistributionUnits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUnitTrnReversalView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeIncomeDistMethodCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSettlementTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUnitPricesTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetCurrentUnitnValueForRedeemption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSwitchPadWrk() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSwitchPadWrkView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAgentTransbyCloseDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetAveragePrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetSwitchCount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTransferPad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUnitTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTransferPadView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeEPF_LoadTransaction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeGetEPFTrnCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RollFIFOMethod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_RollUnitTrnCost() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespComplianceCheck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespEODUpdateReInvUnit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespIncomeDistAccUnitsDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUnsettleUnitTran() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepUnitOrderView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTransactionCodeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespUpAccByFundHistByTranID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespGetReUnitisationTranID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeUnitOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_ClientView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespAutoCreateMaturedFundUROrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepvUnitOrderDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetApprovalScreenView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePerfFeeEqualisationTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespGenPerfFeeEqualisation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializepvPerfFeeEqualisationTrn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializespUpPerfFeeEqualisation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_GetAccHWM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeIncomeDistributionEvent() As Boolean
        Return false
    End Function
    
End Class
End Namespace
