Partial Class UcHomeIncomeDistributionEvent
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
