Partial Class UcHomeMultiApproval
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
