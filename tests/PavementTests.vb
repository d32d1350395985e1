Public Class PavementTests

    <Fact>
    Public Sub StructuralNumberCountsUntouchedAdditionalLayerAsZero()
        ' SN = 4 * 0.44 + 6 * 0.14 + 8 * 0.11 + 0
        Dim form As New frmPavementSN
        FormDriver.Calculate(form, "btnCalculate", "txtbxta=4", "txtbxa1=0.44", "txtbxtb=6", "txtbxa2=0.14", "txtbxts=8", "txtbxa3=0.11")
        Assert.Equal("3.48", form.lblOutput.Text)
    End Sub

End Class
