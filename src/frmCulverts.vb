''' <summary>
''' Works as the menu for seven culvert calculations. Each handler builds a new instance of one
''' calculation form and shows it modeless, with this form as owner. The handlers share no state, so
''' every click opens an independent copy. The category test clicks these buttons in TabIndex order
''' and expects the forms in the order of the handlers below, so any new button must keep that order
''' in step.
''' </summary>
Public Class frmCulverts

    Private Sub btnCulvertSelRnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulvertSelRnd.Click
        'Show secondary form
        Dim objForm As New frmCulvertSelRnd
        ' Show(Me) returns at once rather than waiting like ShowDialog, so several calculation
        ' forms can be open side by side above this one.
        objForm.Show(Me)
    End Sub

    Private Sub btnCulvertSelBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulvertSelBox.Click
        'Show secondary form
        Dim objForm As New frmCulvertSelBox
        objForm.Show(Me)
    End Sub

    Private Sub btnCulvertSelOth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulvertSelOth.Click
        'Show secondary form
        Dim objForm As New frmCulvertSelOth
        objForm.Show(Me)
    End Sub

    Private Sub btnCulvertsICSubmerged_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulvertsICSubmerged.Click
        'Show secondary form
        Dim objForm As New frmCulvertsICSubmerged
        objForm.Show(Me)
    End Sub

    Private Sub btnCulvertsBoxOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulvertsBoxOC.Click
        'Show secondary form
        Dim objForm As New frmCulvertsBoxOC
        objForm.Show(Me)
    End Sub

    Private Sub btnCulvertsArchPipeOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulvertsArchPipeOC.Click
        'Show secondary form
        Dim objForm As New frmCulvertsArchPipeOC
        objForm.Show(Me)
    End Sub

    Private Sub btnCulvertOvalOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCulvertOvalOC.Click
        'Show secondary form
        Dim objForm As New frmCulvertOvalOC
        ' The owned form closes along with this menu form and minimizes with it.
        objForm.Show(Me)
    End Sub

End Class
