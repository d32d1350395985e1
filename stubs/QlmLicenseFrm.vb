' Stand-in for the licence form of the licensing library, which cannot be had here: it shows the
' validator's message and a Close button that answers DialogResult.No.

Namespace QLM

    Public Class QlmLicenseFrm
        Inherits Form

        Friend WithEvents lblMessage As New Label
        Friend WithEvents btnClose As New Button

        Public Sub New(ByVal license As LicenseValidator)
            Dim message As String = String.Empty
            license.ValidateLicenseAtStartup(Environment.MachineName, False, message, False)
            Text = "License"
            ClientSize = New Size(360, 110)
            lblMessage.SetBounds(12, 12, 336, 50)
            lblMessage.Text = message
            btnClose.SetBounds(273, 75, 75, 23)
            btnClose.Text = "Close"
            btnClose.DialogResult = DialogResult.No
            CancelButton = btnClose
            Controls.AddRange(New Control() {lblMessage, btnClose})
        End Sub

    End Class

End Namespace
