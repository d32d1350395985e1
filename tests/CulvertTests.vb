Public Class CulvertTests

    <Theory>
    <InlineData("frmCulvertSelRnd", "lblOutputQN", "42.857", "txtbxHWmax=10", "txtbxDmax=6", "txtbxQ=300", "txtbxD=3")>
    <InlineData("frmCulvertSelBox", "lblOutputW", "8.504", "txtbxHWmax=10", "txtbxDmax=6", "txtbxQ=300")>
    <InlineData("frmCulvertSelOth", "lblOutputQN", "33.333", "txtbxHWmax=6", "txtbxDmax=4", "txtbxQ=100", "txtbxA=7")>
    <InlineData("frmCulvertsICSubmerged", "lblOutputHW", "2.400", "txtbxA=10", "txtbxQ=50", "txtbxS=0.01", "txtbxD=2", "txtbxc=0.04", "txtbxY=0.7")>
    <InlineData("frmCulvertsBoxOC", "lblOutputH", "1.166", "txtbxKe=0.5", "txtbxD=4", "txtbxn=0.012", "txtbxL=100", "txtbxQ=100")>
    <InlineData("frmCulvertsArchPipeOC", "lblOutputH", "17.718", "txtbxKe=0.5", "txtbxB=2", "txtbxD=1", "txtbxn=0.02", "txtbxL=100", "txtbxQ=20")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal output As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        Assert.Equal(expected, FormDriver.Result(form, "btnCalc", output, inputs))
    End Sub

    <Fact>
    Public Sub OvalPipeFrictionTermDividesByDToTheFourThirds()
        ' H = (2.364(1+Ke)/(BD)^2 + 334n^2L/((BD)^2 D^(4/3)))(Q/10)^2
        Dim form As New frmCulvertOvalOC
        FormDriver.Calculate(form, "btnCalc", "txtbxKe=0.5", "txtbxB=6", "txtbxD=4", "txtbxn=0.012", "txtbxL=150", "txtbxQ=120")
        Assert.Equal("1.171", form.lblOutputH.Text)
        FormDriver.AssertBadInputLeavesResult(form, "btnCalc", "lblOutputH", "txtbxQ")
    End Sub

    <Fact>
    Public Sub SubmergedInletClearEmptiesTitleInputsAndResult()
        Dim form As New frmCulvertsICSubmerged
        FormDriver.Calculate(form, "btnClear", "txtbxTitle=t", "txtbxA=1", "txtbxQ=2", "txtbxS=3", "txtbxD=4", "txtbxc=5", "txtbxY=6", "lblOutputHW=7")
        Assert.All({"txtbxTitle", "txtbxA", "txtbxQ", "txtbxS", "txtbxD", "txtbxc", "txtbxY", "lblOutputHW"}, Sub(name) Assert.Equal("", FormDriver.Shown(form, name)))
    End Sub

End Class
