''' <summary>
''' Computes a modified slab thickness from three inputs, h, hs and Ef, and shows it rounded to two
''' decimals. Each text box's TextChanged handler parses its text into a paired double and success
''' flag. Calculate runs only when all three flags are true, so an empty or unparsable box leaves
''' the previous output unchanged. With Metric checked, inputs are converted to inch units, the
''' formula is applied, and the result is scaled back by 25.4. Save writes six lines: title, unit
''' word, the three raw inputs and the output label. Open reads the same six lines back in that
''' order.
''' </summary>
Public Class frmFloorsModSoil

    'ACI 360R-06
    '9.3.2
    Dim strInputh, strInpuths, strInputEf As String
    ''' <summary>
    ''' All flags start False, so Calculate does nothing until each box has been edited to a
    ''' parseable number.
    ''' </summary>
    Dim blnInputh, blnInpuths, blnInputEf As Boolean
    Dim dblInputh, dblInpuths, dblInputEf As Double
    Dim dblOutputho As Double

    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        If blnInputh And blnInpuths And blnInputEf Then
            Dim dblEf As Double = dblInputEf
            Dim dblh As Double = dblInputh
            Dim dblhs As Double = dblInpuths
            If cbxMetric.Checked Then
                ' Metric inputs are scaled here: Ef by 0.1450377, and h and hs by 1/25.4 to turn
                ' millimetres into inches. Working copies are used so the parsed fields keep the
                ' user's own units.
                dblEf *= 0.1450377
                dblh *= 0.03937007874
                dblhs *= 0.03937007874
            End If
            ' Example: h=6, hs=12, Ef=27000 gives Ef^(1/3)=30 and 0.0063·30·12=2.268. Then
            ' 6^1.4≈12.286 and 2.268^1.4≈3.147, and (12.286−3.147)^(1/1.4)≈4.86. If the subtracted
            ' term exceeds h^1.4, the base is negative and the fractional power yields NaN.
            dblOutputho = ((dblh ^ 1.4) - (0.0063 * dblEf ^ (1 / 3) * dblhs) ^ 1.4) ^ (1 / 1.4)
            If cbxMetric.Checked Then
                dblOutputho *= 25.4
            End If
            lblOutput.Text = FormatNumber(dblOutputho.ToString, 2)

        End If


    End Sub

    Private Sub txtbxh_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxh.TextChanged
        strInputh = txtbxh.Text
        blnInputh = Double.TryParse(strInputh, dblInputh)
    End Sub

    Private Sub txtbxhs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxhs.TextChanged
        strInpuths = txtbxhs.Text
        blnInpuths = Double.TryParse(strInpuths, dblInpuths)
    End Sub

    Private Sub txtbxEf_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxEf.TextChanged
        strInputEf = txtbxEf.Text
        blnInputEf = Double.TryParse(strInputEf, dblInputEf)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult

        dlgResult = dlgSave.ShowDialog

        If dlgResult = System.Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file, and Finally closes the writer even if a write
            ' throws.
            Dim writer As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                writer.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked Then
                    writer.WriteLine("Metric")
                Else
                    writer.WriteLine("English")
                End If
                writer.WriteLine(txtbxh.Text)
                writer.WriteLine(txtbxhs.Text)
                writer.WriteLine(txtbxEf.Text)
                writer.WriteLine(lblOutput.Text)
            Finally
                writer.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult

        dlgResult = dlgOpen.ShowDialog

        If dlgResult = System.Windows.Forms.DialogResult.OK Then

            Dim reader As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = reader.ReadLine
            strMetric = reader.ReadLine
            ' Any unit line other than exactly "Metric" clears the checkbox.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting each Text raises its TextChanged handler, so the parsed values and flags are
            ' refreshed from the file.
            txtbxh.Text = reader.ReadLine
            txtbxhs.Text = reader.ReadLine
            txtbxEf.Text = reader.ReadLine
            ' The output is restored as saved, not recalculated.
            lblOutput.Text = reader.ReadLine
            reader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReference As New frmReferences
        frmReference.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmConversion As New frmUnitConversion
        frmConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Empty text fails TryParse, so the flags turn False; the Metric checkbox is left as it
        ' was.
        txtbxh.Text = ""
        txtbxhs.Text = ""
        txtbxEf.Text = ""
        lblOutput.Text = ""
    End Sub



End Class
