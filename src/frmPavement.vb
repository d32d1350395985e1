''' <summary>
''' Works as the pavement menu. Seven handlers each create a new calculation form and show it
''' modeless with this form as owner. CategoryFormTests expects the buttons in TabIndex order to
''' open frmPavementSN, Flex, Rigid, As, ESAL, FP and FPT in that order.
''' </summary>
Public Class frmPavement

    Private Sub btnPavementSN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavementSN.Click
        'Show secondary form
        Dim objForm As New frmPavementSN
        objForm.Show(Me)
    End Sub

    Private Sub btnPavementFlex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavementFlex.Click
        'Show secondary form
        Dim objForm As New frmPavementFlex
        objForm.Show(Me)
    End Sub

    Private Sub btnPavementRigid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavementRigid.Click
        'Show secondary form
        Dim objForm As New frmPavementRigid
        objForm.Show(Me)
    End Sub

    Private Sub btnPavementAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavementAs.Click
        'Show secondary form
        Dim objForm As New frmPavementAs
        ' frmPavementAs takes a metric density that is turned into pcf. DensityFactorTests checks
        ' this with a steel area result in square centimetres.
        objForm.Show(Me)
    End Sub

    Private Sub btnPavementESAL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavementESAL.Click
        'Show secondary form
        Dim objForm As New frmPavementESAL
        objForm.Show(Me)
    End Sub

    Private Sub btnPavementFP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavementFP.Click
        'Show secondary form
        Dim objForm As New frmPavementFP
        objForm.Show(Me)
    End Sub

    Private Sub btnPavementFPT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPavementFPT.Click
        'Show secondary form
        Dim objForm As New frmPavementFPT
        ' No handler keeps a reference to the form it opens, so this menu cannot reach or reuse an
        ' open calculation form.
        objForm.Show(Me)
    End Sub

End Class
