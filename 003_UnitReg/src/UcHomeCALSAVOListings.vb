Imports CalteNia

' The listing screens of static data (UcHomeCALSAVOListing): each names its table, the columns
' it shows (key first) and the dialog that adds or edits a record.

Public Class UcHomeCALSAVOFundClass
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' Four fields and four captions: the base adds one grid column per field and reads
        ' Captions(i) for each one, so both lists need the same count and order, and the first
        ' field, qFundClassCode, becomes m_Key.
        MyBase.New("Fund Class CALSAVO", "FundClassCalsavo", "qFundClassCode|FundClassDesc|LastKeyInDate|LastKeyInBy", "Fund Class Code|Description|Last Key In Date|Last Key In By")
    End Sub
    ''' <summary>
    ''' Overrides the base Dialog, which returns Nothing; the base's ShowDialogFor calls ShowDialog
    ''' on the result and then Dispose, so each listing that uses New or Edit needs an override that
    ''' returns a form.
    ''' </summary>
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        ' Assigning to the function name sets the return value; a fresh form is built on each
        ' call, and the base disposes of it once ShowDialog returns.
        Dialog = New FormCALSAVOFundClass
        ' For Edit, the focused row's key column value goes to setCode; for New, v_Row is Nothing
        ' and the form is returned as it was built.
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOFundClass).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOFundStructure
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The key is qFundStructure, so the base DeleteRow passes the focused row's qFundStructure
        ' value to DeleteTableRow for the table FundStructureCalsavo.
        MyBase.New("Fund Structure CALSAVO", "FundStructureCalsavo", "qFundStructure|Description|LastKeyInDate|LastKeyInBy", "Fund Structure|Description|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOFundStructure
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOFundStructure).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOFundType
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' With no fifth argument, the base keeps the From/To panel hidden and lists every row the
        ' search returns.
        MyBase.New("Fund Type CALSAVO", "FundTypeCalsavo", "qFundType|FundTypeDesc|LastKeyInDate|LastKeyInBy", "Fund Type|Description|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOFundType
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOFundType).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOFundCommissionCategory
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The table name FundComCategoryCalsavo is passed unchanged to GetALLColDT and
        ' DeleteTableRow; the grid caption is the shortened "Fund Comm. Category".
        MyBase.New("Fund Commission Category CALSAVO", "FundComCategoryCalsavo", "qFundComCategory|Description|LastKeyInDate|LastKeyInBy", "Fund Comm. Category|Description|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOFundCommissionCategory
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOFundCommissionCategory).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOBenchMark
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' Here the key column is Benchmark, with no q prefix; m_Key is simply the first field in
        ' the list, whatever its name.
        MyBase.New("Benchmark CALSAVO", "BenchMarkCalsavo", "Benchmark|Description|LastKeyInDate|LastKeyInBy", "Benchmark|Description|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOBenchMark
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOBenchMark).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOCurrency
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The header "Currency CALSAVO" loses " CALSAVO" in the base, so the description reads
        ' "Currency Details Maintenance Screen".
        MyBase.New("Currency CALSAVO", "CurrencyCalsavo", "qCurrCode|CurrencyDesc|LastKeyInDate|LastKeyInBy", "Currency Code|Description|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOCurrency
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOCurrency).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

''' <summary>Tax rates by effective date (From/To), edited through FormCALSAVOTaxRate.</summary>
Public Class UcHomeCALSAVOTaxRate
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The fifth argument names EffectiveDate as the date field, so the base shows the From/To
        ' panel, starts both dates at g_dtBizDate, and after each load drops rows whose
        ' EffectiveDate falls outside that range.
        MyBase.New("Tax Rate CALSAVO", "aaAAATaxRateCalsavo", "qTaxCode|EffectiveDate|Rate|Fix|KeyInDate|KeyInBy", "Tax Code|Effective Date|Rate|Fix Amount|Key In Date|Key In By", "EffectiveDate")
    End Sub
    ''' <summary>
    ''' A rate is identified by its effective date together with its tax code, the same pair
    ''' DeleteRow uses, so both go to setCode rather than the key alone.
    ''' </summary>
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dim frm As New FormCALSAVOTaxRate
        If v_Row Is Nothing Then
            ' A new rate starts from the From date; dtpValueDate holds a value because the base
            ' constructor filled it when the date field was given.
            frm.setCode(CDate(dtpValueDate.EditValue), "")
        Else
            frm.setCode(CDate(v_Row("EffectiveDate")), CStr(v_Row(m_Key)))
        End If
        Return frm
    End Function
    Protected Overrides Sub DeleteRow(ByVal v_Row As DataRow)
        ' Unlike the base, which passes only the key to DeleteTableRow, this fetches the rows that
        ' match both the effective date and the tax code.
        Dim dt As RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable = URServices.GeneralService.GetTaxRateDateByTaxCodeNEffectiveDate(CDate(v_Row("EffectiveDate")), CStr(v_Row(m_Key)))
        For Each dr As RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoRow In dt
            ' Delete marks each row with RowState Deleted and keeps it in the table for the update
            ' call; if nothing matched, the table is empty and the loop does nothing.
            dr.Delete()
        Next
        URServices.GeneralService.UpdateTaxRateCalsavo(dt)
    End Sub
End Class

''' <summary>Fund groups (FormCALSAVOFundGrp); Assign Funds opens FormFundGrpAssign for the focused group.</summary>
Public Class UcHomeCALSAVOFundGrp
    Inherits UcHomeCALSAVOListing
    ''' <summary>
    ''' Declared WithEvents so that the Handles clause of BtnAssign_Click binds; the field is
    ''' initialised after MyBase.New returns, so it exists when the constructor body adds it.
    ''' </summary>
    Friend WithEvents BtnAssign As New System.Windows.Forms.ToolStripButton With {.Name = "BtnAssign", .Text = "Assign Funds", .ToolTipText = "Assign Funds To Selected Group"}
    Public Sub New()
        MyBase.New("Fund Group CALSAVO", "FundGrpCalsavo", "qFundGrpCode|Description|LastKeyInDate|LastKeyInBy", "Fund Group|Description|Last Key In Date|Last Key In By")
        ' ToolStrip belongs to the base control and exists only after MyBase.New has run
        ' InitializeComponent, which is why this line follows that call.
        ToolStrip.Items.Add(BtnAssign)
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOFundGrp
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOFundGrp).setCode(CStr(v_Row(m_Key)))
    End Function
    Private Sub BtnAssign_Click(sender As Object, e As EventArgs) Handles BtnAssign.Click
        Try
            ' A negative focused handle means no data row is focused, so no form opens.
            If GridView1.FocusedRowHandle > -1 Then
                Dim frm As New FormFundGrpAssign
                ' The focused group's key value is read straight from its DataRow and passed to
                ' the assign form.
                frm.setCode(CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle)(m_Key)))
                frm.ShowDialog()
                ' Unlike ShowDialogFor, no LoadGrid follows, so the listing keeps its current
                ' rows.
                frm.Dispose()
            End If
        Catch ex As Exception
            ' The same PresentationPolicy handling as the base handlers: the exception is rethrown
            ' only when the policy says so.
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class

''' <summary>Unit prices by fund and value date (From/To), edited through FormCALSAVOFundPrice.</summary>
Public Class UcHomeCALSAVOFundPrice
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The header has no " CALSAVO", so the base's Replace leaves it unchanged and the
        ' description reads "Fund Price Details Maintenance Screen"; ValueDate drives the From/To
        ' filter.
        MyBase.New("Fund Price", "UnitPricesTrn", "qFundCode|ValueDate|UnitPrice|LastKeyInDate|LastKeyInBy", "Fund Code|Value Date|Unit Price|Last Key In Date|Last Key In By", "ValueDate")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dim frm As New FormCALSAVOFundPrice
        If v_Row Is Nothing Then
            ' A new price starts on the From date; an edit passes the row's value date and fund
            ' code.
            frm.setCode(CDate(dtpValueDate.EditValue), "")
        Else
            frm.setCode(CDate(v_Row("ValueDate")), CStr(v_Row(m_Key)))
        End If
        Return frm
    End Function
    Protected Overrides Sub DeleteRow(ByVal v_Row As DataRow)
        ' Only the rows for this fund on this value date are fetched, so other dates of the same
        ' fund stay untouched.
        Dim dt As RS_TransactionService.dsTransaction.UnitPricesTrnDataTable = URServices.TransactionService.GetUnitPricesTrnbyFundValuedate(CStr(v_Row(m_Key)), CDate(v_Row("ValueDate")))
        For Each dr As DataRow In dt.Rows
            ' Delete only marks each row, and UpdateUnitPrices then receives the table with those
            ' rows in Deleted state.
            dr.Delete()
        Next
        URServices.TransactionService.UpdateUnitPrices(dt)
    End Sub
End Class

Public Class UcHomeCALSAVOCampaign
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' StartDate and EndDate are plain columns here; with no date field given, no From/To
        ' filter applies to them.
        MyBase.New("Campaign CALSAVO", "CampaignCalsavo", "qCampaignCode|AccountCAT|StartDate|EndDate|upfrontRate|CommissionRate|LastKeyInDate|LastKeyInBy", "Campaign Code|Account CAT|Start Date|End Date|Upfront Rate|Commission Rate|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOCampaign
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOCampaign).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOChargeCode
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' Seven fields, so seven grid columns; the base sets VisibleIndex from each field's place
        ' in this list.
        MyBase.New("Charge Code CALSAVO", "ChargeCodeCalsavo", "qChargeCode|Description|CalcBasis|Minimum|Maximum|LastKeyInDate|LastKeyInBy", "Charge Code|Description|Calc. Basis|Minimum|Maximum|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOChargeCode
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOChargeCode).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeGlobal
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' Ten fields and ten captions in matching order; "Global CALSAVO" becomes "Global Details
        ' Maintenance Screen" in the description.
        MyBase.New("Global CALSAVO", "GlobalCalsavo", "qCompanyID|Description|BizDate|CurrSequence|EODLock|CloseDate|CurrCloseSequence|MthEndCloseDay|KeyInDate|KeyInBy", "Company ID|Description|Business Date|Current Sequence|EOD Lock|Close Date|Close Sequence|Month End Close Day|Key In Date|Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormGlobal
        If v_Row IsNot Nothing Then CType(Dialog, FormGlobal).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOClient
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        MyBase.New("Client CALSAVO", "ClientCalsavo", "qClientCode|Surname|Firstname|ICNumber|LastKeyInDate|LastKeyInBy", "Client Code|Surname|First Name|IC Number|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        ' FormCALSAVOClient is built with the argument 0, and the cast then reaches setCode on
        ' that same instance.
        Dialog = New FormCALSAVOClient(0)
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOClient).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOJalraNexype
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' The table JalraNexype has no Calsavo suffix and is used exactly as given.
        MyBase.New("Client Type CALSAVO", "JalraNexype", "qJalraNexype|Description|LastKeyInDate|LastKeyInBy", "Client Type|Description|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOJalraNexype
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOJalraNexype).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UCHomeCALSAVOSubAgentType
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' Only two fields, so the grid has two columns; the key SubAgentType has no q prefix.
        MyBase.New("Sub Agent Type CALSAVO", "SubAgentTypeCalsavo", "SubAgentType|Description", "Sub Agent Type|Description")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOSubAgentType
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOSubAgentType).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

''' <summary>Override rates by agent commission category, master and sub rank (the three make its key).</summary>
Public Class UcHomeCALSAVOCommissionRelationship
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        ' qAgentComCategory comes first and so becomes m_Key, but it does not identify a row
        ' alone, so Dialog, RowName and DeleteRow are all overridden to use the two ranks as well.
        MyBase.New("Commission Relationship CALSAVO", "CommRelationshipCalsavo", "qAgentComCategory|MasterRank|SubRank|OvrRate", "Agent Comm Category|Master Rank|Sub Rank|Override Rate")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dim frm As New FormCALSAVOCommissionRelationship
        ' setCode receives the three column values as Objects, without CStr.
        If v_Row IsNot Nothing Then frm.setCode(v_Row("qAgentComCategory"), v_Row("MasterRank"), v_Row("SubRank"))
        Return frm
    End Function
    Protected Overrides Function RowName(ByVal v_Row As DataRow) As String
        ' A row with category A, master rank 2 and sub rank 1 gives "Confirm Delete A - Master
        ' Rank: 2 - Sub Rank: 1?"; & turns the numbers into text.
        Return v_Row("qAgentComCategory") & " - Master Rank: " & v_Row("MasterRank") & " - Sub Rank: " & v_Row("SubRank")
    End Function
    Protected Overrides Sub DeleteRow(ByVal v_Row As DataRow)
        ' The category is the key argument and the ranks form the extra condition; Val makes each
        ' rank a number, e.g. "MasterRank=2 AND SubRank=1".
        URServices.UtilitiesService.DeleteTableRow("CommRelationshipCalsavo", "qAgentComCategory", CStr(v_Row("qAgentComCategory")), "MasterRank=" & Val(v_Row("MasterRank")) & " AND SubRank=" & Val(v_Row("SubRank")))
    End Sub
End Class
