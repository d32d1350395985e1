''' <summary>
''' Computes c, b and s from two thickness inputs, FP and t, and lets the user save, load, print and
''' clear the entries. Each input box's TextChanged handler parses its text into a flag and a Double
''' held in class fields. The Calculate click reads only those fields, so an input counts as usable
''' once its text parses. Calculate works in inches: it divides metric input by 25.4 first, picks
''' the s and b factors from the checked r radio button, then converts the results back. Save writes
''' eight lines in a fixed order, and Open reads them back into the controls in that same order.
''' </summary>
Public Class frmPavementFPT

    ''' <summary>
    ''' Holds the r tag text written to or read from a file; the save and open handlers share it,
    ''' and Calculate never reads it.
    ''' </summary>
    Dim strInputrbtn As String
    Dim strInputFP As String
    ''' <summary>
    ''' Each bln/dbl pair is refreshed by the matching TextChanged handler; when the flag is False,
    ''' TryParse has left the Double at 0.
    ''' </summary>
    Dim blnInputFP As Boolean
    Dim dblInputFP As Double
    Dim strInputt As String
    Dim blnInputt As Boolean
    Dim dblInputt As Double
    ''' <summary>
    ''' Results of the last Calculate, in the unit being displayed; only Calculate writes them.
    ''' </summary>
    Dim dblOutputc As Double
    Dim dblOutputb As Double
    Dim dblOutputs As Double
    ''' <summary>
    ''' Second line of a loaded file; any value other than exactly "Metric" turns the metric box
    ''' off.
    ''' </summary>
    Dim strMetric As String


    ''' <summary>
    ''' Shows blanks instead of numbers unless both inputs currently parse, so an empty or
    ''' non-numeric box clears the results.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'The relationship of these 3 variables FP, t, and c is: FP = (t + c). Algebraically rearranging this we get: c = FP - t.
        'to view this formula see FM 10-68, Engineer Concrete, 5-4

        If blnInputFP = True And blnInputt = True Then
            Dim dblFP As Double = dblInputFP
            Dim dblT As Double = dblInputt
            ' Converts millimetres to inches so the factors below apply to inch values; for
            ' example, 254 mm and 101.6 mm become 10 and 4.
            If cbxMetric.Checked = True Then
                dblFP = dblFP / 25.4
                dblT = dblT / 25.4
            End If

            ' No check keeps t below FP, so c can be zero or negative, and s and b scale with it.
            dblOutputc = dblFP - dblT
            ' Each r has its own pair of coefficients for s and b. If no r button is checked, s
            ' and b stay 0 while c is updated.
            dblOutputs = 0
            dblOutputb = 0
            ' These Ifs are independent of each other, so if more than one button were checked,
            ' the later block would win.
            If rbtnr06.Checked = True Then
                dblOutputs = 0.215 * dblOutputc
                dblOutputb = 0.8625 * dblOutputc
            End If
            If rbtnr08.Checked = True Then
                dblOutputs = 0.2075 * dblOutputc
                dblOutputb = 0.825 * dblOutputc
            End If
            If rbtnr10.Checked = True Then
                dblOutputs = 0.2 * dblOutputc
                dblOutputb = 0.8 * dblOutputc
            End If
            If rbtnr12.Checked = True Then
                dblOutputs = 0.1925 * dblOutputc
                dblOutputb = 0.7625 * dblOutputc
            End If
            If rbtnr14.Checked = True Then
                dblOutputs = 0.185 * dblOutputc
                dblOutputb = 0.725 * dblOutputc
            End If
            If rbtnr16.Checked = True Then
                dblOutputs = 0.1775 * dblOutputc
                dblOutputb = 0.7125 * dblOutputc
            End If

            If rbtnr18.Checked = True Then
                dblOutputs = 0.175 * dblOutputc
                dblOutputb = 0.6875 * dblOutputc
            End If
            If rbtnr20.Checked = True Then
                dblOutputs = 0.16625 * dblOutputc
                dblOutputb = 0.6625 * dblOutputc
            End If

            If rbtnr25.Checked = True Then
                dblOutputs = 0.1525 * dblOutputc
                dblOutputb = 0.6125 * dblOutputc
            End If
            If rbtnr30.Checked = True Then
                dblOutputs = 0.1425 * dblOutputc
                dblOutputb = 0.5625 * dblOutputc
            End If

            ' Converts all three results back to millimetres; in the example, c = 6 in with r10
            ' gives s = 1.2 and b = 4.8, which display as 152.40, 121.92 and 30.48.
            If cbxMetric.Checked = True Then
                dblOutputc = dblOutputc * 25.4
                dblOutputb = dblOutputb * 25.4
                dblOutputs = dblOutputs * 25.4
            End If
        Else
            lblOutputc.Text = ""
            lblOutputb.Text = ""
            lblOutputs.Text = ""
            Exit Sub
        End If

        ' FormatNumber rounds to two decimals for display, and the save handler stores this
        ' rounded label text rather than the full Double.
        lblOutputc.Text = FormatNumber(dblOutputc.ToString, 2)
        lblOutputb.Text = FormatNumber(dblOutputb.ToString, 2)
        lblOutputs.Text = FormatNumber(dblOutputs.ToString, 2)
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' ClientAreaOnly prints just the form's client area, without its border and title bar.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgresult As System.Windows.Forms.DialogResult
        Dim dlgStreamWriter As System.IO.StreamWriter
        dlgresult = dlgSave.ShowDialog()
        If dlgresult = Windows.Forms.DialogResult.OK Then
            ' False makes the writer overwrite any existing file instead of appending to it.
            dlgStreamWriter = New IO.StreamWriter(dlgSave.FileName, False)
            ' The line order here must match the reads in the open handler; Finally closes the
            ' file even if a write throws.
            Try
                dlgStreamWriter.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    dlgStreamWriter.WriteLine("Metric")
                Else
                    dlgStreamWriter.WriteLine("English")
                End If
                ' Turns the checked radio button into the tag text that the open handler's
                ' matching tests read back.
                If rbtnr06.Checked = True Then
                    strInputrbtn = "r06"
                End If
                If rbtnr08.Checked = True Then
                    strInputrbtn = "r08"
                End If
                If rbtnr10.Checked = True Then
                    strInputrbtn = "r10"
                End If
                If rbtnr12.Checked = True Then
                    strInputrbtn = "r12"
                End If
                If rbtnr14.Checked = True Then
                    strInputrbtn = "r14"
                End If
                If rbtnr16.Checked = True Then
                    strInputrbtn = "r16"
                End If
                If rbtnr18.Checked = True Then
                    strInputrbtn = "r18"
                End If
                If rbtnr20.Checked = True Then
                    strInputrbtn = "r20"
                End If
                If rbtnr25.Checked = True Then
                    strInputrbtn = "r25"
                End If
                If rbtnr30.Checked = True Then
                    strInputrbtn = "r30"
                End If
                dlgStreamWriter.WriteLine(strInputrbtn)
                dlgStreamWriter.WriteLine(txtbxFP.Text)
                dlgStreamWriter.WriteLine(txtbxt.Text)
                ' Outputs are saved as the label text currently shown, so blank labels are saved
                ' as empty lines.
                dlgStreamWriter.WriteLine(lblOutputc.Text)
                dlgStreamWriter.WriteLine(lblOutputb.Text)
                dlgStreamWriter.WriteLine(lblOutputs.Text)
            Finally
                dlgStreamWriter.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgresult As System.Windows.Forms.DialogResult
        Dim dlgStreamReader As System.IO.StreamReader

        'Data is saved in the following order
        '1 - title
        '2 - metric or english
        '3 - r value
        '4 - FP
        '5 - t
        '6 - c
        '7 - b
        '8 - s

        dlgresult = dlgOpen.ShowDialog()
        If dlgresult = Windows.Forms.DialogResult.OK Then
            dlgStreamReader = New IO.StreamReader(dlgOpen.FileName)
            ' Reads lines in the order the save handler writes them; ReadLine returns Nothing past
            ' the end of a shorter file.
            txtbxTitle.Text = dlgStreamReader.ReadLine
            strMetric = dlgStreamReader.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            strInputrbtn = dlgStreamReader.ReadLine
            ' A tag that matches none of these tests leaves the current radio selection unchanged.
            If strInputrbtn = "r06" Then
                rbtnr06.Checked = True
            End If
            If strInputrbtn = "r08" Then
                rbtnr08.Checked = True
            End If
            If strInputrbtn = "r10" Then
                rbtnr10.Checked = True
            End If
            If strInputrbtn = "r12" Then
                rbtnr12.Checked = True
            End If
            If strInputrbtn = "r14" Then
                rbtnr14.Checked = True
            End If
            If strInputrbtn = "r16" Then
                rbtnr16.Checked = True
            End If
            If strInputrbtn = "r18" Then
                rbtnr18.Checked = True
            End If
            If strInputrbtn = "r20" Then
                rbtnr20.Checked = True
            End If
            If strInputrbtn = "r25" Then
                rbtnr25.Checked = True
            End If
            If strInputrbtn = "r30" Then
                rbtnr30.Checked = True
            End If

            ' Setting these texts raises TextChanged, which re-parses the inputs, so a later
            ' Calculate uses the loaded values.
            txtbxFP.Text = dlgStreamReader.ReadLine
            txtbxt.Text = dlgStreamReader.ReadLine
            ' Results are shown as they were stored, not recomputed from the loaded inputs.
            lblOutputc.Text = dlgStreamReader.ReadLine
            lblOutputb.Text = dlgStreamReader.ReadLine
            lblOutputs.Text = dlgStreamReader.ReadLine
            dlgStreamReader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmNew As frmReferences
        frmNew = New frmReferences
        frmNew.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmNew As frmUnitConversion
        frmNew = New frmUnitConversion
        frmNew.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Launches the calculator program from a fixed system path.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear all fields for new input
        txtbxTitle.Text = ""
        ' The metric check box is not touched here and keeps its state.
        rbtnr06.Checked = False
        rbtnr08.Checked = False
        rbtnr10.Checked = False
        rbtnr12.Checked = False
        rbtnr14.Checked = False
        rbtnr16.Checked = False
        rbtnr18.Checked = False
        rbtnr20.Checked = False
        rbtnr25.Checked = False
        rbtnr30.Checked = False
        ' Emptying the input boxes fires TextChanged with empty text, which sets both flags False,
        ' so Calculate shows blanks until new numbers are typed.
        txtbxFP.Text = ""
        txtbxt.Text = ""
        lblOutputc.Text = ""
        lblOutputb.Text = ""
        lblOutputs.Text = ""

    End Sub

    Private Sub txtbxFP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxFP.TextChanged
        strInputFP = txtbxFP.Text
        ' TryParse uses the current culture's number format, and its result decides whether
        ' Calculate will use this input.
        blnInputFP = Double.TryParse(strInputFP, dblInputFP)
    End Sub

    Private Sub txtbxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxt.TextChanged
        strInputt = txtbxt.Text
        ' Same parsing as the FP box, feeding the t pair that Calculate reads.
        blnInputt = Double.TryParse(strInputt, dblInputt)
    End Sub
End Class
