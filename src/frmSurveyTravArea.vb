' Computes the area enclosed by three, four or five surveyed X/Y points with the shoelace formula
' and lets the user save, reload and print the figures. Each coordinate text box keeps a parsed
' value and a success flag in the form's fields as the user types, and the Calculate button uses
' those flags to pick how many points to use. The result is shown in acres, or in hectares when
' the metric box is checked. Save and Open write and read one plain-text line per field in a fixed
' order, so the two handlers must stay in step.
Option Explicit On
Option Strict On
Imports System.IO
Imports System.IO.FileStream
Imports System.Drawing.Printing

Public Class frmSurveyTravArea
    ''' <summary>
    ''' Each point coordinate has three fields: the raw text, whether it parsed as a Double, and the
    ''' parsed value. Only the text-changed handlers write them.
    ''' </summary>
    Dim strInputX1 As String, blnInputX1 As Boolean, dblInputX1 As Double
    Dim strInputX2 As String, blnInputX2 As Boolean, dblInputX2 As Double
    Dim strInputX3 As String, blnInputX3 As Boolean, dblInputX3 As Double
    Dim strInputX4 As String, blnInputX4 As Boolean, dblInputX4 As Double
    Dim strInputX5 As String, blnInputX5 As Boolean, dblInputX5 As Double

    Dim strInputY1 As String, blnInputY1 As Boolean, dblInputY1 As Double
    Dim strInputY2 As String, blnInputY2 As Boolean, dblInputY2 As Double
    Dim strInputY3 As String, blnInputY3 As Boolean, dblInputY3 As Double
    Dim strInputY4 As String, blnInputY4 As Boolean, dblInputY4 As Double
    Dim strInputY5 As String, blnInputY5 As Boolean, dblInputY5 As Double

    ''' <summary>
    ''' A1 and A2 hold the two diagonal cross-product sums of the shoelace formula, and A holds the
    ''' final area.
    ''' </summary>
    Dim dblOutputA1 As Double
    Dim dblOutputA2 As Double
    Dim dblOutputA As Double

    ''' <summary>
    ''' Holds the unit line read back from a file. It is written only when a file is opened.
    ''' </summary>
    Dim strMetric As String

    ''' <summary>
    ''' Tries five points first, then four, then three. If point 5 fails to parse but points 1 to 4
    ''' parse, the four-point branch runs. With fewer than three valid points nothing is recomputed,
    ''' and the labels keep their old text.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'calculate 5 points
        If blnInputX1 And blnInputX2 And blnInputX3 And blnInputX4 And blnInputX5 And blnInputY1 And blnInputY2 And blnInputY3 And blnInputY4 And blnInputY5 Then
            ' Multiplies each X by the next point's Y, with the last point wrapping back to point
            ' 1. This closes the polygon.
            dblOutputA1 = (dblInputX1 * dblInputY2) + (dblInputX2 * dblInputY3) + (dblInputX3 * dblInputY4) + (dblInputX4 * dblInputY5) + (dblInputX5 * dblInputY1)
            ' The two sums are shown before any metric scaling, so they stay in the input's own
            ' squared units.
            lblOutput1.Text = FormatNumber(dblOutputA1.ToString, 2)

            dblOutputA2 = (dblInputX2 * dblInputY1) + (dblInputX3 * dblInputY2) + (dblInputX4 * dblInputY3) + (dblInputX5 * dblInputY4) + (dblInputX1 * dblInputY5)
            lblOutput2.Text = FormatNumber(dblOutputA2.ToString, 2)

            If cbxMetric.Checked Then
                ' In metric mode the coordinates are metres, so the sums in square metres are
                ' turned into square feet (10.763910417 square feet per square metre) before the
                ' acre division.
                dblOutputA1 = dblOutputA1 * 10.763910417
                dblOutputA2 = dblOutputA2 * 10.763910417
            End If

            ' Half the absolute difference of the sums gives the area whatever order the points
            ' were entered in, clockwise or counter-clockwise. Dividing by 43560 square feet per
            ' acre gives acres. For example, the 100 ft square (0,0),(100,0),(100,100),(0,100)
            ' gives sums of 20000 and 0, an area of 10000 sq ft, and 0.230 acres.
            dblOutputA = (Math.Abs((dblOutputA1 - dblOutputA2) / 2)) / 43560
            If cbxMetric.Checked Then
                ' Acres times 0.40468564224 gives hectares. A 100 m square is 10000 square metres,
                ' which is 107639.1 sq ft, then 2.471 acres, then 1.000 hectare.
                dblOutputA = dblOutputA * 0.40468564224
            End If
            lblOutput3.Text = FormatNumber(dblOutputA.ToString, 3)

            'calculate 4 points            
        ElseIf blnInputX1 And blnInputX2 And blnInputX3 And blnInputX4 And blnInputY1 And blnInputY2 And blnInputY3 And blnInputY4 Then
            ' The same formula over four points, with point 4 wrapping to point 1.
            dblOutputA1 = (dblInputX1 * dblInputY2) + (dblInputX2 * dblInputY3) + (dblInputX3 * dblInputY4) + (dblInputX4 * dblInputY1)
            lblOutput1.Text = FormatNumber(dblOutputA1.ToString, 2)

            dblOutputA2 = (dblInputX2 * dblInputY1) + (dblInputX3 * dblInputY2) + (dblInputX4 * dblInputY3) + (dblInputX1 * dblInputY4)
            lblOutput2.Text = FormatNumber(dblOutputA2.ToString, 2)

            If cbxMetric.Checked Then
                dblOutputA1 = dblOutputA1 * 10.763910417
                dblOutputA2 = dblOutputA2 * 10.763910417
            End If

            dblOutputA = (Math.Abs((dblOutputA1 - dblOutputA2) / 2)) / 43560
            If cbxMetric.Checked Then
                dblOutputA = dblOutputA * 0.40468564224
            End If
            lblOutput3.Text = FormatNumber(dblOutputA.ToString, 3)

            'calculate 3 points         
        ElseIf blnInputX1 And blnInputX2 And blnInputX3 And blnInputY1 And blnInputY2 And blnInputY3 Then
            ' The same formula over three points, with point 3 wrapping to point 1.
            dblOutputA1 = (dblInputX1 * dblInputY2) + (dblInputX2 * dblInputY3) + (dblInputX3 * dblInputY1)
            lblOutput1.Text = FormatNumber(dblOutputA1.ToString, 2)

            dblOutputA2 = (dblInputX2 * dblInputY1) + (dblInputX3 * dblInputY2) + (dblInputX1 * dblInputY3)
            lblOutput2.Text = FormatNumber(dblOutputA2.ToString, 2)

            If cbxMetric.Checked Then
                dblOutputA1 = dblOutputA1 * 10.763910417
                dblOutputA2 = dblOutputA2 * 10.763910417
            End If

            dblOutputA = (Math.Abs((dblOutputA1 - dblOutputA2) / 2)) / 43560
            If cbxMetric.Checked Then
                dblOutputA = dblOutputA * 0.40468564224
            End If
            lblOutput3.Text = FormatNumber(dblOutputA.ToString, 3)
        End If
    End Sub

    Private Sub txtbxY1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY1.TextChanged
        ' This runs on every edit, including edits made by Clear and by Open, so the flag and
        ' value always match the box's current text. Text that does not parse leaves the flag
        ' False, which drops this point from the next calculation.
        strInputY1 = txtbxY1.Text
        blnInputY1 = Double.TryParse(strInputY1, dblInputY1)
    End Sub

    Private Sub txtbxX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX1.TextChanged
        strInputX1 = txtbxX1.Text
        blnInputX1 = Double.TryParse(strInputX1, dblInputX1)
    End Sub

    Private Sub txtbxY2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY2.TextChanged
        strInputY2 = txtbxY2.Text
        blnInputY2 = Double.TryParse(strInputY2, dblInputY2)
    End Sub

    Private Sub txtbxX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX2.TextChanged
        strInputX2 = txtbxX2.Text
        blnInputX2 = Double.TryParse(strInputX2, dblInputX2)
    End Sub

    Private Sub txtbxY3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY3.TextChanged
        strInputY3 = txtbxY3.Text
        blnInputY3 = Double.TryParse(strInputY3, dblInputY3)
    End Sub

    Private Sub txtbxX3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX3.TextChanged
        strInputX3 = txtbxX3.Text
        blnInputX3 = Double.TryParse(strInputX3, dblInputX3)
    End Sub

    Private Sub txtbxY4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY4.TextChanged
        strInputY4 = txtbxY4.Text
        blnInputY4 = Double.TryParse(strInputY4, dblInputY4)
    End Sub

    Private Sub txtbxX4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX4.TextChanged
        strInputX4 = txtbxX4.Text
        blnInputX4 = Double.TryParse(strInputX4, dblInputX4)
    End Sub

    Private Sub txtbxY5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY5.TextChanged
        strInputY5 = txtbxY5.Text
        blnInputY5 = Double.TryParse(strInputY5, dblInputY5)
    End Sub

    Private Sub txtbxX5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxX5.TextChanged
        strInputX5 = txtbxX5.Text
        blnInputX5 = Double.TryParse(strInputX5, dblInputX5)
    End Sub

    ''' <summary>
    ''' Setting each box's text fires its text-changed handler, so the parse flags are reset
    ''' together with the display.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxX1.Text = ""
        txtbxY1.Text = ""
        txtbxX2.Text = ""
        txtbxY2.Text = ""
        txtbxX3.Text = ""
        txtbxY3.Text = ""
        txtbxX4.Text = ""
        txtbxY4.Text = ""
        txtbxX5.Text = ""
        txtbxY5.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
        lblOutput3.Text = ""
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Closes this form only.
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the form's client area as it appears on screen, without the window frame.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' Writes fourteen lines in a fixed order: title, unit word, then Y before X for points 1
        ' to 5, then the three output labels. The Open handler reads them back in the same order.
        Dim strFilename As String
        Dim swrtFilewriter As System.IO.StreamWriter
        Dim result As DialogResult = dlgSave.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            strFilename = dlgSave.FileName
            ' The False argument overwrites any existing file. The writer is created before the
            ' Try block, so the Finally block only closes a writer that was actually opened.
            swrtFilewriter = New StreamWriter(strFilename, False)
            Try

                swrtFilewriter.WriteLine(txtbxTitle.Text)
                ' The unit is stored as the word "Metric" or "English". The loader checks only for
                ' the exact text "Metric".
                If cbxMetric.Checked Then
                    swrtFilewriter.WriteLine("Metric")
                Else
                    swrtFilewriter.WriteLine("English")
                End If
                swrtFilewriter.WriteLine(txtbxY1.Text)
                swrtFilewriter.WriteLine(txtbxX1.Text)
                swrtFilewriter.WriteLine(txtbxY2.Text)
                swrtFilewriter.WriteLine(txtbxX2.Text)
                swrtFilewriter.WriteLine(txtbxY3.Text)
                swrtFilewriter.WriteLine(txtbxX3.Text)
                swrtFilewriter.WriteLine(txtbxY4.Text)
                swrtFilewriter.WriteLine(txtbxX4.Text)
                swrtFilewriter.WriteLine(txtbxY5.Text)
                swrtFilewriter.WriteLine(txtbxX5.Text)
                swrtFilewriter.WriteLine(lblOutput1.Text)
                swrtFilewriter.WriteLine(lblOutput2.Text)
                ' Outputs are saved as their formatted label text, not as the raw Double values.
                swrtFilewriter.WriteLine(lblOutput3.Text)
            Finally
                swrtFilewriter.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim strFilename As String
        Dim srdrFile As System.IO.StreamReader
        Dim result As DialogResult = dlgOpen.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            strFilename = dlgOpen.FileName
            ' Reads the lines in the same order the Save handler writes them. Each coordinate
            ' assignment fires that box's text-changed handler, so the parse flags are rebuilt
            ' from the file.
            srdrFile = New StreamReader(strFilename)
            txtbxTitle.Text = srdrFile.ReadLine()
            strMetric = srdrFile.ReadLine()
            ' Any unit line other than exactly "Metric" unchecks the metric box.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxY1.Text = srdrFile.ReadLine()
            txtbxX1.Text = srdrFile.ReadLine()
            txtbxY2.Text = srdrFile.ReadLine()
            txtbxX2.Text = srdrFile.ReadLine()
            txtbxY3.Text = srdrFile.ReadLine()
            txtbxX3.Text = srdrFile.ReadLine()
            txtbxY4.Text = srdrFile.ReadLine()
            txtbxX4.Text = srdrFile.ReadLine()
            txtbxY5.Text = srdrFile.ReadLine()
            txtbxX5.Text = srdrFile.ReadLine()
            ' The saved results are restored as text without recalculating. They may not match the
            ' loaded points until Calculate is pressed.
            lblOutput1.Text = srdrFile.ReadLine()
            lblOutput2.Text = srdrFile.ReadLine()
            lblOutput3.Text = srdrFile.ReadLine()
            srdrFile.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frm As New frmReferences
        ' Opens the reference form as a modeless window owned by this form, so it stays above it.
        frm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frm As New frmUnitConversion
        ' Opens the unit conversion form as a modeless window owned by this form.
        frm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the Windows calculator from a fixed system path.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
End Class
