''' <summary>
''' Checks the pavement design forms by their shown text. These cover flexible and rigid traffic
''' capacity, steel area, ESAL growth and frost penetration, and the text includes the forms'
''' thousands separators and two decimals. A separate fact checks how the structural-number form
''' treats a layer left empty.
''' </summary>
Public Class PavementTests

    <Theory>
    <InlineData("frmPavementFlex", "lblOutput", "5,178,378.14", "txtbxZR=-1.645", "txtbxSo=0.35", "txtbxSN=5", "txtbxdPSI=1.9", "txtbxMR=5000", "txtbxESALr=1000000")>
    <InlineData("frmPavementRigid", "lblOutput", "6,538,188.14", "txtbxZR=-1.645", "txtbxSo=0.35", "txtbxpt=2.5", "txtbxdPSI=2", "txtbxSc=650", "txtbxCd=1", "txtbxJ=3.2", "txtbxEc=4000000", "txtbxk=100", "txtbxD=10", "txtbxESALr=1000000")>
    <InlineData("frmPavementAs", "lblOutput", "0.10", "txtbxF=1.5", "txtbxL=40", "txtbxw=150", "txtbxFs=43000")>
    <InlineData("frmPavementESAL", "lblOutput", "16,000.00", "txtbxESALn=1000", "txtbxn=36")>
    <InlineData("frmPavementFP", "lblOutputFP", "29.17", "rbtn5per100=on", "txtbxDFI=500")>
    <InlineData("frmPavementFPT", "lblOutputb", "38.40", "rbtnr10=on", "txtbxFP=60", "txtbxt=12")>
    Public Sub CalculatesItsDesignQuantity(ByVal form As String, ByVal output As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        Assert.Equal(expected, FormDriver.Result(form, "btnCalculate", output, inputs))
    End Sub

    <Fact>
    Public Sub StructuralNumberCountsUntouchedAdditionalLayerAsZero()
        ' SN = 4 * 0.44 + 6 * 0.14 + 8 * 0.11 + 0
        Dim form As New frmPavementSN
        ' Only three layers are filled. The sum 1.76 + 0.84 + 0.88 = 3.48 shows the untouched
        ' layer counts as zero instead of blocking the result.
        FormDriver.Calculate(form, "btnCalculate", "txtbxta=4", "txtbxa1=0.44", "txtbxtb=6", "txtbxa2=0.14", "txtbxts=8", "txtbxa3=0.11")
        Assert.Equal("3.48", form.lblOutput.Text)
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxta")
    End Sub

End Class
