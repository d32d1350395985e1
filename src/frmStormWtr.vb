''' <summary>
''' Offers two storm water calculations. Each handler creates a new calculation form and shows it
''' modeless, owned by this form.
''' </summary>
Public Class frmStormWtr

    Private Sub btnStormWtrTCOFIzz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStormWtrTCOFIzz.Click
        'Show secondary form
        Dim objForm As New frmStormWtrTCOFIzz
        objForm.Show(Me)
    End Sub

    Private Sub btnStormWtrModRatMet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStormWtrModRatMet.Click
        'Show secondary form
        Dim objForm As New frmStormWtrModRatMet
        objForm.Show(Me)
    End Sub

End Class
