' Stand-in for RiskkControls.RiskkLookUpEdit (the maker's other lookup editor). Its callers use it
' exactly as FendarenLookUpEdit (a DevExpress LookUpEdit plus SetMyValue), so it is built on that
' stand-in.

Namespace RiskkControls

    Public Class RiskkLookUpEdit
        Inherits FendarenControls.FendarenLookUpEdit
    End Class

End Namespace
