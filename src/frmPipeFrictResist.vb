''' <summary>
''' Computes two pipe results from nine numeric entries and lets the user save, reload, print or
''' clear them. Each input box's TextChanged handler keeps a copy of its text, a parse-success flag
''' and the parsed value in the fields below. The Calculate button reads those fields, converts
''' metric entries into the units its formulas use, computes both results, and converts them back
''' when Metric is checked. Save and Open share one fixed thirteen-line text layout, and loading a
''' file refreshes the fields through the same TextChanged handlers.
''' </summary>
Public Class frmPipeFrictResist
    ''' <summary>
    ''' Each input has a string, flag and value triple. The flag is True only while the box's text
    ''' parses as a Double, and Calculate runs only when all nine flags are True.
    ''' </summary>
    Private strInputA As String
    Private blnInputA As Boolean
    Private dblInputA As Double
    Private strInputfc As String
    Private blnInputfc As Boolean
    Private dblInputfc As Double
    Private strInputCs As String
    Private blnInputCs As Boolean
    Private dblInputCs As Double
    Private strInputw As String
    Private blnInputw As Boolean
    Private dblInputw As Double
    Private strInputR As String
    Private blnInputR As Boolean
    Private dblInputR As Double
    Private strInputH As String
    Private blnInputH As Boolean
    Private dblInputH As Double
    Private strInputfp As String
    Private blnInputfp As Boolean
    Private dblInputfp As Double
    Private strInputAngle As String
    Private blnInputAngle As Boolean
    Private dblInputAngle As Double
    Private strInputD As String
    Private blnInputD As Boolean
    Private dblInputD As Double
    ''' <summary>
    ''' Results of the last calculation, in metric units when Metric was checked at that time.
    ''' </summary>
    Private dblOutputf As Double
    Private dblOutputs As Double
    ''' <summary>
    ''' Second line of the last opened file; only the exact text "Metric" checks the unit box.
    ''' </summary>
    Private strMetric As String

    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        ' If any box is empty or not numeric, the click does nothing and the previous results stay
        ' shown.
        If (blnInputA And blnInputfc And blnInputCs And blnInputw And blnInputR And blnInputH And blnInputfp And blnInputAngle And blnInputD) Then

            ' These five are re-parsed from their stored text because the steps below scale them
            ' in place; without this, a second click in metric mode would apply the factors again.
            ' fc, R, fp and Angle are never scaled, so their handler-parsed values are used as
            ' they are.
            Double.TryParse(strInputA, dblInputA)
            Double.TryParse(strInputCs, dblInputCs)
            Double.TryParse(strInputw, dblInputw)
            Double.TryParse(strInputH, dblInputH)
            Double.TryParse(strInputD, dblInputD)

            ' The checkbox is read at click time, so toggling it converts nothing in the boxes;
            ' only the values used in this calculation change.
            If (cbxMetric.Checked = True) Then
                dblInputA = dblInputA * 3.280839893
                dblInputCs = dblInputCs * 0.020885434304149134
                dblInputw = dblInputw * 0.06242796
                dblInputH = dblInputH * 3.280839895
                dblInputD = dblInputD * 0.03937007874
            End If

            ' D is divided by 12 in both modes, after any metric factor, so an entry of 24 becomes
            ' 2.
            dblInputD = dblInputD / 12

            ' 0.01745329252 converts degrees to radians, and fp multiplies the angle inside the
            ' tangent rather than the tangent itself. Example: Angle 30 and fp 1 give tan(0.5236),
            ' about 0.577.
            dblOutputf = dblInputA * dblInputfc * dblInputCs + 3.1416 * dblInputw * dblInputR * dblInputH * dblInputD * Math.Tan(dblInputAngle * 0.01745329252 * dblInputfp)

            ' With K = tan²(45° + Angle/2), this is w·(H + D/2)·K + 2·Cs·√K. Example: Angle 30
            ' gives tan 60° ≈ 1.732 and K ≈ 3.0, so s ≈ 3·w·(H + D/2) + 3.464·Cs.
            dblOutputs = (dblInputw * (dblInputH + (dblInputD / 2)) * ((Math.Tan((45 + (dblInputAngle / 2)) * 0.01745329252)) ^ 2)) + (2 * dblInputCs * (((Math.Tan((45 + (dblInputAngle / 2)) * 0.01745329252)) ^ 2) ^ 0.5))

            ' Results are converted back only after both formulas have run on the converted
            ' inputs.
            If (cbxMetric.Checked = True) Then
                dblOutputf = dblOutputf * 14.593902887139107
                dblOutputs = dblOutputs * 47.88025881607319
            End If

            ' Shown with three decimals; Save writes these label texts, not the doubles.
            lblOutput.Text = FormatNumber(dblOutputf.ToString, 3)
            lblOutputs.Text = FormatNumber(dblOutputs.ToString, 3)

        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the whole window, including the current inputs and results.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult = dlgSave.ShowDialog
        Dim OutFile As System.IO.StreamWriter

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file. The line order here must match the read order in
            ' the Open handler: title, unit word, nine inputs, two results.
            OutFile = New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                OutFile.WriteLine(txtbxTitle.Text)
                If (cbxMetric.Checked = True) Then
                    OutFile.WriteLine("Metric")
                Else
                    OutFile.WriteLine("English")
                End If
                OutFile.WriteLine(txtbxA.Text)
                OutFile.WriteLine(txtbxfc.Text)
                OutFile.WriteLine(txtbxCs.Text)
                OutFile.WriteLine(txtbxw.Text)
                OutFile.WriteLine(txtbxR.Text)
                OutFile.WriteLine(txtbxH.Text)
                OutFile.WriteLine(txtbxfp.Text)
                OutFile.WriteLine(txtbxAngle.Text)
                OutFile.WriteLine(txtbxD.Text)
                OutFile.WriteLine(lblOutput.Text)
                OutFile.WriteLine(lblOutputs.Text)

            Finally
                ' Closes the file even if a write throws.
                OutFile.Close()
            End Try
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult = dlgOpen.ShowDialog
        Dim OutFile As System.IO.StreamReader

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Assigning each text box raises its TextChanged handler, so the parsed fields and
            ' flags refresh as if the values were typed. Results are restored as saved text, not
            ' recalculated.
            OutFile = New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = OutFile.ReadLine
            strMetric = OutFile.ReadLine
            If (strMetric = "Metric") Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxA.Text = OutFile.ReadLine
            txtbxfc.Text = OutFile.ReadLine
            txtbxCs.Text = OutFile.ReadLine
            txtbxw.Text = OutFile.ReadLine
            txtbxR.Text = OutFile.ReadLine
            txtbxH.Text = OutFile.ReadLine
            txtbxfp.Text = OutFile.ReadLine
            txtbxAngle.Text = OutFile.ReadLine
            txtbxD.Text = OutFile.ReadLine
            lblOutput.Text = OutFile.ReadLine
            lblOutputs.Text = OutFile.ReadLine
            OutFile.Close()
        End If
    End Sub

    Private Sub txtbxA_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxA.TextChanged
        strInputA = txtbxA.Text
        blnInputA = Double.TryParse(strInputA, dblInputA)
    End Sub

    Private Sub txtbxfc_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxfc.TextChanged
        strInputfc = txtbxfc.Text
        blnInputfc = Double.TryParse(strInputfc, dblInputfc)
    End Sub

    Private Sub txtbxCs_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxCs.TextChanged
        strInputCs = txtbxCs.Text
        blnInputCs = Double.TryParse(strInputCs, dblInputCs)
    End Sub

    Private Sub txtbxw_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxw.TextChanged
        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)
    End Sub

    Private Sub txtbxR_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
        blnInputR = Double.TryParse(strInputR, dblInputR)
    End Sub

    Private Sub txtbxH_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxH.TextChanged
        strInputH = txtbxH.Text
        blnInputH = Double.TryParse(strInputH, dblInputH)
    End Sub

    Private Sub txtbxfp_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxfp.TextChanged
        strInputfp = txtbxfp.Text
        blnInputfp = Double.TryParse(strInputfp, dblInputfp)
    End Sub

    Private Sub txtbxAngle_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxAngle.TextChanged
        strInputAngle = txtbxAngle.Text
        blnInputAngle = Double.TryParse(strInputAngle, dblInputAngle)
    End Sub

    Private Sub txtbxD_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frm As New frmReferences

        frm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frm As New frmUnitConversion

        frm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the calculator from a fixed system path.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        ' Emptying each box makes its TryParse fail, which clears all nine flags, so Calculate
        ' does nothing until every input is entered again.
        txtbxTitle.Text = ""
        txtbxA.Text = ""
        txtbxfc.Text = ""
        txtbxCs.Text = ""
        txtbxw.Text = ""
        txtbxR.Text = ""
        txtbxH.Text = ""
        txtbxfp.Text = ""
        txtbxAngle.Text = ""
        txtbxD.Text = ""
        lblOutput.Text = ""
        lblOutputs.Text = ""
    End Sub
End Class
