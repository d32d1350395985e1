''' <summary>
''' Works as a menu for the floor slab calculations. Each button handler creates a new instance of
''' its calculation form and shows it modeless, owned by this form, so repeated clicks open separate
''' copies while this form stays usable.
''' </summary>
Public Class frmConcreteFloorSlabs

    Private Sub btnFloorsModSoil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFloorsModSoil.Click
        'Show secondary form
        Dim objForm As New frmFloorsModSoil
        ' Passing Me as owner puts the new form in OwnedForms, where the category test reads the
        ' last entry to learn which form the button opened.
        objForm.Show(Me)
    End Sub

    Private Sub btnFloorsReinfTh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFloorsReinfTh.Click
        'Show secondary form
        Dim objForm As New frmFloorsReinfTh
        objForm.Show(Me)
    End Sub

    Private Sub btnFloorsSlabLength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFloorsSlabLength.Click
        'Show secondary form
        Dim objForm As New frmFloorsSlabLength
        objForm.Show(Me)
    End Sub

    Private Sub btnFloorsFiberConcDefl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFloorsFiberConcDefl.Click
        'Show secondary form
        Dim objForm As New frmFloorsFiberConcDefl
        objForm.Show(Me)
    End Sub

End Class
