''' <summary>
''' Computes an earthwork volume from two cross-sections by the average end area method and shows
''' the two areas and the volume in labels. Each input text box has a TextChanged handler that keeps
''' three fields for that box in step: the raw text, a parsed Double and a flag telling whether
''' parsing worked. The Calculate button reads only those parsed fields, never the text boxes
''' directly. Save and Open move the title, the unit choice, the eleven inputs and the three output
''' labels to and from a plain text file, one value per line, in one fixed order that both handlers
''' must share. The menu also prints the form, closes it and opens helper forms or the system
''' calculator.
''' </summary>
Public Class frmSurveyVolGrdSq

    Private strInputPt1El1 As String
    Private blnInputPt1El1 As Boolean
    Private dblInputPt1El1 As Double

    Private strInputPt1El2 As String
    Private blnInputPt1El2 As Boolean
    Private dblInputPt1El2 As Double

    Private strInputPt2El1 As String
    Private blnInputPt2El1 As Boolean
    Private dblInputPt2El1 As Double

    Private strInputPt2El2 As String
    Private blnInputPt2El2 As Boolean
    Private dblInputPt2El2 As Double

    Private strInputPt3El1 As String
    Private blnInputPt3El1 As Boolean
    Private dblInputPt3El1 As Double

    Private strInputPt3El2 As String
    Private blnInputPt3El2 As Boolean
    Private dblInputPt3El2 As Double

    Private strInputPt4El1 As String
    Private blnInputPt4El1 As Boolean
    Private dblInputPt4El1 As Double

    Private strInputPt4El2 As String
    Private blnInputPt4El2 As Boolean
    Private dblInputPt4El2 As Double

    Private strInputL12 As String
    Private blnInputL12 As Boolean
    Private dblInputL12 As Double

    Private strInputL34 As String
    Private blnInputL34 As Boolean
    Private dblInputL34 As Double

    Private strInputL As String
    Private blnInputL As Boolean
    Private dblInputL As Double

    ''' <summary>
    ''' The areas are kept as unrounded Doubles so the volume is built from full precision, not from
    ''' the two-decimal label text.
    ''' </summary>
    Private dblOutputA12 As Double
    Private dblOutputA34 As Double
    Private dblOutputVol As Double
    ''' <summary>
    ''' Holds the unit line read from an opened file; only the Open handler uses it.
    ''' </summary>
    Private strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Runs only when all eleven flags are True; otherwise the click does nothing and the
        ' labels keep their previous text. The flags start False, so every box must have held
        ' parseable text at least once.
        If blnInputPt1El1 And blnInputPt1El2 And blnInputPt2El1 And blnInputPt2El2 And blnInputPt3El1 And blnInputPt3El2 And blnInputPt4El1 And blnInputPt4El2 And blnInputL And blnInputL12 And blnInputL34 Then

            ' Width times the mean of the two elevation differences; e.g. differences 2 and 4 with
            ' L12 = 10 give 10 * 3 = 30. A negative difference reduces the area and is not
            ' rejected.
            dblOutputA12 = dblInputL12 * ((dblInputPt1El2 - dblInputPt1El1 + (dblInputPt2El2 - dblInputPt2El1)) / 2)
            ' FormatNumber rounds the displayed value to two decimals; the stored field stays
            ' unrounded.
            lblOutput1.Text = FormatNumber(dblOutputA12.ToString, 2)

            dblOutputA34 = dblInputL34 * ((dblInputPt3El2 - dblInputPt3El1 + (dblInputPt4El2 - dblInputPt4El1)) / 2)
            lblOutput2.Text = FormatNumber(dblOutputA34.ToString, 2)

            ' Mean of the two end areas times the length between them, divided by 27; e.g. areas
            ' 30 and 50 with L = 27 give 40 / 2 * 27 / 27 = 40.
            dblOutputVol = (dblOutputA12 + dblOutputA34) / 2 * dblInputL / 27

            If cbxMetric.Checked Then
                ' Multiplying by 27 cancels the earlier division, so in metric mode the volume is
                ' just mean area times length, 1080 in the example above.
                dblOutputVol = dblOutputVol * 27 'calculation is different for metric
            End If

            ' The volume is shown with three decimals, one more than the areas.
            lblOutput3.Text = FormatNumber(dblOutputVol.ToString, 3)


        End If

    End Sub

    ''' <summary>
    ''' Every input box has a handler with this same pattern, so the parsed value and its flag are
    ''' refreshed on each keystroke and also whenever code assigns the Text property.
    ''' </summary>
    Private Sub txtbxPt1El1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt1El1.TextChanged
        strInputPt1El1 = txtbxPt1El1.Text
        ' On failure TryParse sets the Double to 0 and the flag to False, so empty or partial text
        ' such as "-" blocks Calculate until the text parses.
        blnInputPt1El1 = Double.TryParse(strInputPt1El1, dblInputPt1El1)

    End Sub

    Private Sub txtbxPt1El2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt1El2.TextChanged
        strInputPt1El2 = txtbxPt1El2.Text
        blnInputPt1El2 = Double.TryParse(strInputPt1El2, dblInputPt1El2)

    End Sub


    Private Sub txtbxPt2El1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt2El1.TextChanged
        strInputPt2El1 = txtbxPt2El1.Text
        blnInputPt2El1 = Double.TryParse(strInputPt2El1, dblInputPt2El1)

    End Sub

    Private Sub txtbxPt2El2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt2El2.TextChanged
        strInputPt2El2 = txtbxPt2El2.Text
        blnInputPt2El2 = Double.TryParse(strInputPt2El2, dblInputPt2El2)

    End Sub

    Private Sub txtbxL12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL12.TextChanged
        strInputL12 = txtbxL12.Text
        blnInputL12 = Double.TryParse(strInputL12, dblInputL12)

    End Sub

    Private Sub txtbxPt3El1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt3El1.TextChanged
        strInputPt3El1 = txtbxPt3El1.Text
        blnInputPt3El1 = Double.TryParse(strInputPt3El1, dblInputPt3El1)

    End Sub

    Private Sub txtbxPt3El2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt3El2.TextChanged
        strInputPt3El2 = txtbxPt3El2.Text
        blnInputPt3El2 = Double.TryParse(strInputPt3El2, dblInputPt3El2)

    End Sub

    Private Sub txtbxPt4El1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt4El1.TextChanged
        strInputPt4El1 = txtbxPt4El1.Text
        blnInputPt4El1 = Double.TryParse(strInputPt4El1, dblInputPt4El1)

    End Sub

    Private Sub txtbxPt4El2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt4El2.TextChanged
        strInputPt4El2 = txtbxPt4El2.Text
        blnInputPt4El2 = Double.TryParse(strInputPt4El2, dblInputPt4El2)

    End Sub

    Private Sub txtbxL34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL34.TextChanged
        strInputL34 = txtbxL34.Text
        blnInputL34 = Double.TryParse(strInputL34, dblInputL34)

    End Sub

    Private Sub txtbxL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL.TextChanged
        strInputL = txtbxL.Text
        blnInputL = Double.TryParse(strInputL, dblInputL)

    End Sub

    ''' <summary>
    ''' Setting each box to an empty string fires its TextChanged handler, which clears every flag,
    ''' so Calculate does nothing until all boxes are filled again. The metric check box is left as
    ''' it is.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        'clear input textboxes and output labels
        txtbxTitle.Text = ""
        txtbxPt1El1.Text = ""
        txtbxPt1El2.Text = ""
        txtbxPt2El1.Text = ""
        txtbxPt2El2.Text = ""
        txtbxPt3El1.Text = ""
        txtbxPt3El2.Text = ""
        txtbxPt4El1.Text = ""
        txtbxPt4El2.Text = ""
        txtbxL12.Text = ""
        txtbxL34.Text = ""
        txtbxL.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
        lblOutput3.Text = ""

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Save

        Dim result2 As DialogResult
        result2 = dlgSave.ShowDialog()

        If result2 = Windows.Forms.DialogResult.OK Then 'Test button
            ' The False argument overwrites an existing file instead of appending to it.
            Dim writer As New IO.StreamWriter(dlgSave.FileName, False)
            Try

                ' The file layout is title, "Metric" or "English", the five section-1 inputs, the
                ' six section-2 and length inputs, then the three output label texts; the Open
                ' handler reads lines in exactly this order.
                writer.WriteLine(txtbxTitle.Text)

                If cbxMetric.Checked Then
                    writer.WriteLine("Metric")
                Else : writer.WriteLine("English")
                End If

                writer.WriteLine(txtbxPt1El1.Text)
                writer.WriteLine(txtbxPt1El2.Text)
                writer.WriteLine(txtbxPt2El1.Text)
                writer.WriteLine(txtbxPt2El2.Text)
                writer.WriteLine(txtbxL12.Text)

                writer.WriteLine(txtbxPt3El1.Text)
                writer.WriteLine(txtbxPt3El2.Text)
                writer.WriteLine(txtbxPt4El1.Text)
                writer.WriteLine(txtbxPt4El2.Text)
                writer.WriteLine(txtbxL34.Text)
                writer.WriteLine(txtbxL.Text)

                writer.WriteLine(lblOutput1.Text)
                writer.WriteLine(lblOutput2.Text)
                writer.WriteLine(lblOutput3.Text)

            Finally
                ' Closing in Finally flushes and releases the file even if a write throws.
                writer.Close()
            End Try

        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Open

        Dim result As DialogResult
        result = dlgOpen.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then 'Test button
            ' Reads the lines in the order Save wrote them; a file in any other layout puts values
            ' into the wrong boxes.
            Dim reader As New IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = reader.ReadLine()

            strMetric = reader.ReadLine()
            ' The comparison is exact, so any unit line other than "Metric", including "English",
            ' leaves the check box cleared.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If


            ' Assigning each Text fires its TextChanged handler, so the parsed values and flags
            ' match the loaded file without further code.
            txtbxPt1El1.Text = reader.ReadLine()
            txtbxPt1El2.Text = reader.ReadLine()
            txtbxPt2El1.Text = reader.ReadLine()
            txtbxPt2El2.Text = reader.ReadLine()
            txtbxL12.Text = reader.ReadLine()

            txtbxPt3El1.Text = reader.ReadLine()
            txtbxPt3El2.Text = reader.ReadLine()
            txtbxPt4El1.Text = reader.ReadLine()
            txtbxPt4El2.Text = reader.ReadLine()
            txtbxL34.Text = reader.ReadLine()
            txtbxL.Text = reader.ReadLine()

            ' The outputs are restored as the saved text, not recomputed, so they show what was
            ' saved even if the loaded inputs would give different results.
            lblOutput1.Text = reader.ReadLine()
            lblOutput2.Text = reader.ReadLine()
            lblOutput3.Text = reader.ReadLine()

            reader.Close()

        End If

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the whole window, including the title bar and borders, through the PowerPacks
        ' PrintForm component on this form.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        'Open Reference Form
        Dim objFormReference As New frmReferences
        ' Shows a new references form without blocking, with this form as its owner; each click
        ' creates another instance.
        objFormReference.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'Open Conversions Form

        Dim objFormConversions As New frmUnitConversion
        ' Same pattern as the references form: a new modeless instance owned by this form on each
        ' click.
        objFormConversions.Show(Me)

    End Sub

    ''' <summary>
    ''' Starts the Windows calculator from a fixed system path; the program does not wait for it or
    ''' use its result.
    ''' </summary>
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        ' Microsoft Windows Calculator Found At:C:\WINDOWS\system32\calc.exe
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")

    End Sub
End Class
