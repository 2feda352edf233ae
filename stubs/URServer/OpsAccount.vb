' Part of the stand-in for the application server (URServer): AccountingService operations of the
' account and client screens (issue 11) whose names the generic rule does not read.
Partial Public Module AccountOps

    ''' <summary>The attachments stored for an account.</summary>
    Public Function AccountCalsavoAttachments_Get(ByVal c As OpCall) As Object
        Return Store.Fill(CType(c.NewResult(), DataTable), "qAccountCode = @p0 COLLATE NOCASE", c.Str("qAccountCode"))
    End Function

    ''' <summary>Applies the attachment rows sent (added, changed, removed).</summary>
    Public Function AccountCalsavoAttachments_Update(ByVal c As OpCall) As Object
        Handlers.ApplyRows(c.Table())
        Return Nothing
    End Function

End Module
