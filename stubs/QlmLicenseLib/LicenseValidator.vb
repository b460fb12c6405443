' Stand-in for the licensing library's validator. There is no licence server to reach here, so
' the check always refuses: no copy is ever registered and a purchase is always required.
Namespace QLM

    Public Class LicenseValidator

        Public Sub New()
        End Sub

        Public Function ValidateLicenseAtStartup(ByVal computerID As String, ByRef isTrial As Boolean, ByRef registrationString As String, ByRef purchaseRequired As Boolean) As Boolean
            isTrial = False
            registrationString = String.Empty
            purchaseRequired = True
            Return False
        End Function

    End Class

End Namespace
