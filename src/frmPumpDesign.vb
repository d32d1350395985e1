''' <summary>
''' Works out water horsepower, brake horsepower and motor input power for a pump from head, flow
''' and the pump and motor efficiencies, and shows each to three decimals. Each input box's
''' TextChanged handler keeps three matching fields: the raw text, whether it parsed and the parsed
''' number. The calculate button reads those fields, uses gallons per minute when that flow parses
''' and falls back to cubic feet per second, then fills the output labels. Saving and opening use
''' one fixed ten-line text layout, so the writer and the reader must change together.
''' </summary>
Public Class frmPumpDesign

    Private strInputTDH As String
    Private blnInputTDH As Boolean
    Private dblInputTDH As Double

    Private strInputGPM As String
    Private blnInputGPM As Boolean
    Private dblInputGPM As Double

    Private strInputCFS As String
    Private blnInputCFS As Boolean
    Private dblInputCFS As Double

    Private strInputPumpE As String
    Private blnInputPumpE As Boolean
    Private dblInputPumpE As Double

    Private strInputMotorE As String
    Private blnInputMotorE As Boolean
    Private dblInputMotorE As Double

    Private dblOutputWHP As Double
    Private dblOutputBHP As Double
    Private dblOutputMtrIn As Double

    Private strMetric As String

    Private Sub txtbxTDH_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxTDH.TextChanged
        ' The text box and its three fields change together here, so the calculate button sees
        ' every edit without reading the box again.
        strInputTDH = CStr(txtbxTDH.Text)
        blnInputTDH = Double.TryParse(strInputTDH, dblInputTDH)
    End Sub

    Private Sub txtbxGPM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxGPM.TextChanged
        strInputGPM = CStr(txtbxGPM.Text)
        blnInputGPM = Double.TryParse(strInputGPM, dblInputGPM)
    End Sub

    Private Sub txtbxCFS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxCFS.TextChanged
        strInputCFS = CStr(txtbxCFS.Text)
        blnInputCFS = Double.TryParse(strInputCFS, dblInputCFS)
    End Sub

    Private Sub txtbxPumpE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxPumpE.TextChanged
        strInputPumpE = CStr(txtbxPumpE.Text)
        blnInputPumpE = Double.TryParse(strInputPumpE, dblInputPumpE)
    End Sub

    Private Sub txtbxMotorE_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxMotorE.TextChanged
        strInputMotorE = CStr(txtbxMotorE.Text)
        blnInputMotorE = Double.TryParse(strInputMotorE, dblInputMotorE)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Head and both flows are parsed again from the saved text because the metric branches
        ' scale these doubles in place; without this a second click would convert them twice. A
        ' box that was never edited leaves its string Nothing, which fails to parse.
        blnInputTDH = Double.TryParse(strInputTDH, dblInputTDH)
        blnInputGPM = Double.TryParse(strInputGPM, dblInputGPM)
        blnInputCFS = Double.TryParse(strInputCFS, dblInputCFS)
        ' If both flows parse, the gallons-per-minute path wins. Efficiencies are percentages, so
        ' 80 means 80 percent.
        If blnInputTDH = True And blnInputGPM = True And blnInputPumpE = True And blnInputMotorE = True Then
            If cbxMetric.Checked = True Then
                ' Converts metres to feet and litres to US gallons, so the English formula below
                ' can serve both unit systems.
                dblInputTDH *= 3.280839893
                dblInputGPM *= 0.2641721
            End If
            ' With 500 gpm and 79.2 ft this gives 10 hp. At 80 percent pump efficiency the brake
            ' power is 12.5 hp, and at 90 percent motor efficiency the motor input is about 13.889
            ' hp.
            dblOutputWHP = dblInputGPM * dblInputTDH / 3960.0
            dblOutputBHP = dblOutputWHP * 100.0 / dblInputPumpE
            dblOutputMtrIn = dblOutputBHP * 100.0 / dblInputMotorE
            If cbxMetric.Checked = True Then
                ' Turns horsepower into kilowatts, at about 0.7457 kW per hp, for metric output.
                dblOutputWHP *= 0.7456999
                dblOutputBHP *= 0.7456999
                dblOutputMtrIn *= 0.7456999
            End If
            ' Each result is made into a string and then formatted to three decimal places.
            lblOutputWHP.Text = FormatNumber(dblOutputWHP.ToString, 3)
            lblOutputBHP.Text = FormatNumber(dblOutputBHP.ToString, 3)
            lblOutputMtrIn.Text = FormatNumber(dblOutputMtrIn.ToString, 3)
        ElseIf blnInputTDH = True And blnInputCFS = True And blnInputPumpE = True And blnInputMotorE = True Then
            If cbxMetric.Checked = True Then
                dblInputTDH *= 3.280839893
                ' Converts cubic metres to cubic feet.
                dblInputCFS *= 35.31466672
            End If
            ' Multiplies 62.4 lb per cubic foot of water by the flow and the head, then divides by
            ' 550 ft·lb/s per hp. For example, 1 cfs at 88.14 ft gives about 10 hp.
            dblOutputWHP = 62.4 * dblInputCFS * dblInputTDH / 550.0
            dblOutputBHP = dblOutputWHP * 100.0 / dblInputPumpE
            dblOutputMtrIn = dblOutputBHP * 100.0 / dblInputMotorE
            If cbxMetric.Checked = True Then
                dblOutputWHP *= 0.7456999
                dblOutputBHP *= 0.7456999
                dblOutputMtrIn *= 0.7456999
            End If
            lblOutputWHP.Text = FormatNumber(dblOutputWHP.ToString, 3)
            lblOutputBHP.Text = FormatNumber(dblOutputBHP.ToString, 3)
            lblOutputMtrIn.Text = FormatNumber(dblOutputMtrIn.ToString, 3)
        End If
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the whole form window, in compatible full-window mode.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click 'Save Inputs
        Dim SaveFile As System.Windows.Forms.DialogResult = dlgSave.ShowDialog
        If SaveFile = Windows.Forms.DialogResult.OK Then
            ' False overwrites any file that is already there.
            Dim writeFile As New System.IO.StreamWriter(dlgSave.FileName, False)
            ' The Finally block closes the writer even when a write fails.
            Try
                writeFile.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    writeFile.WriteLine("Metric")
                Else
                    writeFile.WriteLine("English")
                End If
                writeFile.WriteLine(txtbxTDH.Text)
                writeFile.WriteLine(txtbxGPM.Text)
                writeFile.WriteLine(txtbxCFS.Text)
                writeFile.WriteLine(txtbxPumpE.Text)
                writeFile.WriteLine(txtbxMotorE.Text)
                writeFile.WriteLine(lblOutputWHP.Text)
                writeFile.WriteLine(lblOutputBHP.Text)
                writeFile.WriteLine(lblOutputMtrIn.Text)
            Finally
                writeFile.Close() 'Close the stream
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click 'Open Previous Inputs
        Dim OpenFile As System.Windows.Forms.DialogResult = dlgOpen.ShowDialog
        If OpenFile = Windows.Forms.DialogResult.OK Then
            ' Lines are read back in the order the save handler wrote them. Each Text assignment
            ' fires that box's TextChanged handler, so the parse fields are refreshed as well.
            Dim readFile As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = (readFile.ReadLine)
            strMetric = (readFile.ReadLine)
            ' Any value other than exactly "Metric" clears the metric checkbox.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxTDH.Text = (readFile.ReadLine)
            txtbxGPM.Text = (readFile.ReadLine)
            txtbxCFS.Text = (readFile.ReadLine)
            txtbxPumpE.Text = (readFile.ReadLine)
            txtbxMotorE.Text = (readFile.ReadLine)
            lblOutputWHP.Text = (readFile.ReadLine)
            lblOutputBHP.Text = (readFile.ReadLine)
            lblOutputMtrIn.Text = (readFile.ReadLine)
            readFile.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Each click opens a new, modeless instance owned by this form.
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the calculator from a fixed path.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Clearing these boxes fires their handlers, so each parse flag becomes False and the
        ' calculate button does nothing until new values are entered.
        txtbxTDH.Text = ""
        txtbxGPM.Text = ""
        txtbxCFS.Text = ""
        txtbxPumpE.Text = ""
        txtbxMotorE.Text = ""
        lblOutputWHP.Text = ""
        lblOutputBHP.Text = ""
        lblOutputMtrIn.Text = ""
    End Sub

End Class
