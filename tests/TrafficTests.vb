Public Class TrafficTests

    <Fact>
    Public Sub CrestCurveWorksInFeetWhenMetric()
        ' S = 304.8 m = 1000 ft: LC = 6 * 1000^2 / 3093 = 1939.86 ft > S, shown in m, on every click
        Dim form As New frmTrafficCrstVrtCrvPass
        form.cbxMetric.Checked = True
        FormDriver.Calculate(form, "btnCalculate", "txtbxG1=3", "txtbxG2=-3", "txtbxS=304.8")
        Assert.Equal("591.27", form.lblOutput.Text)
        Assert.Equal("LC > S", form.lblOutputLC.Text)
        FormDriver.Click(form.btnCalculate)
        Assert.Equal("591.27", form.lblOutput.Text)
    End Sub

End Class
