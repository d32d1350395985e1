''' <summary>
''' Restrained joint length calculator form. Each input text box keeps a string, a parse-success
''' flag and a parsed Double in form fields, updated on every edit. The Calculate button runs only
''' when all seven flags are true, then applies the length formula and shows the result to three
''' decimals. Save and Open write and read the title, the unit choice, the seven inputs and the
''' output as ten lines in one fixed order. Setting the boxes' text, as Open and Clear do, raises
''' the same TextChanged handlers, so the fields and flags stay in step with what is shown.
''' </summary>
Public Class frmRestrainedJointLength
    Dim strInputp As String
    Dim blnInputp As Boolean
    Dim dblInputp As Double
    Dim strInputR As String
    Dim blnInputR As Boolean
    Dim dblInputR As Double
    Dim strInputAngle As String
    Dim blnInputAngle As Boolean
    Dim dblInputAngle As Double
    Dim strInputs As String
    Dim blnInputs As Boolean
    Dim dblInputs As Double
    Dim strInputFS As String
    Dim blnInputFS As Boolean
    Dim dblInputFS As Double
    Dim strInputD As String
    Dim blnInputD As Boolean
    Dim dblInputD As Double
    Dim strInputf As String
    Dim blnInputf As Boolean
    Dim dblInputf As Double
    Dim dblOutputL As Double
    Dim strMetric As String
    ''' <summary>
    ''' Each click re-parses p, R, s, f and D from their stored strings before the metric scaling,
    ''' so the scaling starts from the raw entries and never compounds over repeated clicks. FS and
    ''' Angle are not scaled, so their values from the TextChanged handlers are used as they are.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        If blnInputp = True And blnInputR = True And blnInputAngle = True And blnInputs = True And blnInputFS = True And blnInputD = True And blnInputf = True Then
            Double.TryParse(strInputp, dblInputp)
            Double.TryParse(strInputR, dblInputR)
            Double.TryParse(strInputs, dblInputs)
            Double.TryParse(strInputf, dblInputf)
            Double.TryParse(strInputD, dblInputD)
            ' Metric entries are scaled by fixed factors into the units the formula works in. The
            ' result is then scaled back after the formula.
            If cbxMetric.Checked = True Then
                dblInputp = dblInputp * 0.1450377
                dblInputR = dblInputR * 0.03937007874
                dblInputs = dblInputs * 0.020885434304149134
                dblInputf = dblInputf * 0.06852176609186916
                dblInputD = dblInputD * 0.03937007874
            End If
            ' The angle is halved and turned into radians, which Math.Tan needs, and 3.1416
            ' approximates pi. For example, R=2, p=100, FS=1.5, angle=90 (tan 45° = 1), f=10, D=12
            ' and s=100 give 7539.84 / (20 + 100) = 62.832.
            dblOutputL = (4 * 3.1416 * (dblInputR ^ 2) * dblInputp * dblInputFS * Math.Tan(dblInputAngle / 2 * 0.01745329252)) / (2 * dblInputf * Math.Tan(dblInputAngle / 2 * 0.01745329252) + dblInputD / 12 * dblInputs)
            If cbxMetric.Checked = True Then
                dblOutputL = dblOutputL * 0.3048
            End If
            ' The number is turned into a string and back, and FormatNumber rounds it to three
            ' decimal places.
            lblOutput.Text = FormatNumber(dblOutputL.ToString, 3)
        End If
    End Sub

    ''' <summary>
    ''' This and the other input handlers run on every edit, including edits made in code, and
    ''' record whether the current text parses as a Double.
    ''' </summary>
    Private Sub txtbxR_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text
        blnInputR = Double.TryParse(strInputR, dblInputR)
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    ''' <summary>
    ''' Writes ten lines: title, "Metric" or "English", then p, R, Angle, s, FS, D and f, then the
    ''' output label. Open relies on this exact order.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult
        Dim objfile As IO.StreamWriter
        dlgResult = dlgSave.ShowDialog
        If dlgResult = Windows.Forms.DialogResult.OK Then
            objfile = New IO.StreamWriter(dlgSave.FileName, False)
            ' Finally closes the writer even if a write throws, so the file is released.
            Try
                objfile.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    objfile.WriteLine("Metric")
                Else
                    objfile.WriteLine("English")
                End If
                objfile.WriteLine(txtbxp.Text)
                objfile.WriteLine(txtbxR.Text)
                objfile.WriteLine(txtbxAngle.Text)
                objfile.WriteLine(txtbxs.Text)
                objfile.WriteLine(txtbxFS.Text)
                objfile.WriteLine(txtbxD.Text)
                objfile.WriteLine(txtbxf.Text)
                objfile.WriteLine(lblOutput.Text)
            Finally
                objfile.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads lines in the same order Save writes them. Any text other than "Metric" clears the
    ''' metric box. Assigning each text box raises its TextChanged handler, which refreshes the
    ''' parsed fields and flags before Calculate is used.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult
        Dim objfile As IO.StreamReader
        dlgResult = dlgOpen.ShowDialog
        If dlgResult = Windows.Forms.DialogResult.OK Then
            objfile = New IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = objfile.ReadLine
            strMetric = objfile.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxp.Text = objfile.ReadLine
            txtbxR.Text = objfile.ReadLine
            txtbxAngle.Text = objfile.ReadLine
            txtbxs.Text = objfile.ReadLine
            txtbxFS.Text = objfile.ReadLine
            txtbxD.Text = objfile.ReadLine
            txtbxf.Text = objfile.ReadLine
            ' The saved result is restored as text and is not recomputed from the loaded inputs.
            lblOutput.Text = objfile.ReadLine
            objfile.Close()
        End If
    End Sub

    Private Sub txtbxp_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxp.TextChanged
        strInputp = txtbxp.Text
        blnInputp = Double.TryParse(strInputp, dblInputp)
    End Sub

    Private Sub txtbxAngle_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxAngle.TextChanged
        strInputAngle = txtbxAngle.Text
        blnInputAngle = Double.TryParse(strInputAngle, dblInputAngle)
    End Sub

    Private Sub txtbxs_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxs.TextChanged
        strInputs = txtbxs.Text
        blnInputs = Double.TryParse(strInputs, dblInputs)
    End Sub

    Private Sub txtbxFS_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxFS.TextChanged
        strInputFS = txtbxFS.Text
        blnInputFS = Double.TryParse(strInputFS, dblInputFS)
    End Sub

    Private Sub txtbxD_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub

    Private Sub txtbxf_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxf.TextChanged
        strInputf = txtbxf.Text
        blnInputf = Double.TryParse(strInputf, dblInputf)
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReference As New frmReferences
        frmReference.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    ''' <summary>
    ''' Emptying the inputs makes every TryParse fail in the handlers, so Calculate does nothing
    ''' until all inputs are filled in again.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxp.Text = ""
        txtbxR.Text = ""
        txtbxAngle.Text = ""
        txtbxs.Text = ""
        txtbxFS.Text = ""
        txtbxD.Text = ""
        txtbxf.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
