Imports System.IdentityModel.Selectors
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Validator set on the clients' ServiceCertificate authentication (URServices): the service
''' certificate must build a trusted chain.
''' </summary>
Public Class MyX509Validator
    Inherits X509CertificateValidator

    Public Overrides Sub Validate(certificate As X509Certificate2)
        X509CertificateValidator.ChainTrust.Validate(certificate)
    End Sub
End Class
