Imports CalteNia

' The listing screens of the fund and money static data (UcHomeCALSAVOListing): each names its
' table, the columns it shows (key first) and the dialog that adds or edits a record.

Public Class UcHomeCALSAVOFundClass
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        MyBase.New("Fund Class CALSAVO", "FundClassCalsavo", "qFundClassCode|FundClassDesc|LastKeyInDate|LastKeyInBy", "Fund Class Code|Description|Last Key In Date|Last Key In By")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOFundClass
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOFundClass).setCode(CStr(v_Row(m_Key)))
    End Function
End Class

Public Class UcHomeCALSAVOFundStructure
    Inherits UcHomeCALSAVOListing
    Public Sub New()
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
        MyBase.New("Tax Rate CALSAVO", "aaAAATaxRateCalsavo", "qTaxCode|EffectiveDate|Rate|Fix|KeyInDate|KeyInBy", "Tax Code|Effective Date|Rate|Fix Amount|Key In Date|Key In By", "EffectiveDate")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dim frm As New FormCALSAVOTaxRate
        If v_Row Is Nothing Then
            frm.setCode(CDate(dtpValueDate.EditValue), "")
        Else
            frm.setCode(CDate(v_Row("EffectiveDate")), CStr(v_Row(m_Key)))
        End If
        Return frm
    End Function
    Protected Overrides Sub DeleteRow(ByVal v_Row As DataRow)
        Dim dt As RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoDataTable = URServices.GeneralService.GetTaxRateDateByTaxCodeNEffectiveDate(CDate(v_Row("EffectiveDate")), CStr(v_Row(m_Key)))
        For Each dr As RS_GeneralService.dsGeneralCALSAVO.aaAAATaxRateCalsavoRow In dt
            dr.Delete()
        Next
        URServices.GeneralService.UpdateTaxRateCalsavo(dt)
    End Sub
End Class

''' <summary>Fund groups (FormCALSAVOFundGrp); Assign Funds opens FormFundGrpAssign for the focused group.</summary>
Public Class UcHomeCALSAVOFundGrp
    Inherits UcHomeCALSAVOListing
    Friend WithEvents BtnAssign As New System.Windows.Forms.ToolStripButton With {.Name = "BtnAssign", .Text = "Assign Funds", .ToolTipText = "Assign Funds To Selected Group"}
    Public Sub New()
        MyBase.New("Fund Group CALSAVO", "FundGrpCalsavo", "qFundGrpCode|Description|LastKeyInDate|LastKeyInBy", "Fund Group|Description|Last Key In Date|Last Key In By")
        ToolStrip.Items.Add(BtnAssign)
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dialog = New FormCALSAVOFundGrp
        If v_Row IsNot Nothing Then CType(Dialog, FormCALSAVOFundGrp).setCode(CStr(v_Row(m_Key)))
    End Function
    Private Sub BtnAssign_Click(sender As Object, e As EventArgs) Handles BtnAssign.Click
        Try
            If GridView1.FocusedRowHandle > -1 Then
                Dim frm As New FormFundGrpAssign
                frm.setCode(CStr(GridView1.GetDataRow(GridView1.FocusedRowHandle)(m_Key)))
                frm.ShowDialog()
            End If
        Catch ex As Exception
            If Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.ExceptionPolicy.HandleException(ex, "PresentationPolicy") Then Throw
        End Try
    End Sub
End Class

''' <summary>Unit prices by fund and value date (From/To), edited through FormCALSAVOFundPrice.</summary>
Public Class UcHomeCALSAVOFundPrice
    Inherits UcHomeCALSAVOListing
    Public Sub New()
        MyBase.New("Fund Price", "UnitPricesTrn", "qFundCode|ValueDate|UnitPrice|LastKeyInDate|LastKeyInBy", "Fund Code|Value Date|Unit Price|Last Key In Date|Last Key In By", "ValueDate")
    End Sub
    Protected Overrides Function Dialog(ByVal v_Row As DataRow) As Form
        Dim frm As New FormCALSAVOFundPrice
        If v_Row Is Nothing Then
            frm.setCode(CDate(dtpValueDate.EditValue), "")
        Else
            frm.setCode(CDate(v_Row("ValueDate")), CStr(v_Row(m_Key)))
        End If
        Return frm
    End Function
    Protected Overrides Sub DeleteRow(ByVal v_Row As DataRow)
        Dim dt As RS_TransactionService.dsTransaction.UnitPricesTrnDataTable = URServices.TransactionService.GetUnitPricesTrnbyFundValuedate(CStr(v_Row(m_Key)), CDate(v_Row("ValueDate")))
        For Each dr As DataRow In dt.Rows
            dr.Delete()
        Next
        URServices.TransactionService.UpdateUnitPrices(dt)
    End Sub
End Class
