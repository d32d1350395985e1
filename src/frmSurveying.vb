''' <summary>
''' Works as the surveying menu. Four handlers each create a new calculation form and show it
''' modeless, owned by this form. The category test expects the buttons, taken in TabIndex order, to
''' open the forms in the order written here.
''' </summary>
Public Class frmSurveying

    Private Sub btnSurveyPtElv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveyPtElv.Click
        'Show secondary form
        Dim objForm As New frmSurveyPtElv
        objForm.Show(Me)
    End Sub

    Private Sub btnSurveyPtElvIncl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveyPtElvIncl.Click
        'Show secondary form
        Dim objForm As New frmSurveyPtElvIncl
        objForm.Show(Me)
    End Sub

    Private Sub btnSurveyTravArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveyTravArea.Click
        'Show secondary form
        Dim objForm As New frmSurveyTravArea
        objForm.Show(Me)
    End Sub

    Private Sub btnSurveyVolGrdSq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSurveyVolGrdSq.Click
        'Show secondary form
        Dim objForm As New frmSurveyVolGrdSq
        ' Each click opens another independent copy, even when one is already open.
        objForm.Show(Me)
    End Sub

End Class
