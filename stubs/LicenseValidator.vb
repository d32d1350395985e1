' Stand-in for the licence server's validator, which cannot be had here. It always refuses:
' no key, file, setting or date makes it pass.

Namespace QLM

    Public Class LicenseValidator

        Public Const NotRegisteredMessage As String = "No licence is registered for this computer."

        Public Function ValidateLicenseAtStartup(ByVal computerID As String, ByRef isExpired As Boolean, ByRef message As String, ByRef expirationReminder As Boolean) As Boolean
            message = NotRegisteredMessage
            Return False
        End Function

    End Class

End Namespace
