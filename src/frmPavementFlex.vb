''' <summary>
''' Each input box is parsed again on every text change, and Calculate uses only the last parsed
''' values. If any box fails to parse, Calculate does nothing and the previous results stay on
''' screen.
''' </summary>
Public Class frmPavementFlex

    'Declare variables and bit tags to test user input for valid data.
    'Input variable for Esal required
    Private strInputESALr As String
    Private blnInputESALr As Boolean
    Private dblInputESALr As Double

    'Input variable for Zr
    Private strInputZR As String
    Private blnInputZR As Boolean
    Private dblInputZR As Double

    'Input variable for So
    Private strInputSo As String
    Private blnInputSo As Boolean
    Private dblInputSo As Double

    'Input variable for Structural Number
    Private strInputSN As String
    Private blnInputSN As Boolean
    Private dblInputSN As Double

    'Input variable for dPSI
    Private strInputdPSI As String
    Private blnInputdPSI As Boolean
    Private dblInputdPSI As Double

    'Input variable for MR
    Private strInputMR As String
    Private blnInputMR As Boolean
    Private dblInputMR As Double

    'Output variable for ESAL
    Private dblOutputESAL As Double

    'Declare Variables
    Private strMetric As String    'file I/O - metric units

    'Perform calculation
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Test input for valid data before proceeding
        If blnInputESALr = True And blnInputZR = True And blnInputSo = True And blnInputSN = True _
                And blnInputdPSI = True And blnInputMR = True Then

            ' The design equation's constants expect the subgrade modulus in psi, so a metric
            ' entry in kPa is scaled here. For example, 30000 kPa × 0.1450377 ≈ 4351 psi. Only
            ' this local copy is converted, so the stored input and the saved file keep the typed
            ' kPa value.
            Dim dblMR As Double = dblInputMR
            If cbxMetric.Checked = True Then
                'Convert input resilient modulus to psi if needed
                dblMR = dblMR * 0.1450377
            End If

            'Perform calculation for AASHTO equation with solution for ESAL
            dblOutputESAL = 10 ^ (((dblInputZR * dblInputSo) + (9.36 * (Math.Log10(dblInputSN + 1))) + (Math.Log10(dblInputdPSI / 2.7) / (0.4 + (1094 / ((dblInputSN + 1) ^ 5.19))))) + ((2.32 * Math.Log10(dblMR)) - 8.27))
            ' An MR or dPSI of zero drives a log to negative infinity, which gives an ESAL of 0. A
            ' negative MR, dPSI or SN+1 gives NaN, and since no comparison with NaN is true, the
            ' design then reads "Invalid Design".
            lblOutput.Text = FormatNumber(dblOutputESAL.ToString, 2)

            'Compare Required ESAL to Calculated ESAL for Valid or Invalid Design
            If dblInputESALr <= dblOutputESAL Then
                lblOutput2.Text = "Valid Design"
            Else
                lblOutput2.Text = "Invalid Design"
            End If

        End If

    End Sub

    'Test the user response for Esal required.
    Private Sub txtbxESALr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxESALr.TextChanged
        strInputESALr = txtbxESALr.Text
        ' TryParse follows the current culture and sets the value to 0 and the flag to False on
        ' empty or bad text.
        blnInputESALr = Double.TryParse(strInputESALr, dblInputESALr)
    End Sub

    'Test the user response for ZR.
    Private Sub txtbxZR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxZR.TextChanged
        strInputZR = txtbxZR.Text
        blnInputZR = Double.TryParse(strInputZR, dblInputZR)
    End Sub

    'Test the user response for So.
    Private Sub txtbxSo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxSo.TextChanged
        strInputSo = txtbxSo.Text
        blnInputSo = Double.TryParse(strInputSo, dblInputSo)
    End Sub

    'Test the user response for Structural Number.
    Private Sub txtbxSN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxSN.TextChanged
        strInputSN = txtbxSN.Text
        blnInputSN = Double.TryParse(strInputSN, dblInputSN)
    End Sub

    'Test the user response for dPSI.
    Private Sub txtbxdPSI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxdPSI.TextChanged
        strInputdPSI = txtbxdPSI.Text
        blnInputdPSI = Double.TryParse(strInputdPSI, dblInputdPSI)
    End Sub

    'Test the user response for MR.
    Private Sub txtbxMR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxMR.TextChanged
        strInputMR = txtbxMR.Text
        blnInputMR = Double.TryParse(strInputMR, dblInputMR)
    End Sub

    'Close this form.
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    'Print this form.
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    'Save content placed in blank fields by the user.
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim objWriter As System.IO.StreamWriter  'declare object
        Dim dlgResult As DialogResult = dlgSave.ShowDialog 'show dialog box to user to find file and allow to type in file name to save as
        If dlgResult = Windows.Forms.DialogResult.OK Then 'test to see if OK was clicked
            ' False overwrites an existing file instead of appending to it.
            objWriter = New System.IO.StreamWriter(dlgSave.FileName, False) 'open file named in dialog box for file i/o
            Try
                'write contents into file
                objWriter.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    objWriter.WriteLine("Metric")
                Else
                    objWriter.WriteLine("English")
                End If
                ' These lines must stay in the same order the Open handler reads them: title, unit
                ' system, six inputs, then two results.
                objWriter.WriteLine(txtbxESALr.Text)
                objWriter.WriteLine(txtbxZR.Text)
                objWriter.WriteLine(txtbxSo.Text)
                objWriter.WriteLine(txtbxSN.Text)
                objWriter.WriteLine(txtbxdPSI.Text)
                objWriter.WriteLine(txtbxMR.Text)
                objWriter.WriteLine(lblOutput.Text)
                objWriter.WriteLine(lblOutput2.Text)
            Finally
                objWriter.Close() 'close file when done
            End Try
        End If
    End Sub

    'Open saved file and load information in fields on screen.
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim objReader As System.IO.StreamReader 'declare object
        Dim dlgResult As DialogResult = dlgOpen.ShowDialog 'show open file dialog box to user
        If dlgResult = Windows.Forms.DialogResult.OK Then 'test to see if OK was clicked
            objReader = New System.IO.StreamReader(dlgOpen.FileName) 'open file chosen for file i/o
            'read contents from file
            txtbxTitle.Text = objReader.ReadLine
            'Display metric/english choice
            strMetric = objReader.ReadLine
            ' Any text other than exactly "Metric", including a missing line, loads as English
            ' units.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting each Text raises TextChanged, which re-parses the loaded values and sets the
            ' flags so Calculate works straight away.
            txtbxESALr.Text = objReader.ReadLine
            txtbxZR.Text = objReader.ReadLine
            txtbxSo.Text = objReader.ReadLine
            txtbxSN.Text = objReader.ReadLine
            txtbxdPSI.Text = objReader.ReadLine
            txtbxMR.Text = objReader.ReadLine
            ' The results are restored as saved, not recomputed, so they show the file's outcome
            ' even if the inputs were edited by hand.
            lblOutput.Text = objReader.ReadLine
            lblOutput2.Text = objReader.ReadLine
            objReader.Close() 'close file when done
        End If
    End Sub

    'Access references menu.
    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frmRef As New frmReferences
        frmRef.Show(Me)
    End Sub

    'Access conversions menu.
    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmConvert As New frmUnitConversion
        frmConvert.Show(Me)
    End Sub

    'Open Windows calculator program.
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    'Access AASHTO Guide file.
    Private Sub AASHTOGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AASHTOGuideToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\AASHTO Pavement Design.pdf")
    End Sub

    'Clear all fields on screen in order to use calculator for a new design.
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the boxes fires their TextChanged handlers and clears every flag, so Calculate
        ' stays inert until all six are filled again. The unit checkbox is left as it is.
        txtbxTitle.Text = ""
        txtbxESALr.Text = ""
        txtbxZR.Text = ""
        txtbxSo.Text = ""
        txtbxSN.Text = ""
        txtbxdPSI.Text = ""
        txtbxMR.Text = ""
        lblOutput.Text = ""
        lblOutput2.Text = ""
    End Sub

End Class
