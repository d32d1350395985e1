''' <summary>
''' Works as the gravity sewer menu. Each of its six handlers creates a new calculation form and
''' shows it modeless, owned by this form, with no shared state between clicks. The category test
''' expects the buttons, taken in TabIndex order, to open these forms in the order written here.
''' </summary>
Public Class frmGravitySewer

    Private Sub btnRndPipeV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRndPipeV.Click
        'Show secondary form
        Dim objForm As New frmRndPipeV
        objForm.Show(Me)
    End Sub

    Private Sub btnArchPipeQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArchPipeQ.Click
        'Show secondary form
        Dim objForm As New frmArchPipeQ
        objForm.Show(Me)
    End Sub

    Private Sub btnArchPipeS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnArchPipeS.Click
        'Show secondary form
        Dim objForm As New frmArchPipeS
        objForm.Show(Me)
    End Sub

    Private Sub btnFFExpansion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFFExpansion.Click
        'Show secondary form
        Dim objForm As New frmFFExpansion
        objForm.Show(Me)
    End Sub

    Private Sub btnMHBendCurved_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMHBendCurved.Click
        'Show secondary form
        Dim objForm As New frmMHBendCurved
        objForm.Show(Me)
    End Sub

    Private Sub btnTrenchLDRigidPipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrenchLDRigidPipe.Click
        'Show secondary form
        Dim objForm As New frmTrenchLDRigidPipe
        ' frmTrenchLDRigidPipe is one of the forms whose metric density is turned into pcf, as
        ' DensityFactorTests checks with a trench load result in N/m.
        objForm.Show(Me)
    End Sub

End Class
