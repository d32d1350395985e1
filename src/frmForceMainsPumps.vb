''' <summary>
''' Offers four force main and pump calculations as buttons. Each handler creates its calculation
''' form anew and shows it modeless, owned by this form.
''' </summary>
Public Class frmForceMainsPumps

    Private Sub btnPumpDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPumpDesign.Click
        'Show secondary form
        Dim objForm As New frmPumpDesign
        objForm.Show(Me)
    End Sub

    Private Sub btnThrustBlocksBends_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThrustBlocksBends.Click
        'Show secondary form
        Dim objForm As New frmThrustBlocksBends
        objForm.Show(Me)
    End Sub

    Private Sub btnRestrainedJointLength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestrainedJointLength.Click
        'Show secondary form
        Dim objForm As New frmRestrainedJointLength
        objForm.Show(Me)
    End Sub

    Private Sub btnPipeFrictResist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPipeFrictResist.Click
        'Show secondary form
        Dim objForm As New frmPipeFrictResist
        ' frmPipeFrictResist is one of the three forms whose metric density input is checked for
        ' conversion to pcf in DensityFactorTests.
        objForm.Show(Me)
    End Sub

End Class
