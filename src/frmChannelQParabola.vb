' Computes flow through a parabolic channel from top width, depth, slope and roughness with
' Manning's equation, and saves or loads a case as a text file. Each input box re-parses its text
' on every change into a field trio of raw text, parse flag and value, so the Calculate handler
' only reads those fields. Metric inputs are converted to feet, the formula runs in English units,
' and the results are converted back before display. Save and open write and read the same ten
' lines in the same order, so the two handlers must change together.
Imports System.IO

Public Class frmChannelQParabola

    ''' <summary>
    ''' Raw text, parse flag and parsed value for depth. Slope, roughness and width repeat the same
    ''' trio, and each flag is False while its box holds empty or non-numeric text.
    ''' </summary>
    Dim strInputd As String
    Dim blnInputd As Boolean
    Dim dblInputd As Double
    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        strInputd = txtbxd.Text
        blnInputd = Double.TryParse(strInputd, dblInputd)
    End Sub

    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double
    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double
    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    ''' <summary>
    ''' Area, wetted perimeter, hydraulic radius and flow are form fields that each calculation
    ''' overwrites.
    ''' </summary>
    Dim dblInputA, dblInputWp, dblInputR As Double
    Dim dblOutputQ As Double

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' The calculation runs only when all four inputs parsed; otherwise the labels keep their
        ' previous values. `=` binds tighter than And, so the last term compares only the slope
        ' flag.
        If blnInputw And blnInputd And blnInputn And blnInputS = True Then
            If cbxMetric.Checked = True Then
                ' Converts meters to feet so the English-unit constant 1.486 applies; this
                ' overwrites the parsed width and depth fields in place.
                dblInputw = dblInputw * 3.28083989
                dblInputd = dblInputd * 3.280839895
            End If

            ' With w = 10 ft and d = 2 ft: A = 2/3·2·10 = 13.333 ft², Wp = 10 + 8·4/30 = 11.067
            ' ft, and R = 13.333/11.067 = 1.205 ft.
            dblInputA = (2 / 3) * dblInputd * dblInputw
            dblInputWp = dblInputw + (8 * dblInputd ^ 2) / (3 * dblInputw)
            dblInputR = dblInputA / dblInputWp
            ' Manning's equation in English units, Q = 1.486/n · A · R^(2/3) · S^(1/2), which
            ' gives cubic feet per second.
            dblOutputQ = 1.486 * dblInputA / dblInputn * (dblInputR ^ (2 / 3)) * (dblInputS ^ (1 / 2))

            If cbxMetric.Checked = True Then
                ' Converts square feet to square meters, feet to meters, and cubic feet per second
                ' to cubic meters per second for display.
                dblInputA = dblInputA * 0.09290304
                dblInputWp = dblInputWp * 0.3048
                dblInputR = dblInputR * 0.3048
                dblOutputQ = dblOutputQ * 0.028316847
                ' Re-parses the stored text to undo the earlier meters-to-feet conversion. Without
                ' this, a second click would convert the already-converted width and depth again.
                Double.TryParse(strInputw, dblInputw)
                Double.TryParse(strInputd, dblInputd)
            End If

            ' Shows each result with three decimals; FormatNumber works from the string form of
            ' each value.
            lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
            lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
            lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
            lblOutput.Text = FormatNumber(dblOutputQ.ToString, 3)
        End If

    End Sub

    Dim strInputw As String
    Dim blnInputw As Boolean
    Dim dblInputw As Double
    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged
        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)
    End Sub

    ''' <summary>
    ''' Holds the unit line read from an opened file.
    ''' </summary>
    Dim strMetric As String
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Closes the form when the Close menu item is clicked.
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Calls the print method associated with the PrintForm control.
        Me.PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult
        Dim WriteFile As StreamWriter
        ' Nothing is written unless the user confirms the save dialog.
        dlgResult = dlgSave.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Create (or overwrite) the text file, and assign it to WriteFile.
            WriteFile = New StreamWriter(dlgSave.FileName, False)
            ' The Finally block closes the writer even when a write throws.
            Try

                ' Write the contents of the text box on the form to the text file.
                WriteFile.WriteLine(txtbxTitle.Text)
                ' Line two is the unit flag. The loader treats only the exact text "Metric" as
                ' metric.
                If cbxMetric.Checked = True Then
                    WriteFile.WriteLine("Metric")
                Else
                    WriteFile.WriteLine("English")
                End If
                ' Inputs and then results are written in a fixed order that the open handler reads
                ' back line by line.
                WriteFile.WriteLine(txtbxw.Text)
                WriteFile.WriteLine(txtbxd.Text)
                WriteFile.WriteLine(txtbxS.Text)
                WriteFile.WriteLine(txtbxn.Text)
                WriteFile.WriteLine(lblOutputA.Text)
                WriteFile.WriteLine(lblOutputWp.Text)
                WriteFile.WriteLine(lblOutputR.Text)
                WriteFile.WriteLine(lblOutput.Text)


            Finally
                ' Close the text file.
                WriteFile.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult
        Dim ReadFile As StreamReader
        dlgResult = dlgOpen.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Initialize the text reader object.
            ReadFile = New StreamReader(dlgOpen.FileName)

            ' Display file contents in the text box in the form
            txtbxTitle.Text = ReadFile.ReadLine()
            ' Any other value, including a missing line, leaves the metric box unchecked.
            strMetric = ReadFile.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting each text box raises its TextChanged handler, which refreshes the parse
            ' fields. The output labels are restored as saved text and are not recalculated.
            txtbxw.Text = ReadFile.ReadLine()
            txtbxd.Text = ReadFile.ReadLine()
            txtbxS.Text = ReadFile.ReadLine()
            txtbxn.Text = ReadFile.ReadLine()
            lblOutputA.Text = ReadFile.ReadLine()
            lblOutputWp.Text = ReadFile.ReadLine()
            lblOutputR.Text = ReadFile.ReadLine()
            lblOutput.Text = ReadFile.ReadLine()


            ' Close the text file.
            ReadFile.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        ' Opens the tables document at a fixed path through the shell's default handler for that
        ' file type.
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the input boxes fires their TextChanged handlers and sets every parse flag
        ' False, so Calculate does nothing until new values are entered.
        txtbxTitle.Text = ""
        txtbxw.Text = ""
        txtbxd.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""
        lblOutputA.Text = ""
        lblOutputWp.Text = ""
        lblOutputR.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
