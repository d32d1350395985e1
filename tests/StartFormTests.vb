Imports CE_Calc_Design.QLM

Public Class StartFormTests

    <Fact>
    Public Sub LicenceGateHoldsWhenTheStartFormIsShown()
        Dim start As New frmCECalc
        Dim raised As Exception = Nothing
        ' The handler records any exception that reaches Application.ThreadException during Show,
        ' so the test can check it after cleanup.
        Dim handler As Threading.ThreadExceptionEventHandler = Sub(s, e) raised = e.Exception
        AddHandler Application.ThreadException, handler
        Try
            ' Both validations refuse, so Load opens the trial-key file, which is not installed
            ' here, and stops before the licence form.
            start.Show()
        Finally
            ' It is removed in Finally, so the shared static event keeps no handler into later
            ' tests.
            RemoveHandler Application.ThreadException, handler
            start.Dispose()
        End Try
        ' Starting a file that is not there raises Win32Exception, which shows the gate reached
        ' the trial-key step.
        Assert.IsType(Of ComponentModel.Win32Exception)(raised)
        ' A refused gate must not fall through to the licence form.
        Assert.Empty(Application.OpenForms.OfType(Of QlmLicenseFrm)())
    End Sub

    <Fact>
    Public Sub LicenseMenuShowsLicenceFormAndCloseAnswersNo()
        Dim start As New frmCECalc
        Dim shown As QlmLicenseFrm = Nothing
        ' Answer runs the menu click and hands the licence form it opens to the handler, which
        ' closes it through its Close button.
        FormDriver.Answer(Of QlmLicenseFrm)(Sub() start.LicenseFormToolStripMenuItem.PerformClick(),
                                            Sub(f)
                                                shown = f
                                                f.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Close").PerformClick()
                                            End Sub)
        Assert.NotNull(shown)
        Assert.Contains("No licence is registered", shown.Controls.OfType(Of Label)().Single().Text)
        ' Close must answer No, and the start form must outlive the licence form.
        Assert.Equal(DialogResult.No, shown.DialogResult)
        Assert.False(start.IsDisposed)
        start.Dispose()
    End Sub

End Class
