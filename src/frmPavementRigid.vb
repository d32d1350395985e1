' Computes the allowable traffic for a rigid pavement with the AASHTO rigid pavement equation and
' checks it against the required traffic. Each input text box keeps three form fields current on
' every text change: the raw text, a flag for whether it parsed, and the parsed Double. Calculate
' runs only when all eleven flags are set. It converts metric entries to US units in place,
' evaluates the equation, and then restores the entered values. Save and Open write and read one
' fixed line order, and Clear empties the boxes, which resets every flag through those same
' handlers.
Imports System.IO

Public Class frmPavementRigid

    ''' <summary>
    ''' For each input, the String holds the box text, the Boolean holds the TryParse result, and
    ''' the Double holds the parsed value, which is 0 when parsing fails.
    ''' </summary>
    Dim strInputESALr As String
    Dim blnInputESALr As Boolean
    Dim dblInputESALr As Double

    Dim strInputZR As String
    Dim blnInputZR As Boolean
    Dim dblInputZR As Double

    Dim strInputSo As String
    Dim blnInputSo As Boolean
    Dim dblInputSo As Double

    Dim strInputpt As String
    Dim blnInputpt As Boolean
    Dim dblInputpt As Double

    Dim strInputdPSI As String
    Dim blnInputdPSI As Boolean
    Dim dblInputdPSI As Double

    Dim strInputSc As String
    Dim blnInputSc As Boolean
    Dim dblInputSc As Double

    Dim strInputCd As String
    Dim blnInputCd As Boolean
    Dim dblInputCd As Double

    Dim strInputJ As String
    Dim blnInputJ As Boolean
    Dim dblInputJ As Double

    Dim strInputEc As String
    Dim blnInputEc As Boolean
    Dim dblInputEc As Double

    Dim strInputk As String
    Dim blnInputk As Boolean
    Dim dblInputk As Double

    Dim strInputD As String
    Dim blnInputD As Boolean
    Dim dblInputD As Double

    ''' <summary>
    ''' dblOutputESAL keeps the last computed allowable ESAL, and strMetric keeps the unit line read
    ''' by Open.
    ''' </summary>
    Dim dblOutputESAL As Double
    Dim strMetric As String

    ''' <summary>
    ''' If any input is missing or not numeric, the handler returns silently and leaves the previous
    ''' outputs on screen.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        'Verify inputs are provided
        If blnInputESALr = True And blnInputZR = True And blnInputSo = True And blnInputpt = True And blnInputdPSI = True And blnInputSc = True And blnInputCd = True And blnInputJ = True And blnInputEc = True And blnInputk = True And blnInputD = True Then

            ' The conversions overwrite the input fields, so the equation below always works in
            ' psi, psi/in and inches, for example D = 254 mm becomes 10 in.
            If cbxMetric.Checked = True Then
                dblInputSc = dblInputSc * 0.1450377                     'Sc converted in to psi
                dblInputEc = dblInputEc * 0.1450377                     'Ec converted into psi
                dblInputk = dblInputk * 3.7037                          'k converted into psi/in
                dblInputD = dblInputD / 25.4                            'D converted into in

            End If

            ' This is 10 raised to the equation's log10 result, with ^ binding tighter than * and
            ' /. For D = 10, 7.35·log10(11) ≈ 7.65, and 1.624e7/11^8.46 ≈ 0.025, so the
            ' serviceability term is divided by about 1.025.
            dblOutputESAL = 10 ^ (dblInputZR * dblInputSo + 7.35 * (Math.Log10(dblInputD + 1)) - 0.06 + Math.Log10(dblInputdPSI / 3) / (1 + 1.624 * 10 ^ 7 / (dblInputD + 1) ^ 8.46) + (4.22 - 0.32 * dblInputpt) * Math.Log10(dblInputSc * dblInputCd * (dblInputD ^ 0.75 - 1.132) / (215.63 * dblInputJ * (dblInputD ^ 0.75 - 18.42 / (dblInputEc / dblInputk) ^ 0.25))))
            ' The value is rounded to two decimals for display, and Save stores this formatted
            ' text rather than the Double.
            lblOutput.Text = FormatNumber(dblOutputESAL.ToString, 2)

            ' A required ESAL equal to the allowable value still counts as valid.
            If dblInputESALr <= dblOutputESAL Then
                lblOutput2.Text = "Design Valid"
            Else
                lblOutput2.Text = "Design Invalid"
            End If

            'Restore the entered metric values so a repeated calculation converts them only once
            If cbxMetric.Checked = True Then
                ' The strings were captured by the TextChanged handlers, so re-parsing them
                ' returns the unconverted numbers, and the parse results can be ignored because
                ' Calculate already required every flag.
                Double.TryParse(strInputSc, dblInputSc)
                Double.TryParse(strInputEc, dblInputEc)
                Double.TryParse(strInputk, dblInputk)
                Double.TryParse(strInputD, dblInputD)
            End If

        End If

    End Sub

    ''' <summary>
    ''' This handler fires on each keystroke and whenever code sets Text, as Open and Clear do, so
    ''' the flag always matches the current box content and an empty box blocks Calculate.
    ''' </summary>
    Private Sub txtbxESALr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxESALr.TextChanged

        strInputESALr = txtbxESALr.Text
        blnInputESALr = Double.TryParse(strInputESALr, dblInputESALr)

    End Sub

    Private Sub txtbxZR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxZR.TextChanged

        strInputZR = txtbxZR.Text
        blnInputZR = Double.TryParse(strInputZR, dblInputZR)

    End Sub

    ''' <summary>
    ''' This follows the same parse pattern as the other input handlers.
    ''' </summary>
    Private Sub txtbxSo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxSo.TextChanged
        strInputSo = txtbxSo.Text
        blnInputSo = Double.TryParse(strInputSo, dblInputSo)

    End Sub

    Private Sub txtbxdPSI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxdPSI.TextChanged
        strInputdPSI = txtbxdPSI.Text
        blnInputdPSI = Double.TryParse(strInputdPSI, dblInputdPSI)

    End Sub

    Private Sub txtbxpt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxpt.TextChanged
        strInputpt = txtbxpt.Text
        blnInputpt = Double.TryParse(strInputpt, dblInputpt)

    End Sub

    Private Sub txtbxSc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxSc.TextChanged
        strInputSc = txtbxSc.Text
        blnInputSc = Double.TryParse(strInputSc, dblInputSc)

    End Sub

    Private Sub txtbxCd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxCd.TextChanged
        strInputCd = txtbxCd.Text
        blnInputCd = Double.TryParse(strInputCd, dblInputCd)

    End Sub

    Private Sub txtbxJ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxJ.TextChanged
        strInputJ = txtbxJ.Text
        blnInputJ = Double.TryParse(strInputJ, dblInputJ)

    End Sub

    Private Sub txtbxEc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxEc.TextChanged
        strInputEc = txtbxEc.Text
        blnInputEc = Double.TryParse(strInputEc, dblInputEc)

    End Sub

    Private Sub txtbxk_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxk.TextChanged
        strInputk = txtbxk.Text
        blnInputk = Double.TryParse(strInputk, dblInputk)

    End Sub

    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        blnInputD = Double.TryParse(strInputD, dblInputD)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Only the form's client area is printed, not its title bar or borders.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    ''' <summary>
    ''' Writes fifteen lines in a fixed order: title, unit word, the eleven inputs, and the two
    ''' output labels. Open depends on exactly this order. An existing file is overwritten, and
    ''' cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        Dim writer As StreamWriter
        Dim dlg As DialogResult = dlgSave.ShowDialog

        If dlg = Windows.Forms.DialogResult.OK Then
            writer = New StreamWriter(dlgSave.FileName, False)
            ' The Finally block closes the writer even if a write throws, so the file is not left
            ' open.
            Try

                writer.WriteLine(txtbxTitle.Text)
                ' Only the exact word "Metric" is recognised on reload, and anything else loads as
                ' English units.
                If cbxMetric.Checked = True Then
                    writer.WriteLine("Metric")
                Else
                    writer.WriteLine("English")
                End If
                writer.WriteLine(txtbxESALr.Text)
                writer.WriteLine(txtbxZR.Text)
                writer.WriteLine(txtbxSo.Text)
                writer.WriteLine(txtbxpt.Text)
                writer.WriteLine(txtbxdPSI.Text)
                writer.WriteLine(txtbxSc.Text)
                writer.WriteLine(txtbxCd.Text)
                writer.WriteLine(txtbxJ.Text)
                writer.WriteLine(txtbxEc.Text)
                writer.WriteLine(txtbxk.Text)
                writer.WriteLine(txtbxD.Text)

                writer.WriteLine(lblOutput.Text)
                writer.WriteLine(lblOutput2.Text)


            Finally
                writer.Close()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Reads the lines back in Save's order. Setting each Text fires its TextChanged handler, so
    ''' the input fields are re-parsed, while the outputs are restored as saved text and not
    ''' recomputed.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Dim reader As StreamReader
        Dim dlg As DialogResult = dlgOpen.ShowDialog

        If dlg = Windows.Forms.DialogResult.OK Then
            reader = New StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = reader.ReadLine
            strMetric = reader.ReadLine
            ' Any other line, including "English", leaves the metric box unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxESALr.Text = reader.ReadLine
            txtbxZR.Text = reader.ReadLine
            txtbxSo.Text = reader.ReadLine
            txtbxpt.Text = reader.ReadLine
            txtbxdPSI.Text = reader.ReadLine
            txtbxSc.Text = reader.ReadLine
            txtbxCd.Text = reader.ReadLine
            txtbxJ.Text = reader.ReadLine
            txtbxEc.Text = reader.ReadLine
            txtbxk.Text = reader.ReadLine
            txtbxD.Text = reader.ReadLine

            lblOutput.Text = reader.ReadLine
            lblOutput2.Text = reader.ReadLine


            reader.Close()

        End If

    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        ' Each click creates a new, non-modal references window owned by this form.
        Dim child As frmReferences
        child = New frmReferences
        child.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim child As frmUnitConversion
        child = New frmUnitConversion
        child.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Launches the calculator program from a fixed system path.
        Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub AASHTOGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AASHTOGuideToolStripMenuItem.Click
        ' Opens the document at a fixed install path, which relies on the viewer associated with
        ' that file type.
        Process.Start("C:\Program Files\CE Calc\References\AASHTO Pavement Design.pdf")
    End Sub

    ''' <summary>
    ''' Emptying the input boxes fires their TextChanged handlers, which sets every flag to False,
    ''' so Calculate stays inactive until all inputs are entered again.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click

        txtbxTitle.Text = ""
        txtbxESALr.Text = ""
        txtbxZR.Text = ""
        txtbxSo.Text = ""
        txtbxpt.Text = ""
        txtbxdPSI.Text = ""
        txtbxSc.Text = ""
        txtbxCd.Text = ""
        txtbxJ.Text = ""
        txtbxEc.Text = ""
        txtbxk.Text = ""
        txtbxD.Text = ""
        lblOutput.Text = ""
        lblOutput2.Text = ""

    End Sub
End Class
