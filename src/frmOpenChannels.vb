''' <summary>
''' Works as the open channel menu: twelve buttons, each opening its own calculation form for one
''' channel shape or a rectangular weir. Every handler builds a new form and shows it modeless,
''' owned by this form, so nothing carries over from one click to the next. CategoryFormTests clicks
''' the buttons by ascending TabIndex and compares the opened types with a fixed list in the same
''' order as these handlers. Adding, removing or reordering a button means updating that list too.
''' </summary>
Public Class frmOpenChannels

    Private Sub btnChannelQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelQ.Click
        'Show secondary form
        Dim objForm As New frmChannelQ
        ' The first six buttons in the expected order open the Q forms, for a general channel, a
        ' circle, parabola, rectangle, trapezoid and V-ditch. The next five open the V forms for
        ' the same shapes except the general one.
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelQCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelQCircle.Click
        'Show secondary form
        Dim objForm As New frmChannelQCircle
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelQParabola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelQParabola.Click
        'Show secondary form
        Dim objForm As New frmChannelQParabola
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelQRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelQRectangle.Click
        'Show secondary form
        Dim objForm As New frmChannelQRectangle
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelQTrapezoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelQTrapezoid.Click
        'Show secondary form
        Dim objForm As New frmChannelQTrapezoid
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelQVditch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelQVditch.Click
        'Show secondary form
        Dim objForm As New frmChannelQVditch
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelVCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelVCircle.Click
        'Show secondary form
        Dim objForm As New frmChannelVCircle
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelVParabola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelVParabola.Click
        'Show secondary form
        Dim objForm As New frmChannelVParabola
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelVRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelVRectangle.Click
        'Show secondary form
        Dim objForm As New frmChannelVRectangle
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelVTrapezoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelVTrapezoid.Click
        'Show secondary form
        Dim objForm As New frmChannelVTrapezoid
        ' Each form is a new object, so closing one copy does not affect another copy opened by a
        ' later click.
        objForm.Show(Me)
    End Sub

    Private Sub btnChannelVVditch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChannelVVditch.Click
        'Show secondary form
        Dim objForm As New frmChannelVVditch
        objForm.Show(Me)
    End Sub

    Private Sub btnWeirRectangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeirRectangle.Click
        'Show secondary form
        Dim objForm As New frmWeirRectangle
        ' The weir button comes last in the expected list, so its TabIndex must stay above those
        ' of the eleven channel buttons.
        objForm.Show(Me)
    End Sub

End Class
