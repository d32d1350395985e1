Public Class DensityFactorTests

    ' kg/m^3 to pcf is 0.06242796, in the three forms that take a metric density.
    <Fact>
    Public Sub MetricDensityIsTurnedIntoPcf()
        ' Wt = Ct w Bt^2: 1.5 * 119.99 pcf * (2 ft)^2 = 719.9 plf, in N/m
        Dim trench As New frmTrenchLDRigidPipe
        trench.cbxMetric.Checked = True
        FormDriver.Calculate(trench, "btnCalculate", "txtbxCt=1.5", "txtbxw=1922", "txtbxBt=609.6")
        Assert.Equal("10,506.43", trench.lblOutput.Text)

        ' As = F L w / (2 Fs) = 2 * 32.81 ft * 124.86 pcf / (2 * 43511 psi) sq in, in sq cm
        Dim steel As New frmPavementAs
        steel.cbxMetric.Checked = True
        FormDriver.Calculate(steel, "btnCalculate", "txtbxF=2", "txtbxL=10", "txtbxw=2000", "txtbxFs=300000")
        Assert.Equal("0.61", steel.lblOutput.Text)

        Dim friction As New frmPipeFrictResist
        friction.cbxMetric.Checked = True
        FormDriver.Calculate(friction, "btnCalculate", "txtbxA=1", "txtbxfc=0.5", "txtbxCs=1000", "txtbxw=1601.8", "txtbxR=1", "txtbxH=1", "txtbxfp=1", "txtbxAngle=30", "txtbxD=610")
        Assert.Equal("17,879.971", friction.lblOutput.Text)
        Assert.Equal("64,962.064", friction.lblOutputs.Text)
    End Sub

End Class
