Imports System.Security.Cryptography
Imports System.Text
Imports CalteNia
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

''' <summary>
''' The program's shared helpers: lookups (QuickCMBLoad, SetCMB, QuickDTColumn), the global
''' variables of MdlGlobalVariable, the home dashboard and the main window.
''' </summary>
Public Module MainModule

    ''' <summary>
    ''' The main window, for screens that report progress on its status bar (PBStatus, PBDesc).
    ''' </summary>
    Public ReadOnly Property FormMainInstance As FormUnitRegMain
        Get
            Return My.Forms.FormUnitRegMain
        End Get
    End Property

    ''' <summary>
    ''' Fills a lookup from the server for one of the program's lookup keys. The key names the
    ''' table and its columns (key column first); v_sKey is what the user typed, v_sCriteria a
    ''' filter (for STATESDF the country). Captions replace the default ones; the two indexes pick
    ''' the value and display columns; v_bAddAll puts an "ALL" row first.
    ''' </summary>
    Public Sub QuickCMBLoad(ByVal sLookupKey As String, ByVal v_ObjCmb As LookUpEdit, ByVal v_sKey As String,
                            Optional ByVal v_sCriteria As String = Nothing, Optional ByVal v_sFieldList As String = Nothing,
                            Optional ByVal v_sCaptionList As String = Nothing, Optional ByVal v_sWidthList As String = Nothing,
                            Optional ByVal v_iValueCol As Integer = 0, Optional ByVal v_iDisplayCol As Integer = 0,
                            Optional ByVal v_bAddAll As Boolean = False)
        Dim sTable As String
        Dim sFields As String
        Dim sCaptions As String
        Select Case UCase(sLookupKey)
            Case "CLIENTSDF" : sTable = "ClientCalsavo" : sFields = "qClientCode|Surname|Firstname" : sCaptions = "Client Code|Surname|First Name"
            Case "AGENTSDF" : sTable = "AgentCalsavo" : sFields = "qAgentCode|AgentName" : sCaptions = "Agent Code|Agent Name"
            Case "AGENTGROUPSDF" : sTable = "AgentGroupCalsavo" : sFields = "qAgentGroupCode|Description" : sCaptions = "Agent Group|Description"
            Case "FUNDSDF" : sTable = "FundCalsavo" : sFields = "qFundCode|FundName" : sCaptions = "Fund Code|Fund Name"
            Case "FUNDGRPSDF" : sTable = "FundGrpCalsavo" : sFields = "qFundGrpCode|Description" : sCaptions = "Fund Group|Description"
            Case "ACCOUNTSDF", "ACCOUNTCODE" : sTable = "AccountCalsavo" : sFields = "qAccountCode|AccountName" : sCaptions = "Account Code|Account Name"
            Case "ACCOUNTCAT" : sTable = "AccountCATCalsavo" : sFields = "AccountCAT|Description" : sCaptions = "Account CAT|Description"
            Case "AGENTCOMMCAT" : sTable = "AgentComCategoryCalsavo" : sFields = "qAgentComCategory|Description" : sCaptions = "Agent Comm. Category|Description"
            Case "FUNDCOMMCAT" : sTable = "FundComCategoryCalsavo" : sFields = "qFundComCategory|Description" : sCaptions = "Fund Comm. Category|Description"
            Case "ATTRIBUTE" : sTable = "AttributeCalsavo" : sFields = "Attribute|Description" : sCaptions = "Attribute|Description"
            Case "ATTRIBUTECODE" : sTable = "AttributeCodeCalsavo" : sFields = "AttributeCode|AttributeCodeType" : sCaptions = "Attribute Code|Type"
            Case "CURRENCYSDF" : sTable = "CurrencyCalsavo" : sFields = "qCurrCode|CurrencyDesc" : sCaptions = "Currency|Description"
            Case "COUNTRYSDF" : sTable = "CountryCalsavo" : sFields = "qCountryID|CountryName" : sCaptions = "Country|Country Name"
            Case "STATESDF"
                sTable = "StateCalsavo" : sFields = "qStateID|StateName" : sCaptions = "State|State Name"
                v_sCriteria = "qCountryID = '" & Replace(v_sCriteria, "'", "''") & "'"
            Case "COMPANYSDF" : sTable = "aaAAACompanyCalsavo" : sFields = "qCompanyID|CompanyName" : sCaptions = "Company ID|Company Name"
            Case "FUNDCLASSSDF" : sTable = "FundClassCalsavo" : sFields = "qFundClassCode|FundClassDesc" : sCaptions = "Fund Class|Description"
            Case "FUNDTYPESDF" : sTable = "FundTypeCalsavo" : sFields = "qFundType|FundTypeDesc" : sCaptions = "Fund Type|Description"
            Case "FUNDSTRUCTURESDF" : sTable = "FundStructureCalsavo" : sFields = "qFundStructure|Description" : sCaptions = "Fund Structure|Description"
            Case "COUNTERPARTYSDF" : sTable = "CounterPartyCalsavo" : sFields = "qCPCode|CPName" : sCaptions = "Counter Party|Name"
            Case "BANKACCOUNT", "BANKACCOUNTSDF" : sTable = "BankAccountCalsavo" : sFields = "qBankAccount|BankAccName" : sCaptions = "Bank Account|Account Name"
            Case "BENCHMARKSDF" : sTable = "BenchMarkCalsavo" : sFields = "Benchmark|Description" : sCaptions = "Benchmark|Description"
            Case "SWITCHGROUPSDF" : sTable = "SwitchGroupCalsavo" : sFields = "qSwitchGroup|SwitchFee|MaxSwitchCount" : sCaptions = "Switch Group|Switch Fee|Max Switch Count"
            Case "TAXCODESDF" : sTable = "" : sFields = "qTaxCode" : sCaptions = "Tax Code"
            Case "PROCESSSSEQUENCE" : sTable = "ProcessSequenceCalsavo" : sFields = "qScriptID|Sequence|RootScript" : sCaptions = "Script|Sequence|Root Script"
            Case "CAMPAIGNSDF" : sTable = "CampaignCalsavo" : sFields = "qCampaignCode|StartDate|EndDate" : sCaptions = "Campaign|Start Date|End Date"
            Case "CHARGECODESDF" : sTable = "ChargeCodeCalsavo" : sFields = "qChargeCode|Description" : sCaptions = "Charge Code|Description"
            Case "JALRANEXYPE" : sTable = "JalraNexype" : sFields = "qJalraNexype|Description" : sCaptions = "Client Type|Description"
            Case "PLANSDF" : sTable = "PlanCalsavo" : sFields = "qPlanCode|Description" : sCaptions = "Plan|Description"
            Case "TRANCODE" : sTable = "TransactionCodeCalsavo" : sFields = "qTrnCode|TrnDesc" : sCaptions = "Transaction Code|Description"
            Case Else
                Throw New ArgumentException("Unknown lookup: " & sLookupKey)
        End Select
        If v_sFieldList IsNot Nothing Then sFields = v_sFieldList
        If v_sCaptionList IsNot Nothing Then sCaptions = v_sCaptionList
        If v_sWidthList Is Nothing Then v_sWidthList = String.Join("|", sFields.Split("|"c).Select(Function(f, i) If(i = 0, "100", "200")))

        Dim dt As DataTable
        If sTable = "" Then
            ' The tax codes are those the program reads GST rates by (g_dGSTRate): UPF on buying, USF
            ' on selling, switching and transferring, COMM on commission; a code needs no rate to be listed.
            dt = QuickDTColumn(New DataTable, sFields)
            For Each sCode As String In {"UPF", "USF", "COMM"}
                dt.Rows.Add(sCode)
            Next
        Else
            dt = URServices.UtilitiesService.GetLookUpData(sFields, sTable, v_sKey, v_sCriteria, Nothing, Nothing)
        End If
        If v_bAddAll Then
            Dim dr As DataRow = dt.NewRow
            For i As Integer = 0 To Math.Min(1, dt.Columns.Count - 1)
                dr(i) = "ALL"
            Next
            dt.Rows.InsertAt(dr, 0)
        End If
        SetCMB(v_ObjCmb, dt, sFields, sCaptions, v_sWidthList, v_iValueCol, v_iDisplayCol)
    End Sub

    ''' <summary>
    ''' Binds a lookup (LookUpEdit or its RepositoryItemLookUpEdit) to dt: one column per field,
    ''' captioned and sized from the lists; fields past the captions stay hidden. The indexes pick
    ''' the value and display fields.
    ''' </summary>
    Public Sub SetCMB(ByVal v_Obj As Object, ByVal dt As DataTable, ByVal sFieldList As String, ByVal sCaptionList As String,
                      ByVal sWidthList As String, Optional ByVal v_iValueCol As Integer = 0, Optional ByVal v_iDisplayCol As Integer = 0)
        Dim p As RepositoryItemLookUpEdit
        If TypeOf v_Obj Is RepositoryItemLookUpEdit Then
            p = v_Obj
        Else
            p = CType(v_Obj, LookUpEdit).Properties
        End If
        Dim fields() As String = sFieldList.Split("|"c)
        Dim captions() As String = sCaptionList.Split("|"c)
        Dim widths() As String = sWidthList.Split("|"c)
        p.Columns.Clear()
        For i As Integer = 0 To fields.Length - 1
            Dim col As New DevExpress.XtraEditors.Controls.LookUpColumnInfo(fields(i), If(i < captions.Length, captions(i), fields(i)), If(i < widths.Length AndAlso IsNumeric(widths(i)), CInt(widths(i)), 100))
            col.Visible = i < captions.Length
            p.Columns.Add(col)
        Next
        p.DataSource = dt
        p.ValueMember = fields(v_iValueCol)
        p.DisplayMember = fields(v_iDisplayCol)
    End Sub

    ''' <summary>
    ''' Adds one column per name in "a|b|c" to dt and returns it.
    ''' </summary>
    Public Function QuickDTColumn(ByVal dt As DataTable, ByVal sColumns As String) As DataTable
        For Each sCol As String In sColumns.Split("|"c)
            dt.Columns.Add(sCol)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Reloads the g_* globals of MdlGlobalVariable from the server's GlobalCalsavo row.
    ''' </summary>
    Public Sub UpdateGlobalVariable()
        Dim dr As DataRow = URServices.UtilitiesService.GlobalData()(0)
        g_CurrentCompanyID = dr("qCompanyID")
        g_dtBizDate = dr("BizDate")
        g_MonthClosingDay = dr("MthEndCloseDay")
        g_CurrSequence = dr("CurrSequence")
        g_EODLock = dr("EODLock")
        If Not dr.IsNull("LstBizDate") Then g_dtLstBizDate = dr("LstBizDate")
        If Not dr.IsNull("CurrCloseSequence") Then g_CurrCloseSequence = dr("CurrCloseSequence")
        If Not dr.IsNull("CloseDate") Then g_CurrCloseDate = dr("CloseDate")
        If Not dr.IsNull("RptPathStr") Then g_CrystalReportPath = dr("RptPathStr")
    End Sub

    ''' <summary>
    ''' Refreshes the home dashboard (UcHomeMain) on FormHome.
    ''' </summary>
    Public Sub UpdateDashBoard()
        Try
            For i As Integer = 0 To FormHome.XtcHome.TabPages.Count - 1
                For Each c As Control In FormHome.XtcHome.TabPages(i).Controls
                    If TypeOf c Is UcHomeMain Then CType(c, UcHomeMain).RefreshMain()
                Next
            Next
        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' AES-256 with a key hashed from v_sKey; the result is Base64 of the random IV followed by
    ''' the cipher text.
    ''' </summary>
    Public Function EncryptString(ByVal v_sPlain As String, ByVal v_sKey As String) As String
        Using oAes As Aes = Aes.Create()
            oAes.Key = DeriveKey(v_sKey)
            oAes.GenerateIV()
            Using enc As ICryptoTransform = oAes.CreateEncryptor()
                Dim plain() As Byte = Encoding.UTF8.GetBytes(v_sPlain)
                Dim cipher() As Byte = enc.TransformFinalBlock(plain, 0, plain.Length)
                Return Convert.ToBase64String(oAes.IV.Concat(cipher).ToArray())
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Reverses EncryptString with the same key; an empty value stays empty.
    ''' </summary>
    Public Function DecryptString(ByVal v_sCipher As String, ByVal v_sKey As String) As String
        If String.IsNullOrEmpty(v_sCipher) Then Return ""
        Dim data() As Byte = Convert.FromBase64String(v_sCipher)
        Using oAes As Aes = Aes.Create()
            oAes.Key = DeriveKey(v_sKey)
            oAes.IV = data.Take(16).ToArray()
            Using dec As ICryptoTransform = oAes.CreateDecryptor()
                Return Encoding.UTF8.GetString(dec.TransformFinalBlock(data, 16, data.Length - 16))
            End Using
        End Using
    End Function

    Private Function DeriveKey(ByVal v_sKey As String) As Byte()
        Using sha As SHA256 = SHA256.Create()
            Return sha.ComputeHash(Encoding.UTF8.GetBytes(If(v_sKey, "")))
        End Using
    End Function

End Module
