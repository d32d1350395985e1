Public Class OpenChannelTests

    <Fact>
    Public Sub ChannelFlowFromManning()
        Dim form As New frmChannelQ
        form.txtbxA.Text = "10"
        form.txtbxR.Text = "2"
        form.txtbxS.Text = "0.01"
        form.txtbxn.Text = "0.013"
        FormDriver.Click(form.btnCalculate)
        Assert.Equal("181.452", form.lblOutput.Text)
        ' an empty input leaves the result alone
        form.txtbxA.Text = ""
        form.txtbxR.Text = "3"
        FormDriver.Click(form.btnCalculate)
        Assert.Equal("181.452", form.lblOutput.Text)
        form.Dispose()
    End Sub

End Class
