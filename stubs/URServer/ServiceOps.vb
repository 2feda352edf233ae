' Part of the stand-in for the application server (URServer): the modules of the services whose
' operations with rules of their own are written beside the screens that call them (Ops*.vb).
Partial Public Module AccountOps
End Module

Partial Public Module TransactionOps
End Module

Partial Public Module ProcessingOps
End Module

Partial Public Module ReportingOps
End Module
