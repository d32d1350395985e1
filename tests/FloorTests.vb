''' <summary>
''' Checks the floor slab calculation forms through FormDriver. Each theory case opens a fresh form,
''' sets its inputs, clicks btnCalculate and compares lblOutput, including the message the
''' reinforcement-thickness form shows when h is outside the range for the second option. The
''' deflection fact reuses one form across metric and US inputs, and ends with the bad-input check.
''' </summary>
Public Class FloorTests

    <Theory>
    <InlineData("frmFloorsModSoil", "3.30", "txtbxh=6", "txtbxhs=4", "txtbxEf=4000000")>
    <InlineData("frmFloorsReinfTh", "0.38", "btnOne=on", "txtbxh=10")>
    <InlineData("frmFloorsReinfTh", "h value out of range", "btnTwo=on", "txtbxh=7.5")>
    <InlineData("frmFloorsSlabLength", "136.405", "txtbxhr=6", "txtbxfs=60000", "txtbxS=0.5")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        Assert.Equal(expected, FormDriver.Result(form, "btnCalculate", "lblOutput", inputs))
    End Sub

    <Fact>
    Public Sub FiberDeflectionReadsTheRowThatTAndKFallIn()
        ' 200 mm = 7.87 in, 40 MPa/m = 148 pci, 75 kips: the 7.5 in, 100 pci row, 0.035 in = 0.889 mm
        Dim form As New frmFloorsFiberConcDefl
        form.cbxMetric.Checked = True
        form.rbtn75.Checked = True
        FormDriver.Calculate(form, "btnCalculate", "txtbxT=200", "txtbxk=40")
        Assert.Equal("0.889", form.lblOutput.Text)
        ' 450 pci is read on the 400 pci row
        form.cbxMetric.Checked = False
        FormDriver.Calculate(form, "btnCalculate", "txtbxT=8", "txtbxk=450")
        Assert.Equal("0.015", form.lblOutput.Text)
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxT")
    End Sub

End Class
