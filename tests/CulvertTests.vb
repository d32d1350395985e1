''' <summary>
''' Drives the culvert calculation forms through FormDriver with typed inputs and compares the shown
''' text. The expected strings pin down both the formulas and the number formats: three decimals for
''' flows, widths and heads, two for the barrel counts of the round and other-shape forms. The
''' theory covers each form's main result in US and metric units. The facts cover box barrel
''' rounding, the one-barrel floor, the oval pipe friction term with bad-input handling, and the
''' submerged-inlet Clear button.
''' </summary>
Public Class CulvertTests

    <Theory>
    <InlineData("frmCulvertSelRnd", "lblOutputQN", "42.857", "txtbxHWmax=10", "txtbxDmax=6", "txtbxQ=300", "txtbxD=3")>
    <InlineData("frmCulvertSelOth", "lblOutputQN", "2.000", "txtbxHWmax=3", "txtbxDmax=1.5", "txtbxQ=8", "txtbxA=0.65")>
    <InlineData("frmCulvertSelRnd", "lblOutputQN", "1.500", "cbxMetric=on", "txtbxHWmax=3", "txtbxDmax=1.2", "txtbxQ=3", "txtbxD=0.9")>
    <InlineData("frmCulvertSelOth", "lblOutputQN", "1.000", "cbxMetric=on", "txtbxHWmax=3", "txtbxDmax=1.2", "txtbxQ=3", "txtbxA=0.6")>
    <InlineData("frmCulvertSelBox", "lblOutputW", "1.315", "cbxMetric=on", "txtbxHWmax=3", "txtbxDmax=1.2", "txtbxQ=3")>
    <InlineData("frmCulvertsICSubmerged", "lblOutputHW", "5.159", "txtbxA=12.57", "txtbxQ=100", "txtbxS=0.02", "txtbxD=4", "txtbxc=0.0398", "txtbxY=0.67")>
    <InlineData("frmCulvertsBoxOC", "lblOutputH", "1.166", "txtbxKe=0.5", "txtbxD=4", "txtbxn=0.012", "txtbxL=100", "txtbxQ=100")>
    <InlineData("frmCulvertsArchPipeOC", "lblOutputH", "17.718", "txtbxKe=0.5", "txtbxB=2", "txtbxD=1", "txtbxn=0.02", "txtbxL=100", "txtbxQ=20")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal output As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        ' Result creates a fresh form for each case and disposes it afterwards, so no case sees
        ' another's inputs. Every culvert form uses the button name btnCalc.
        Assert.Equal(expected, FormDriver.Result(form, "btnCalc", output, inputs))
    End Sub

    <Fact>
    Public Sub BoxBarrelsAreWidthOverSpanRoundedHalfUp()
        ' W = 0.45 * 410 / 7 ^ 0.5 / 6 = 11.622; W / S = 1.937 gives 2 barrels
        Dim form As New frmCulvertSelBox
        ' btnCalc fills only the width. The barrel count needs a second click on btnCalc2 with the
        ' span on the same instance, which keeps W between clicks, so this uses Calculate rather
        ' than Result.
        FormDriver.Calculate(form, "btnCalc", "txtbxHWmax=10", "txtbxDmax=6", "txtbxQ=410")
        Assert.Equal("11.622", form.lblOutputW.Text)
        FormDriver.Calculate(form, "btnCalc2", "txtbxS=6")
        ' The flow per barrel is the total flow divided by the count: 410 / 2 = 205.000.
        Assert.Equal({"2", "205.000"}, {form.lblOutputN.Text, form.lblOutputQN.Text})
        ' a span below one half (metres) gives W / S = 29.06, 29 barrels
        FormDriver.Calculate(form, "btnCalc2", "txtbxS=0.4")
        Assert.Equal("29", form.lblOutputN.Text)
        ' a span over twice W still takes one barrel
        FormDriver.Calculate(form, "btnCalc2", "txtbxS=30")
        ' Here W / S = 11.622 / 30, about 0.39, would round to 0. The expected count of 1 with all
        ' 410 in it shows the count never drops below one.
        Assert.Equal({"1", "410.000"}, {form.lblOutputN.Text, form.lblOutputQN.Text})
    End Sub

    ' AR / A or 4AR / (pi D^2) below one half still takes one barrel carrying the whole flow
    <Theory>
    <InlineData("frmCulvertSelRnd", "txtbxHWmax=10", "txtbxDmax=6", "txtbxQ=10", "txtbxD=3")>
    <InlineData("frmCulvertSelOth", "txtbxHWmax=3", "txtbxDmax=1.5", "txtbxQ=10", "txtbxA=10")>
    Public Sub SmallFlowTakesOneBarrel(ByVal form As String, ByVal ParamArray inputs() As String)
        ' Each Result call runs the same inputs on a new form. The count shows two decimals
        ' ("1.00") while the flow shows three.
        Assert.Equal("1.00", FormDriver.Result(form, "btnCalc", "lblOutputN", inputs))
        Assert.Equal("10.000", FormDriver.Result(form, "btnCalc", "lblOutputQN", inputs))
    End Sub

    <Fact>
    Public Sub OvalPipeFrictionTermDividesByDToTheFourThirds()
        ' H = (2.364(1+Ke)/(BD)^2 + 334n^2L/((BD)^2 D^(4/3)))(Q/10)^2
        Dim form As New frmCulvertOvalOC
        ' Worked through: BD = 24, so (BD)^2 = 576. The entry term is 2.364 * 1.5 / 576 =
        ' 0.006156. With D^(4/3) = 6.3496, the friction term is 334 * 0.000144 * 150 / (576 *
        ' 6.3496) = 0.001973. Their sum times (120 / 10)^2 = 144 gives 1.1705, shown as 1.171.
        FormDriver.Calculate(form, "btnCalc", "txtbxKe=0.5", "txtbxB=6", "txtbxD=4", "txtbxn=0.012", "txtbxL=150", "txtbxQ=120")
        Assert.Equal("1.171", form.lblOutputH.Text)
        ' Next, txtbxQ is set to "" and then "x", with a recalculation after each; "1.171" must
        ' stay shown both times.
        FormDriver.AssertBadInputLeavesResult(form, "btnCalc", "lblOutputH", "txtbxQ")
    End Sub

    <Fact>
    Public Sub SubmergedInletClearEmptiesTitleInputsAndResult()
        Dim form As New frmCulvertsICSubmerged
        ' The output label is filled like an input, since Calculate sets Text on any control found
        ' by name, so the check also shows that Clear empties the result.
        FormDriver.Calculate(form, "btnClear", "txtbxTitle=t", "txtbxA=1", "txtbxQ=2", "txtbxS=3", "txtbxD=4", "txtbxc=5", "txtbxY=6", "lblOutputHW=7")
        ' Shown searches nested containers too, so the title and output are found wherever they
        ' sit on the form.
        Assert.All({"txtbxTitle", "txtbxA", "txtbxQ", "txtbxS", "txtbxD", "txtbxc", "txtbxY", "lblOutputHW"}, Sub(name) Assert.Equal("", FormDriver.Shown(form, name)))
    End Sub

End Class
