''' <summary>
''' Checks the menu wiring end to end. For each category button on the start form, the test clicks
''' it, takes the newest owned form as the category form and checks its type. It then clicks that
''' form's buttons in TabIndex order, recording the type of each newly owned form, and compares the
''' records with the expected space-separated list. Every open form is disposed at the end, even
''' when an assertion fails.
''' </summary>
Public Class CategoryFormTests

    <Fact>
    Public Sub EveryCalculationFormOpensThroughItsCategoryForm()
        Dim categories = {
            ("btnStrmWtr", "frmStormWtr", "frmStormWtrTCOFIzz frmStormWtrModRatMet"),
            ("btnOpenChannels", "frmOpenChannels", "frmChannelQ frmChannelQCircle frmChannelQParabola frmChannelQRectangle frmChannelQTrapezoid frmChannelQVditch frmChannelVCircle frmChannelVParabola frmChannelVRectangle frmChannelVTrapezoid frmChannelVVditch frmWeirRectangle"),
            ("btnCulverts", "frmCulverts", "frmCulvertSelRnd frmCulvertSelBox frmCulvertSelOth frmCulvertsICSubmerged frmCulvertsBoxOC frmCulvertsArchPipeOC frmCulvertOvalOC"),
            ("btnGravitySewer", "frmGravitySewer", "frmRndPipeV frmArchPipeQ frmArchPipeS frmFFExpansion frmMHBendCurved frmTrenchLDRigidPipe"),
            ("btnForceMainsPumps", "frmForceMainsPumps", "frmPumpDesign frmThrustBlocksBends frmRestrainedJointLength frmPipeFrictResist"),
            ("btnTraffic", "frmTraffic", "frmTrafficMinCrvRad frmTrafficCrstVrtCrvPass"),
            ("btnSurveying", "frmSurveying", "frmSurveyPtElv frmSurveyPtElvIncl frmSurveyTravArea frmSurveyVolGrdSq"),
            ("btnPavement", "frmPavement", "frmPavementSN frmPavementFlex frmPavementRigid frmPavementAs frmPavementESAL frmPavementFP frmPavementFPT"),
            ("btnFoundations", "frmConcreteFloorSlabs", "frmFloorsModSoil frmFloorsReinfTh frmFloorsSlabLength frmFloorsFiberConcDefl")}
        ' a start form that was never shown: its Load holds the licence gate
        Dim start As New frmCECalc
        Try
            For Each c In categories
                ' Controls(name) searches only the start form's direct children, so each category
                ' button must sit on the form itself, not inside a container.
                FormDriver.Click(start.Controls(c.Item1))
                ' Category forms are never closed during the loop, so they pile up in OwnedForms;
                ' only the last entry is the one this click opened.
                Dim category As Form = start.OwnedForms.Last()
                Assert.Equal(c.Item2, category.GetType().Name)
                Dim opened As New List(Of String)
                ' Sorting by TabIndex ties the expected list to the designer's tab order rather
                ' than to the order of the handlers in the file.
                For Each b In category.Controls.OfType(Of Button)().OrderBy(Function(x) x.TabIndex)
                    FormDriver.Click(b)
                    opened.Add(category.OwnedForms.Last().GetType().Name)
                Next
                ' Splitting the expected string gives an array compared element by element, so a
                ' missing, extra or reordered button fails.
                Assert.Equal(c.Item3.Split(" "c), opened)
            Next
        Finally
            ' ToList copies the collection first, since disposing forms removes them from
            ' Application.OpenForms while the loop runs.
            For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
            start.Dispose()
        End Try
    End Sub

End Class
