Public Class FloorTests

    <Theory>
    <InlineData("frmFloorsModSoil", "3.30", "txtbxh=6", "txtbxhs=4", "txtbxEf=4000000")>
    <InlineData("frmFloorsReinfTh", "0.38", "btnOne=on", "txtbxh=10")>
    <InlineData("frmFloorsSlabLength", "136.405", "txtbxhr=6", "txtbxfs=60000", "txtbxS=0.5")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        Assert.Equal(expected, FormDriver.Result(form, "btnCalculate", "lblOutput", inputs))
    End Sub

    <Fact>
    Public Sub FiberDeflectionConvertsOnlyWhatIsShown()
        ' 130 mm = 5.12 in, 27 MPa/m = 100 pci, 25 kips: 0.021 in = 0.533 mm
        Dim form As New frmFloorsFiberConcDefl
        form.cbxMetric.Checked = True
        form.rbtn25.Checked = True
        FormDriver.Calculate(form, "btnCalculate", "txtbxT=130", "txtbxk=27")
        Assert.Equal("0.533", form.lblOutput.Text)
        ' 121.5 MPa/m = 450 pci falls in no table row: the previous result is shown again
        FormDriver.Calculate(form, "btnCalculate", "txtbxk=121.5")
        FormDriver.Click(form.btnCalculate)
        Assert.Equal("0.533", form.lblOutput.Text)
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxT")
    End Sub

End Class
