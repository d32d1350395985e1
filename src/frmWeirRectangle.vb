''' <summary>
''' Computes a flow rate Q for a rectangular weir from head H, width B and height Y typed into text
''' boxes, with a metric checkbox and a choice of 0, 1 or 2 from radio buttons. Each text box's
''' TextChanged handler keeps a raw string, a parse-success flag and a parsed number in paired
''' fields, and the Calculate handler uses those numbers only when all three parsed. Calculate
''' converts the inputs to feet, reduces the width, computes a coefficient and Q, converts Q back,
''' then reparses the stored strings so the number fields again hold the entered values. Menu
''' handlers save and load the inputs and result as a seven-line text file in a fixed order, print
''' the form, and open other forms or Calculator.
''' </summary>
Public Class frmWeirRectangle
    'Declare needed variables
    Private strInputH As String
    Private blnInputH As Boolean
    Private dblInputH As Double
    Private strInputB As String
    Private blnInputB As Boolean
    Private dblInputB As Double
    Private strInputY As String
    Private blnInputY As Boolean
    Private dblInputY As Double
    Private strInputN As String
    Private dblInputN As Double
    Private dblInputC As Double
    Private dblOutputQ As Double

    Private strMetric As String


    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Runs only when all three inputs parsed; otherwise the output label keeps whatever it
        ' showed before.
        If blnInputH And blnInputB And blnInputY = True Then
            If cbxMetric.Checked = True Then
                ' These conversions overwrite the parsed fields in place, which is why they are
                ' reparsed from the strings at the end; otherwise a second click would convert
                ' them again.
                dblInputH *= 3.280839895 'Convert M to ft'
                dblInputB *= 3.280839895 'Convert M to ft'
                dblInputY *= 3.280839895 'Convert M to ft'
            End If

            If rbtn0.Checked = True Then
                dblInputN = 0
            ElseIf rbtn1.Checked = True Then
                dblInputN = 1
            ElseIf rbtn2.Checked = True Then
                dblInputN = 2
            Else
                ' Reached when no button is selected, as after Clear, so it selects the first
                ' button and uses 0.
                rbtn0.Checked = True
                dblInputN = 0
            End If
            If dblInputN > 0 Then
                ' The width shrinks by a tenth of the head for each unit of N, e.g. B = 10, H = 1,
                ' N = 2 gives B = 10 - 0.1 * 2 * 1 = 9.8.
                dblInputB -= (0.1 * dblInputN * dblInputH)
            End If

            ' The coefficient depends on the ratio H/Y and on H and Y alone; being Double
            ' arithmetic, a zero H or Y yields Infinity or NaN rather than an exception.
            dblInputC = (0.6035 + 0.0813 * ((dblInputH) / (dblInputY)) + (0.000295 / dblInputY)) * (1 + (0.00361 / dblInputH)) ^ 1.5
            ' Uses the reduced width and the head in feet, so Q comes out in cfs before any metric
            ' conversion.
            dblOutputQ = (2 / 3) * dblInputC * dblInputB * 8.024961 * (dblInputH) ^ 1.5
            If cbxMetric.Checked = True Then
                dblOutputQ *= 0.028316847 'Convert cfs to cms'
            End If

            'Display results'

            lblOutput.Text = FormatNumber(dblOutputQ.ToString, 3)

            'Restore the entered values for the next calculation'
            Double.TryParse(strInputH, dblInputH)
            ' Reparsing undoes both the metric conversion and the width reduction, leaving the
            ' fields as the user typed them.
            Double.TryParse(strInputB, dblInputB)
            Double.TryParse(strInputY, dblInputY)

        End If
    End Sub

    Private Sub txtbxH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxH.TextChanged
        strInputH = txtbxH.Text
        ' On a failed parse TryParse sets the number to 0 and the flag to False, which blocks
        ' Calculate.
        blnInputH = Double.TryParse(strInputH, dblInputH)
    End Sub

    Private Sub txtbxB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxB.TextChanged
        strInputB = txtbxB.Text
        blnInputB = Double.TryParse(strInputB, dblInputB)
    End Sub

    Private Sub txtbxY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY.TextChanged
        strInputY = txtbxY.Text
        blnInputY = Double.TryParse(strInputY, dblInputY)
    End Sub


    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'Prints Current Form'
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Open Existing File'
        Dim stmrInputData As System.IO.StreamReader
        Dim drsultDialog As DialogResult
        drsultDialog = dlgOpen.ShowDialog()
        If drsultDialog = Windows.Forms.DialogResult.OK Then
            ' Lines are read in the same order the save handler writes them: title, unit word, N
            ' word, H, B, Y, result.
            stmrInputData = New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = stmrInputData.ReadLine()
            strMetric = stmrInputData.ReadLine()
            ' Any text other than exactly "Metric", including a missing line, unchecks the box.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            strInputN = stmrInputData.ReadLine()
            ' Comparisons are case-sensitive; an unmatched word leaves the radio buttons as they
            ' were.
            If strInputN = "Zero" Then
                rbtn0.Checked = True
            ElseIf strInputN = "one" Then
                rbtn1.Checked = True
            ElseIf strInputN = "two" Then
                rbtn2.Checked = True
            End If

            ' Setting each text box fires its TextChanged handler, so the fields and flags update
            ' as if the values were typed.
            txtbxH.Text = stmrInputData.ReadLine()
            txtbxB.Text = stmrInputData.ReadLine()
            txtbxY.Text = stmrInputData.ReadLine()

            ' The result is restored as saved text, not recomputed.
            lblOutput.Text = stmrInputData.ReadLine()

            stmrInputData.Close()
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Save File'
        Dim stmwrOutputData As System.IO.StreamWriter
        Dim drsultDialog As DialogResult
        drsultDialog = dlgSave.ShowDialog

        If drsultDialog = Windows.Forms.DialogResult.OK Then
            ' False makes the writer overwrite an existing file instead of appending.
            stmwrOutputData = New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                stmwrOutputData.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    stmwrOutputData.WriteLine("Metric")
                Else
                    stmwrOutputData.WriteLine("English")
                End If

                ' If no button is checked, strInputN keeps whatever value it last held from a load
                ' or save.
                If rbtn0.Checked = True Then
                    strInputN = "Zero"
                ElseIf rbtn1.Checked = True Then
                    strInputN = "one"
                ElseIf rbtn2.Checked = True Then
                    strInputN = "two"
                End If

                stmwrOutputData.WriteLine(strInputN)

                stmwrOutputData.WriteLine(txtbxH.Text)
                stmwrOutputData.WriteLine(txtbxB.Text)
                stmwrOutputData.WriteLine(txtbxY.Text)
                stmwrOutputData.WriteLine(lblOutput.Text)

            Finally
                ' Finally closes the file even when a write throws.
                stmwrOutputData.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Close the Form
        Me.Close()
    End Sub


    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        'Open References Form'
        Dim objReferences As New frmReferences

        ' Show with an owner opens the form without blocking this one.
        objReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'Open Conversion Form'
        Dim objConversion As New frmUnitConversion

        objConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'Open Calculator Utility'
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear all form data'
        txtbxTitle.Text = ""
        ' Clearing fires each TextChanged handler, so the parse flags become False and Calculate
        ' does nothing until new values are entered.
        txtbxH.Text = ""
        txtbxB.Text = ""
        txtbxY.Text = ""
        ' With all buttons unchecked, the next calculation falls into the branch that selects the
        ' first button.
        rbtn0.Checked = False
        rbtn1.Checked = False
        rbtn2.Checked = False
        lblOutput.Text = ""
    End Sub


End Class
