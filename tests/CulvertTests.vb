Public Class CulvertTests

    <Fact>
    Public Sub OvalPipeFrictionTermDividesByDToTheFourThirds()
        ' H = (2.364(1+Ke)/(BD)^2 + 334n^2L/((BD)^2 D^(4/3)))(Q/10)^2
        Dim form As New frmCulvertOvalOC
        FormDriver.Calculate(form, "btnCalc", "txtbxKe=0.5", "txtbxB=6", "txtbxD=4", "txtbxn=0.012", "txtbxL=150", "txtbxQ=120")
        Assert.Equal("1.171", form.lblOutputH.Text)
    End Sub

    <Fact>
    Public Sub SubmergedInletClearEmptiesTitleInputsAndResult()
        Dim form As New frmCulvertsICSubmerged
        FormDriver.Calculate(form, "btnClear", "txtbxTitle=t", "txtbxA=1", "txtbxQ=2", "txtbxS=3", "txtbxD=4", "txtbxc=5", "txtbxY=6", "lblOutputHW=7")
        Assert.All({"txtbxTitle", "txtbxA", "txtbxQ", "txtbxS", "txtbxD", "txtbxc", "txtbxY", "lblOutputHW"}, Sub(name) Assert.Equal("", FormDriver.Shown(form, name)))
    End Sub

End Class
