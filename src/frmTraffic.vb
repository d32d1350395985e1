''' <summary>
''' Offers two traffic calculations. Each click creates a new calculation form and shows it
''' modeless, owned by this form.
''' </summary>
Public Class frmTraffic

    Private Sub btnTrafficMinCrvRad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrafficMinCrvRad.Click
        'Show secondary form
        Dim objForm As New frmTrafficMinCrvRad
        objForm.Show(Me)
    End Sub

    Private Sub btnTrafficCrstVrtCrvPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrafficCrstVrtCrvPass.Click
        'Show secondary form
        Dim objForm As New frmTrafficCrstVrtCrvPass
        objForm.Show(Me)
    End Sub

End Class
