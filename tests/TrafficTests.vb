''' <summary>
''' Checks the minimum curve radius and crest vertical curve forms, including metric entry, repeated
''' clicks and the bad-input guard.
''' </summary>
Public Class TrafficTests

    <Fact>
    Public Sub MinimumCurveRadius()
        ' 60 mph: f = 0.12, R = 60^2 / (15 (tan 6 deg + 0.12))
        Dim form As New frmTrafficMinCrvRad
        FormDriver.Calculate(form, "btnCalculate", "txtbxMPH=60", "txtbxANG=6")
        ' Worked: tan 6° = 0.1051, so 3600 / (15 * 0.2251) = 1066.17.
        Assert.Equal("1,066.173", form.lblOutput.Text)
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxMPH")
    End Sub

    <Fact>
    Public Sub CrestCurveWorksInFeetWhenMetric()
        ' S = 304.8 m = 1000 ft: LC = 6 * 1000^2 / 3093 = 1939.86 ft > S, shown in m, on every click
        Dim form As New frmTrafficCrstVrtCrvPass
        form.cbxMetric.Checked = True
        FormDriver.Calculate(form, "btnCalculate", "txtbxG1=3", "txtbxG2=-3", "txtbxS=304.8")
        ' 1939.86 ft * 0.3048 = 591.27 m.
        Assert.Equal("591.27", form.lblOutput.Text)
        Assert.Equal("LC > S", form.lblOutputLC.Text)
        FormDriver.Click(form.btnCalculate)
        ' A second click on unchanged inputs must give the same metric value.
        Assert.Equal("591.27", form.lblOutput.Text)
        FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxG2")
    End Sub

End Class
