''' <summary>
''' Checks the surveying forms by their labelled output: point elevation, inclined-sight elevation,
''' traverse area and grid volume. It also checks that a bad rod reading leaves the last point
''' elevation shown.
''' </summary>
Public Class SurveyingTests

    <Theory>
    <InlineData("frmSurveyPtElv", "lblOutput1", "Pt. 1, El. 101.25", "txtbxHI=105.5", "txtbxPt1=1", "txtbxR1=4.25")>
    <InlineData("frmSurveyPtElvIncl", "lblOutput1", "Pt. 1, El. 143.80", "txtbxHI=100", "txtbxK=100", "txtbxC=1", "txtbxPt1=1", "txtbxPt1R1=1", "txtbxPt1R2=2", "txtbxAngle1=30")>
    <InlineData("frmSurveyTravArea", "lblOutput3", "0.115", "txtbxX1=0", "txtbxY1=0", "txtbxX2=100", "txtbxY2=0", "txtbxX3=0", "txtbxY3=100")>
    <InlineData("frmSurveyVolGrdSq", "lblOutput3", "100.000", "txtbxPt1El1=0", "txtbxPt1El2=2", "txtbxPt2El1=0", "txtbxPt2El2=4", "txtbxL12=10", "txtbxPt3El1=0", "txtbxPt3El2=6", "txtbxPt4El1=0", "txtbxPt4El2=8", "txtbxL34=10", "txtbxL=54")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal output As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        ' Worked: 105.5 - 4.25 = 101.25. The traverse is a right triangle with legs of 100, so its
        ' area is 5000, and 5000 / 43560 = 0.115 acres.
        Assert.Equal(expected, FormDriver.Result(form, "btnCalculate", output, inputs))
    End Sub

    <Fact>
    Public Sub BadInputLeavesTheResult()
        Dim form As New frmSurveyPtElv
        FormDriver.Calculate(form, "btnCalculate", "txtbxHI=105.5", "txtbxPt1=1", "txtbxR1=4.25")
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput1", "txtbxR1")
    End Sub

End Class
