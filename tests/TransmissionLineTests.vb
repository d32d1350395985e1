''' <summary>
''' Checks the thrust block, restrained joint length, pipe friction and pump forms. The friction
''' test pins that cover depth H enters the soil term. The pump test checks that metric flow and
''' head become cfs and ft before horsepower, which is then shown in kW.
''' </summary>
Public Class TransmissionLineTests

    <Theory>
    <InlineData("frmThrustBlocksBends", "lblOutputT", "15,994.416", "txtbxp=100", "txtbxR=6", "txtbxAngle=90", "txtbxa=2000", "txtbxFS=1.5")>
    <InlineData("frmRestrainedJointLength", "lblOutput", "33.929", "txtbxR=6", "txtbxp=100", "txtbxFS=1.5", "txtbxAngle=90", "txtbxf=500", "txtbxD=12", "txtbxs=1000")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal output As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        Assert.Equal(expected, FormDriver.Result(form, "btnCalculate", output, inputs))
    End Sub

    <Fact>
    Public Sub PipeFrictionIncludesTheCoverH()
        ' f = AfcCs + 3.1416wRHDtan(fpAngle) = 100 + 3.1416 * 120 * 1 * 4 * 2 * tan(15 deg)
        Dim form As New frmPipeFrictResist
        FormDriver.Calculate(form, "btnCalculate", "txtbxA=2", "txtbxfc=0.5", "txtbxCs=100", "txtbxw=120", "txtbxR=1", "txtbxH=4", "txtbxfp=0.5", "txtbxAngle=30", "txtbxD=24")
        ' Worked: fp * Angle = 15°, A * fc * Cs = 100, and 3.1416 * 120 * 8 * 0.26795 = 808.118,
        ' so f = 908.118.
        Assert.Equal("908.118", form.lblOutput.Text)
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxH")
    End Sub

    <Fact>
    Public Sub PumpTurnsMetricFlowIntoCfs()
        ' 1 cms at 10 m: 62.4 * 35.3147 cfs * 32.808 ft / 550 hp, in kW
        Dim form As New frmPumpDesign
        form.cbxMetric.Checked = True
        ' This form's calculate button is Button1, not btnCalculate.
        FormDriver.Calculate(form, "Button1", "txtbxTDH=10", "txtbxCFS=1", "txtbxPumpE=100", "txtbxMotorE=100")
        ' Worked: 62.4 * 35.3147 * 32.808 / 550 = 131.45 hp, and 131.45 * 0.7457 = 98.02 kW, with
        ' both efficiencies at 100.
        Assert.Equal("98.023", form.lblOutputWHP.Text)
    End Sub

End Class
