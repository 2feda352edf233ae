Option Strict Off
Option Explicit On

Namespace RS_TransactionService
Partial Public Class dsAccount
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FundCalsavoAltFundCode")) Is Nothing) Then
                MyBase.Tables.Add(New FundCalsavoAltFundCodeDataTable(ds.Tables("FundCalsavoAltFundCode")))
            End If
            If (Not (ds.Tables("ClientView")) Is Nothing) Then
                MyBase.Tables.Add(New ClientViewDataTable(ds.Tables("ClientView")))
            End If
            If (Not (ds.Tables("AccountCATCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AccountCATCalsavoDataTable(ds.Tables("AccountCATCalsavo")))
            End If
            If (Not (ds.Tables("JalraNexype")) Is Nothing) Then
                MyBase.Tables.Add(New JalraNexypeDataTable(ds.Tables("JalraNexype")))
            End If
            If (Not (ds.Tables("FundStructureCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FundStructureCalsavoDataTable(ds.Tables("FundStructureCalsavo")))
            End If
            If (Not (ds.Tables("FundTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FundTypeCalsavoDataTable(ds.Tables("FundTypeCalsavo")))
            End If
            If (Not (ds.Tables("TrailerComTypeCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New TrailerComTypeCalsavoDataTable(ds.Tables("TrailerComTypeCalsavo")))
            End If
            If (Not (ds.Tables("ClientCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New ClientCalsavoDataTable(ds.Tables("ClientCalsavo")))
            End If
            If (Not (ds.Tables("v_AccountbyFundHstbyHistoryDate")) Is Nothing) Then
                MyBase.Tables.Add(New v_AccountbyFundHstbyHistoryDateDataTable(ds.Tables("v_AccountbyFundHstbyHistoryDate")))
            End If
            If (Not (ds.Tables("SwitchGroupCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New SwitchGroupCalsavoDataTable(ds.Tables("SwitchGroupCalsavo")))
            End If
            If (Not (ds.Tables("BankAccountCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New BankAccountCalsavoDataTable(ds.Tables("BankAccountCalsavo")))
            End If
            If (Not (ds.Tables("AccountBeneficialCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AccountBeneficialCalsavoDataTable(ds.Tables("AccountBeneficialCalsavo")))
            End If
            If (Not (ds.Tables("sp_AccountbyFundProcess")) Is Nothing) Then
                MyBase.Tables.Add(New sp_AccountbyFundProcessDataTable(ds.Tables("sp_AccountbyFundProcess")))
            End If
            If (Not (ds.Tables("v_AccountClient")) Is Nothing) Then
                MyBase.Tables.Add(New v_AccountClientDataTable(ds.Tables("v_AccountClient")))
            End If
            If (Not (ds.Tables("FundClassCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FundClassCalsavoDataTable(ds.Tables("FundClassCalsavo")))
            End If
            If (Not (ds.Tables("sp_UpdateAccountDormantStatus")) Is Nothing) Then
                MyBase.Tables.Add(New sp_UpdateAccountDormantStatusDataTable(ds.Tables("sp_UpdateAccountDormantStatus")))
            End If
            If (Not (ds.Tables("FundComCategoryCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FundComCategoryCalsavoDataTable(ds.Tables("FundComCategoryCalsavo")))
            End If
            If (Not (ds.Tables("sp_EOMAccountbyFundProcess")) Is Nothing) Then
                MyBase.Tables.Add(New sp_EOMAccountbyFundProcessDataTable(ds.Tables("sp_EOMAccountbyFundProcess")))
            End If
            If (Not (ds.Tables("AccountByFundHst")) Is Nothing) Then
                MyBase.Tables.Add(New AccountByFundHstDataTable(ds.Tables("AccountByFundHst")))
            End If
            If (Not (ds.Tables("FundGrpCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FundGrpCalsavoDataTable(ds.Tables("FundGrpCalsavo")))
            End If
            If (Not (ds.Tables("FundGrpAssignCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FundGrpAssignCalsavoDataTable(ds.Tables("FundGrpAssignCalsavo")))
            End If
            If (Not (ds.Tables("FundCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New FundCalsavoDataTable(ds.Tables("FundCalsavo")))
            End If
            If (Not (ds.Tables("AccountCalsavo_Attachments")) Is Nothing) Then
                MyBase.Tables.Add(New AccountCalsavo_AttachmentsDataTable(ds.Tables("AccountCalsavo_Attachments")))
            End If
            If (Not (ds.Tables("AccountCalsavo")) Is Nothing) Then
                MyBase.Tables.Add(New AccountCalsavoDataTable(ds.Tables("AccountCalsavo")))
            End If
            If (Not (ds.Tables("AccountCalsavoHst")) Is Nothing) Then
                MyBase.Tables.Add(New AccountCalsavoHstDataTable(ds.Tables("AccountCalsavoHst")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFundCalsavoAltFundCode = CType(MyBase.Tables("FundCalsavoAltFundCode"),FundCalsavoAltFundCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundCalsavoAltFundCode) Is Nothing) Then
                Me.tableFundCalsavoAltFundCode.InitVars
            End If
        End If
        Me.tableClientView = CType(MyBase.Tables("ClientView"),ClientViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientView) Is Nothing) Then
                Me.tableClientView.InitVars
            End If
        End If
        Me.tableAccountCATCalsavo = CType(MyBase.Tables("AccountCATCalsavo"),AccountCATCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountCATCalsavo) Is Nothing) Then
                Me.tableAccountCATCalsavo.InitVars
            End If
        End If
        Me.tableJalraNexype = CType(MyBase.Tables("JalraNexype"),JalraNexypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJalraNexype) Is Nothing) Then
                Me.tableJalraNexype.InitVars
            End If
        End If
        Me.tableFundStructureCalsavo = CType(MyBase.Tables("FundStructureCalsavo"),FundStructureCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundStructureCalsavo) Is Nothing) Then
                Me.tableFundStructureCalsavo.InitVars
            End If
        End If
        Me.tableFundTypeCalsavo = CType(MyBase.Tables("FundTypeCalsavo"),FundTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundTypeCalsavo) Is Nothing) Then
                Me.tableFundTypeCalsavo.InitVars
            End If
        End If
        Me.tableTrailerComTypeCalsavo = CType(MyBase.Tables("TrailerComTypeCalsavo"),TrailerComTypeCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrailerComTypeCalsavo) Is Nothing) Then
                Me.tableTrailerComTypeCalsavo.InitVars
            End If
        End If
        Me.tableClientCalsavo = CType(MyBase.Tables("ClientCalsavo"),ClientCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientCalsavo) Is Nothing) Then
                Me.tableClientCalsavo.InitVars
            End If
        End If
        Me.tablev_AccountbyFundHstbyHistoryDate = CType(MyBase.Tables("v_AccountbyFundHstbyHistoryDate"),v_AccountbyFundHstbyHistoryDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_AccountbyFundHstbyHistoryDate) Is Nothing) Then
                Me.tablev_AccountbyFundHstbyHistoryDate.InitVars
            End If
        End If
        Me.tableSwitchGroupCalsavo = CType(MyBase.Tables("SwitchGroupCalsavo"),SwitchGroupCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSwitchGroupCalsavo) Is Nothing) Then
                Me.tableSwitchGroupCalsavo.InitVars
            End If
        End If
        Me.tableBankAccountCalsavo = CType(MyBase.Tables("BankAccountCalsavo"),BankAccountCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankAccountCalsavo) Is Nothing) Then
                Me.tableBankAccountCalsavo.InitVars
            End If
        End If
        Me.tableAccountBeneficialCalsavo = CType(MyBase.Tables("AccountBeneficialCalsavo"),AccountBeneficialCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountBeneficialCalsavo) Is Nothing) Then
                Me.tableAccountBeneficialCalsavo.InitVars
            End If
        End If
        Me.tablesp_AccountbyFundProcess = CType(MyBase.Tables("sp_AccountbyFundProcess"),sp_AccountbyFundProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_AccountbyFundProcess) Is Nothing) Then
                Me.tablesp_AccountbyFundProcess.InitVars
            End If
        End If
        Me.tablev_AccountClient = CType(MyBase.Tables("v_AccountClient"),v_AccountClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_AccountClient) Is Nothing) Then
                Me.tablev_AccountClient.InitVars
            End If
        End If
        Me.tableFundClassCalsavo = CType(MyBase.Tables("FundClassCalsavo"),FundClassCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundClassCalsavo) Is Nothing) Then
                Me.tableFundClassCalsavo.InitVars
            End If
        End If
        Me.tablesp_UpdateAccountDormantStatus = CType(MyBase.Tables("sp_UpdateAccountDormantStatus"),sp_UpdateAccountDormantStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_UpdateAccountDormantStatus) Is Nothing) Then
                Me.tablesp_UpdateAccountDormantStatus.InitVars
            End If
        End If
        Me.tableFundComCategoryCalsavo = CType(MyBase.Tables("FundComCategoryCalsavo"),FundComCategoryCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundComCategoryCalsavo) Is Nothing) Then
                Me.tableFundComCategoryCalsavo.InitVars
            End If
        End If
        Me.tablesp_EOMAccountbyFundProcess = CType(MyBase.Tables("sp_EOMAccountbyFundProcess"),sp_EOMAccountbyFundProcessDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesp_EOMAccountbyFundProcess) Is Nothing) Then
                Me.tablesp_EOMAccountbyFundProcess.InitVars
            End If
        End If
        Me.tableAccountByFundHst = CType(MyBase.Tables("AccountByFundHst"),AccountByFundHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountByFundHst) Is Nothing) Then
                Me.tableAccountByFundHst.InitVars
            End If
        End If
        Me.tableFundGrpCalsavo = CType(MyBase.Tables("FundGrpCalsavo"),FundGrpCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundGrpCalsavo) Is Nothing) Then
                Me.tableFundGrpCalsavo.InitVars
            End If
        End If
        Me.tableFundGrpAssignCalsavo = CType(MyBase.Tables("FundGrpAssignCalsavo"),FundGrpAssignCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundGrpAssignCalsavo) Is Nothing) Then
                Me.tableFundGrpAssignCalsavo.InitVars
            End If
        End If
        Me.tableFundCalsavo = CType(MyBase.Tables("FundCalsavo"),FundCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFundCalsavo) Is Nothing) Then
                Me.tableFundCalsavo.InitVars
            End If
        End If
        Me.tableAccountCalsavo_Attachments = CType(MyBase.Tables("AccountCalsavo_Attachments"),AccountCalsavo_AttachmentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountCalsavo_Attachments) Is Nothing) Then
                Me.tableAccountCalsavo_Attachments.InitVars
            End If
        End If
        Me.tableAccountCalsavo = CType(MyBase.Tables("AccountCalsavo"),AccountCalsavoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountCalsavo) Is Nothing) Then
                Me.tableAccountCalsavo.InitVars
            End If
        End If
        Me.tableAccountCalsavoHst = CType(MyBase.Tables("AccountCalsavoHst"),AccountCalsavoHstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountCalsavoHst) Is Nothing) Then
                Me.tableAccountCalsavoHst.InitVars
            End If
        End If
        Me.relationFK_ClientCalsavo_JalraNexype = Me.Relations("FK_ClientCalsavo_JalraNexype")
        Me.relationFK_AccountCalsavo_BankAccountCalsavo_BA11 = Me.Relations("FK_AccountCalsavo_BankAccountCalsavo_BA11")
        Me.relationFK_AccountByFundHst_FundCalsavo = Me.Relations("FK_AccountByFundHst_FundCalsavo")
        Me.relationFK_FundCalsavo_FundComCategoryCalsavo1 = Me.Relations("FK_FundCalsavo_FundComCategoryCalsavo1")
        Me.relationFK_AccountCalsavo1_ClientCalsavo = Me.Relations("FK_AccountCalsavo1_ClientCalsavo")
        Me.relationFK_AccountCalsavo1_ClientCalsavo1 = Me.Relations("FK_AccountCalsavo1_ClientCalsavo1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsAccount"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsAccount.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFundCalsavoAltFundCode = New FundCalsavoAltFundCodeDataTable()
        MyBase.Tables.Add(Me.tableFundCalsavoAltFundCode)
        Me.tableClientView = New ClientViewDataTable()
        MyBase.Tables.Add(Me.tableClientView)
        Me.tableAccountCATCalsavo = New AccountCATCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAccountCATCalsavo)
        Me.tableJalraNexype = New JalraNexypeDataTable()
        MyBase.Tables.Add(Me.tableJalraNexype)
        Me.tableFundStructureCalsavo = New FundStructureCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFundStructureCalsavo)
        Me.tableFundTypeCalsavo = New FundTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFundTypeCalsavo)
        Me.tableTrailerComTypeCalsavo = New TrailerComTypeCalsavoDataTable()
        MyBase.Tables.Add(Me.tableTrailerComTypeCalsavo)
        Me.tableClientCalsavo = New ClientCalsavoDataTable()
        MyBase.Tables.Add(Me.tableClientCalsavo)
        Me.tablev_AccountbyFundHstbyHistoryDate = New v_AccountbyFundHstbyHistoryDateDataTable()
        MyBase.Tables.Add(Me.tablev_AccountbyFundHstbyHistoryDate)
        Me.tableSwitchGroupCalsavo = New SwitchGroupCalsavoDataTable()
        MyBase.Tables.Add(Me.tableSwitchGroupCalsavo)
        Me.tableBankAccountCalsavo = New BankAccountCalsavoDataTable()
        MyBase.Tables.Add(Me.tableBankAccountCalsavo)
        Me.tableAccountBeneficialCalsavo = New AccountBeneficialCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAccountBeneficialCalsavo)
        Me.tablesp_AccountbyFundProcess = New sp_AccountbyFundProcessDataTable()
        MyBase.Tables.Add(Me.tablesp_AccountbyFundProcess)
        Me.tablev_AccountClient = New v_AccountClientDataTable()
        MyBase.Tables.Add(Me.tablev_AccountClient)
        Me.tableFundClassCalsavo = New FundClassCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFundClassCalsavo)
        Me.tablesp_UpdateAccountDormantStatus = New sp_UpdateAccountDormantStatusDataTable()
        MyBase.Tables.Add(Me.tablesp_UpdateAccountDormantStatus)
        Me.tableFundComCategoryCalsavo = New FundComCategoryCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFundComCategoryCalsavo)
        Me.tablesp_EOMAccountbyFundProcess = New sp_EOMAccountbyFundProcessDataTable()
        MyBase.Tables.Add(Me.tablesp_EOMAccountbyFundProcess)
        Me.tableAccountByFundHst = New AccountByFundHstDataTable()
        MyBase.Tables.Add(Me.tableAccountByFundHst)
        Me.tableFundGrpCalsavo = New FundGrpCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFundGrpCalsavo)
        Me.tableFundGrpAssignCalsavo = New FundGrpAssignCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFundGrpAssignCalsavo)
        Me.tableFundCalsavo = New FundCalsavoDataTable()
        MyBase.Tables.Add(Me.tableFundCalsavo)
        Me.tableAccountCalsavo_Attachments = New AccountCalsavo_AttachmentsDataTable()
        MyBase.Tables.Add(Me.tableAccountCalsavo_Attachments)
        Me.tableAccountCalsavo = New AccountCalsavoDataTable()
        MyBase.Tables.Add(Me.tableAccountCalsavo)
        Me.tableAccountCalsavoHst = New AccountCalsavoHstDataTable()
        MyBase.Tables.Add(Me.tableAccountCalsavoHst)
        Me.relationFK_ClientCalsavo_JalraNexype = New Global.System.Data.DataRelation("FK_ClientCalsavo_JalraNexype", New Global.System.Data.DataColumn() {Me.tableJalraNexype.qJalraNexypeColumn}, New Global.System.Data.DataColumn() {Me.tableClientCalsavo.qJalraNexypeColumn}, false)
        Me.Relations.Add(Me.relationFK_ClientCalsavo_JalraNexype)
        Me.relationFK_AccountCalsavo_BankAccountCalsavo_BA11 = New Global.System.Data.DataRelation("FK_AccountCalsavo_BankAccountCalsavo_BA11", New Global.System.Data.DataColumn() {Me.tableBankAccountCalsavo.qBankAccountColumn}, New Global.System.Data.DataColumn() {Me.tablev_AccountClient.BankAccountNoColumn}, false)
        Me.Relations.Add(Me.relationFK_AccountCalsavo_BankAccountCalsavo_BA11)
        Me.relationFK_AccountByFundHst_FundCalsavo = New Global.System.Data.DataRelation("FK_AccountByFundHst_FundCalsavo", New Global.System.Data.DataColumn() {Me.tableFundCalsavo.qFundCodeColumn}, New Global.System.Data.DataColumn() {Me.tableAccountByFundHst.qFundCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AccountByFundHst_FundCalsavo)
        Me.relationFK_FundCalsavo_FundComCategoryCalsavo1 = New Global.System.Data.DataRelation("FK_FundCalsavo_FundComCategoryCalsavo1", New Global.System.Data.DataColumn() {Me.tableFundComCategoryCalsavo.qFundComCategoryColumn}, New Global.System.Data.DataColumn() {Me.tableFundCalsavo.qFundComCategoryColumn}, false)
        Me.Relations.Add(Me.relationFK_FundCalsavo_FundComCategoryCalsavo1)
        Me.relationFK_AccountCalsavo1_ClientCalsavo = New Global.System.Data.DataRelation("FK_AccountCalsavo1_ClientCalsavo", New Global.System.Data.DataColumn() {Me.tableClientCalsavo.qClientCodeColumn}, New Global.System.Data.DataColumn() {Me.tableAccountCalsavo.qClientCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AccountCalsavo1_ClientCalsavo)
        Me.relationFK_AccountCalsavo1_ClientCalsavo1 = New Global.System.Data.DataRelation("FK_AccountCalsavo1_ClientCalsavo1", New Global.System.Data.DataColumn() {Me.tableClientCalsavo.qClientCodeColumn}, New Global.System.Data.DataColumn() {Me.tableAccountCalsavo.qClientAddressCodeColumn}, false)
        Me.Relations.Add(Me.relationFK_AccountCalsavo1_ClientCalsavo1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundCalsavoAltFundCode() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeClientView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAccountCATCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeJalraNexype() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundStructureCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTrailerComTypeCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeClientCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializev_AccountbyFundHstbyHistoryDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSwitchGroupCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBankAccountCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAccountBeneficialCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_AccountbyFundProcess() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializev_AccountClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundClassCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_UpdateAccountDormantStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundComCategoryCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializesp_EOMAccountbyFundProcess() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAccountByFundHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundGrpCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundGrpAssignCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeFundCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAccountCalsavo_Attachments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAccountCalsavo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAccountCalsavoHst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsAccount = New dsAccount()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FundCalsavoAltFundCodeDataTable
        Inherits Global.System.Data.TypedTableBase(Of FundCalsavoAltFundCodeRow)
        
        Private columnAltFundCode As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FundCalsavoAltFundCodeRowChanging As FundCalsavoAltFundCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FundCalsavoAltFundCodeRowChanged As FundCalsavoAltFundCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FundCalsavoAltFundCodeRowDeleting As FundCalsavoAltFundCodeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FundCalsavoAltFundCodeRowDeleted As FundCalsavoAltFundCodeRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
