''' <summary>
''' Checks two storm-water forms, one by its time-of-concentration label and one by its flow label.
''' It also checks that spoiling txtbxI after a good modified-rational result leaves that result
''' shown.
''' </summary>
Public Class HydrologyTests

    <Theory>
    <InlineData("frmStormWtrTCOFIzz", "btnCalculate", "lblOutputTc", "5.01", "txtbxC=0.9", "txtbxI=2", "txtbxCr=0.007", "txtbxS=0.01", "txtbxLo=100")>
    <InlineData("frmStormWtrModRatMet", "btnCalculate", "lblOutput", "15.000", "txtbxC=0.5", "txtbxI=4", "txtbxF=1", "txtbxA=10")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal button As String, ByVal output As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        ' Here the clicked button comes from the row rather than being fixed.
        Assert.Equal(expected, FormDriver.Result(form, button, output, inputs))
    End Sub

    <Fact>
    Public Sub BadInputLeavesTheResult()
        Dim form As New frmStormWtrModRatMet
        FormDriver.Calculate(form, "btnCalculate", "txtbxC=0.5", "txtbxI=4", "txtbxF=1", "txtbxA=10")
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxI")
    End Sub

End Class
