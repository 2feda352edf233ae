' The proxies of this namespace name dsGeneralCALSAVO here. The one typed dataset is
' CalteNia.RS_GeneralService.dsGeneralCALSAVO (the program uses that one); this name inherits it,
' so RS_UtilitiesService.dsGeneralCALSAVO.XxxDataTable is that class's own table type, and the tables pass
' between the general and the other proxies without conversion.
Option Strict Off
Option Explicit On

Namespace RS_UtilitiesService
    Public Class dsGeneralCALSAVO
        Inherits Global.CalteNia.RS_GeneralService.dsGeneralCALSAVO
    End Class
End Namespace
