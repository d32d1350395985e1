''' <summary>
''' Checks the gravity sewer and head-loss forms by their displayed text. Each theory row names a
''' form, the label to read and the expected text, then gives control=value inputs that are set
''' before btnCalculate is clicked. The facts also pin two guards. A bad entry in one box must leave
''' the last good result standing. After btnClear, a round or arch pipe form with no flow-depth
''' button chosen must show nothing. The bend test checks that an angle outside the coefficient
''' bands blanks K.
''' </summary>
Public Class GravitySewerTests

    <Theory>
    <InlineData("frmRndPipeV", "lblOutput", "4.536", "rbtnFull=on", "txtbxD=12", "txtbxn=0.013", "txtbxS=0.01")>
    <InlineData("frmArchPipeQ", "lblOutputCFS", "27.125", "rbtnFull=on", "txtbxD=24", "txtbxB=36", "txtbxn=0.013", "txtbxS=0.005")>
    <InlineData("frmArchPipeS", "lblOutputS", "0.0067", "rbtnFull=on", "txtbxD=48", "txtbxB=72", "txtbxn=0.013", "txtbxQ=200")>
    <InlineData("frmFFExpansion", "lblOutput", "0.124", "txtbxV1=6", "txtbxV2=2", "txtbxA1=1", "txtbxA2=3", "txtbxK=0.5")>
    <InlineData("frmMHBendCurved", "lblOutput", "0.062", "txtbxV1=5", "txtbxAngleD=30")>
    <InlineData("frmTrenchLDRigidPipe", "lblOutput", "720.00", "txtbxCt=1.5", "txtbxw=120", "txtbxBt=24")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal output As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        ' Comparison is on the shown string, so each label's rounding is checked too: 4.536 has
        ' three decimals and 0.0067 has four.
        Assert.Equal(expected, FormDriver.Result(form, "btnCalculate", output, inputs))
    End Sub

    <Fact>
    Public Sub BadInputLeavesTheResult()
        Dim form As New frmRndPipeV
        ' A good result must exist first, so the bad-input check has something to keep.
        FormDriver.Calculate(form, "btnCalculate", "rbtnFull=on", "txtbxD=12", "txtbxn=0.013", "txtbxS=0.01")
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxD")
    End Sub

    ' After Clear, new sizes with no flow depth chosen give no result from the old depth's A and R
    <Theory>
    <InlineData("frmRndPipeV", "lblOutput", "txtbxD=24", "txtbxn=0.013", "txtbxS=0.01")>
    <InlineData("frmArchPipeQ", "lblOutputCFS", "txtbxD=48", "txtbxB=72", "txtbxn=0.013", "txtbxS=0.005")>
    <InlineData("frmArchPipeS", "lblOutputS", "txtbxD=24", "txtbxB=36", "txtbxn=0.013", "txtbxQ=200")>
    Public Sub NoFlowDepthChosenGivesNoResult(ByVal formName As String, ByVal output As String, ByVal ParamArray inputs() As String)
        Dim form = FormDriver.Make(formName)
        FormDriver.Calculate(form, "btnCalculate", inputs.Concat({"rbtnFull=on"}).ToArray())
        ' This check proves the first pass calculated, so the later empty label cannot come from
        ' inputs that never worked.
        Assert.NotEqual("", FormDriver.Shown(form, output))
        FormDriver.Calculate(form, "btnClear")
        FormDriver.Calculate(form, "btnCalculate", inputs)
        Assert.Equal("", FormDriver.Shown(form, output))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub BendAngleOutsideTheBandsGivesNoLoss()
        ' 1.524 m/s = 5 fps at 30 degrees: K = 0.16, H = 0.062 ft = 0.019 m
        Dim form As New frmMHBendCurved
        ' In metric mode the velocity is entered in m/s and the loss is shown in m.
        form.cbxMetric.Checked = True
        FormDriver.Calculate(form, "btnCalculate", "txtbxV1=1.524", "txtbxAngleD=30")
        Assert.Equal({"0.16", "0.019"}, {form.lblOutputK.Text, form.lblOutput.Text})
        ' Only the angle is set here, so 1.524 stays in its box from the first pass.
        FormDriver.Calculate(form, "btnCalculate", "txtbxAngleD=95")
        ' Out of band, the K label is blank while the loss label reads 0.000, so the loss is
        ' recalculated to zero rather than left at 0.019.
        Assert.Equal({"", "0.000"}, {form.lblOutputK.Text, form.lblOutput.Text})
    End Sub

End Class
