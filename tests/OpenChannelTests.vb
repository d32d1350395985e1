''' <summary>
''' Checks Manning's equation for open channels. frmChannelQ takes A and R directly. The shape forms
''' derive them from width, depth and side slopes, and report flow (Q forms) or velocity (V forms).
''' The tests also pin the circle's refusal of a depth over the diameter and the rectangular weir
''' flow.
''' </summary>
Public Class OpenChannelTests

    <Fact>
    Public Sub ChannelFlowFromManning()
        Dim form As New frmChannelQ
        ' Worked: 1.486 / 0.013 * 10 * 2^(2/3) * 0.01^0.5 = 181.452.
        form.txtbxA.Text = "10"
        form.txtbxR.Text = "2"
        form.txtbxS.Text = "0.01"
        form.txtbxn.Text = "0.013"
        FormDriver.Click(form.btnCalculate)
        Assert.Equal("181.452", form.lblOutput.Text)
        ' an empty input leaves the result alone
        form.txtbxA.Text = ""
        ' R changes too, so an unchanged result shows the empty A stopped the calculation rather
        ' than producing the same number again.
        form.txtbxR.Text = "3"
        FormDriver.Click(form.btnCalculate)
        Assert.Equal("181.452", form.lblOutput.Text)
        form.Dispose()
    End Sub

    ' Manning's equation on each channel shape's A and R (w = 4, d = 1 half circle; w = 10, d = 3
    ' parabola; w = 10, d = 2 rectangle, and as a trapezoid with both s = 0; w = 3, d = 2, s = 0.5
    ' trapezoid; d = 2, s = 0.5 and 0.25 V-ditch)
    <Theory>
    <InlineData("frmChannelQCircle", "19.677", "txtbxw=4", "txtbxd=1", "txtbxn=0.013", "txtbxS=0.01")>
    <InlineData("frmChannelVCircle", "8.009", "txtbxw=4", "txtbxd=1", "txtbxn=0.013", "txtbxS=0.01")>
    <InlineData("frmChannelQParabola", "99.429", "txtbxw=10", "txtbxd=3", "txtbxn=0.013", "txtbxS=0.001")>
    <InlineData("frmChannelVParabola", "4.971", "txtbxw=10", "txtbxd=3", "txtbxn=0.013", "txtbxS=0.001")>
    <InlineData("frmChannelQRectangle", "91.701", "txtbxw=10", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.001")>
    <InlineData("frmChannelVRectangle", "4.585", "txtbxw=10", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.001")>
    <InlineData("frmChannelQTrapezoid", "177.903", "txtbxw=3", "txtbxs1=0.5", "txtbxs2=0.5", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.01")>
    <InlineData("frmChannelVTrapezoid", "12.707", "txtbxw=3", "txtbxs1=0.5", "txtbxs2=0.5", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.01")>
    <InlineData("frmChannelQTrapezoid", "91.701", "txtbxw=10", "txtbxs1=0", "txtbxs2=0", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.001")>
    <InlineData("frmChannelVTrapezoid", "4.585", "txtbxw=10", "txtbxs1=0", "txtbxs2=0", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.001")>
    <InlineData("frmChannelQVditch", "131.954", "txtbxs1=0.5", "txtbxs2=0.25", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.01")>
    <InlineData("frmChannelVVditch", "10.996", "txtbxs1=0.5", "txtbxs2=0.25", "txtbxd=2", "txtbxn=0.013", "txtbxS=0.01")>
    Public Sub ShapeGivesManningFlowOrVelocity(ByVal form As String, ByVal expected As String, ByVal ParamArray inputs() As String)
        ' Each Q and V pair shares its inputs, so their expected values differ by the flow area:
        ' for the rectangle, 91.701 / 4.585 = 20 = 10 * 2. The trapezoid rows with both s = 0
        ' expect exactly the rectangle's values.
        Assert.Equal(expected, FormDriver.Result(form, "btnCalculate", "lblOutput", inputs))
    End Sub

    <Theory>
    <InlineData("frmChannelQCircle")>
    <InlineData("frmChannelVCircle")>
    Public Sub CircleRefusesDepthOverTheDiameter(ByVal form As String)
        Dim shown As String = Nothing
        ' The handler closes the message window that the too-deep input raises. shown is set only
        ' once Result returns, so the check below also proves the call finished and left the label
        ' empty.
        FormDriver.Answer(Of Form)(Sub() shown = FormDriver.Result(form, "btnCalculate", "lblOutput", {"txtbxw=4", "txtbxd=5", "txtbxn=0.013", "txtbxS=0.01"}),
                                   Sub(message) message.Close(), "MessageBoxForm")
        Assert.Equal("", shown)
    End Sub

    ''' <summary>
    ''' Worked: C = (0.6035 + 0.04065 + 0.0001475) * 1.00361^1.5 ≈ 0.6478, and with g = 32.2, Q =
    ''' (2/3) * 0.6478 * 10 * 8.025 ≈ 34.657.
    ''' </summary>
    <Fact>
    Public Sub RectangularWeirFlow()
        ' Q = (2/3) C B (2g)^0.5 H^1.5 with C = (0.6035 + 0.0813 H/Y + 0.000295/Y)(1 + 0.00361/H)^1.5
        Assert.Equal("34.657", FormDriver.Result("frmWeirRectangle", "btnCalculate", "lblOutput", {"rbtn0=on", "txtbxH=1", "txtbxB=10", "txtbxY=2"}))
    End Sub

End Class
