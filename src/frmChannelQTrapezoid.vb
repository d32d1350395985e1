' Computes the geometry and flow of a trapezoidal open channel with Manning's equation, using the
' English coefficient 1.486 and working internally in feet. Each input text box re-parses on every
' edit into a string, a success flag and a Double held in form fields, and the Calculate click
' reads only those fields. Metric inputs are converted to feet before the calculation, and the
' results are converted back afterwards. Save and Open write and read the same fixed sequence of
' thirteen lines, so their order must stay in step.
Imports System.IO

Public Class frmChannelQTrapezoid

    ''' <summary>
    ''' Each input has a matching trio: the raw text, whether it parsed, and the parsed value; the
    ''' flag gates Calculate.
    ''' </summary>
    Dim strInputd As String
    Dim blnInputd As Boolean
    Dim dblInputd As Double

    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double

    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double

    Dim strInputw As String
    Dim blnInputw As Boolean
    Dim dblInputw As Double

    Dim strInputs1 As String
    Dim blnInputs1 As Boolean
    Dim dblInputs1 As Double

    Dim strInputs2 As String
    Dim blnInputs2 As Boolean
    Dim dblInputs2 As Double

    ''' <summary>
    ''' Derived values: w1 and w2 are the horizontal run of each sloped side at full depth, followed
    ''' by top width, area, wetted perimeter, hydraulic radius and flow.
    ''' </summary>
    Dim dblInputw1 As Double
    Dim dblInputw2 As Double
    Dim dblInputTW As Double
    Dim dblInputA As Double
    Dim dblInputWp As Double
    Dim dblInputR As Double
    Dim dblOutputQ As Double


    ''' <summary>
    ''' Holds the unit line read from a saved file; only the exact text "Metric" selects metric
    ''' units.
    ''' </summary>
    Dim strMetric As String

    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        strInputd = txtbxd.Text
        ' TryParse sets the value to 0 when it fails, so the flag, not the value, tells whether
        ' the box holds a number.
        blnInputd = Double.TryParse(strInputd, dblInputd)

    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)

    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Nothing is computed unless all six flags are set, so a blank or bad depth, bottom width,
        ' channel slope or n leaves the outputs unchanged.
        If blnInputw And blnInputs1 And blnInputs2 And blnInputd And blnInputn And blnInputS Then
            ' Re-parsing restores the typed bottom width and depth, because the metric branch
            ' below overwrites these same fields; without it, each repeat click would multiply
            ' them by 3.28 again.
            Double.TryParse(strInputw, dblInputw)
            Double.TryParse(strInputd, dblInputd)
            If cbxMetric.Checked = True Then
                ' Meters to feet, so that the 1.486 form of Manning's equation applies; side
                ' slopes, channel slope and n are used as typed.
                dblInputw = dblInputw * 3.28083989
                dblInputd = dblInputd * 3.280839895
            End If
            ' If neither slope is above zero and they are not both zero (two vertical sides),
            ' nothing is computed and the outputs keep their previous text.
            If dblInputs1 > 0 Or dblInputs2 > 0 Or (dblInputs1 = 0 And dblInputs2 = 0) Then
                If dblInputs1 > 0 Then
                    ' Side slope is taken as rise over run, so the run is depth divided by slope;
                    ' for d = 2 and s1 = 0.5 this gives w1 = 4. A zero slope is treated as a
                    ' vertical side with no run, which also avoids dividing by zero.
                    dblInputw1 = dblInputd / dblInputs1
                Else : dblInputw1 = 0.0
                End If
                If dblInputs2 > 0 Then
                    dblInputw2 = dblInputd / dblInputs2
                Else : dblInputw2 = 0.0
                End If
                dblInputTW = dblInputw1 + dblInputw2 + dblInputw
                ' Two triangles plus the central rectangle: with d = 2, w1 = w2 = 4 and w = 4,
                ' this gives 4 + 4 + 8 = 16 square feet, and the top width is 12.
                dblInputA = (dblInputd * dblInputw1 / 2) + (dblInputd * dblInputw2 / 2) + (dblInputd * dblInputw)
                ' Each sloped side is the hypotenuse of depth and run; in the same example this is
                ' 2 × √20 + 4 ≈ 12.944, so R ≈ 16 / 12.944 ≈ 1.236.
                dblInputWp = (dblInputd ^ 2 + dblInputw1 ^ 2) ^ 0.5 + (dblInputd ^ 2 + dblInputw2 ^ 2) ^ 0.5 + dblInputw
                dblInputR = dblInputA / dblInputWp
                ' Q = (1.486 / n) A R^(2/3) S^(1/2) in cubic feet per second; an n of zero yields
                ' a non-finite Double rather than an exception.
                dblOutputQ = 1.486 * dblInputA / dblInputn * (dblInputR ^ (2 / 3)) * dblInputS ^ 0.5

                If cbxMetric.Checked = True Then
                    ' Converts back to metric: feet to meters for lengths, square feet to square
                    ' meters for area, and cubic feet to cubic meters for flow.
                    dblInputTW = dblInputTW * 0.3048
                    dblInputA = dblInputA * 0.09290304
                    dblInputWp = dblInputWp * 0.3048
                    dblInputR = dblInputR * 0.3048
                    dblOutputQ = dblOutputQ * 0.028316847
                End If

                ' FormatNumber turns the string back into a number and rounds it to three decimals
                ' for display.
                lblOutputTW.Text = FormatNumber(dblInputTW.ToString, 3)
                lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
                lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
                lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
                lblOutput.Text = FormatNumber(dblOutputQ.ToString, 3)

            End If
        End If
    End Sub

    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged
        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)

    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the whole form window, including its current inputs and results.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim answer As DialogResult = dlgSave.ShowDialog
        If answer = System.Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file instead of appending, and the Finally block
            ' closes it even if a write throws.
            Dim soutfile As New StreamWriter(dlgSave.FileName, False)
            Try
                ' The line order here is the file format that Open reads back, so both must change
                ' together.
                soutfile.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    soutfile.WriteLine("Metric")
                Else : soutfile.WriteLine("English")
                End If
                soutfile.WriteLine(txtbxs1.Text)
                soutfile.WriteLine(txtbxs2.Text)
                soutfile.WriteLine(txtbxw.Text)
                soutfile.WriteLine(txtbxd.Text)
                soutfile.WriteLine(txtbxS.Text)
                soutfile.WriteLine(txtbxn.Text)
                soutfile.WriteLine(lblOutputTW.Text)
                soutfile.WriteLine(lblOutputA.Text)
                soutfile.WriteLine(lblOutputWp.Text)
                soutfile.WriteLine(lblOutputR.Text)
                soutfile.WriteLine(lblOutput.Text)
            Finally
                soutfile.Close()
            End Try
        Else
            'user canceled; don't save
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim answer As DialogResult = dlgOpen.ShowDialog
        If answer = System.Windows.Forms.DialogResult.OK Then
            ' Lines are read back in the order Save wrote them; setting each text box fires its
            ' TextChanged handler, so the parsed fields are refreshed as if the values were typed.
            Dim sInfile As New StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = sInfile.ReadLine
            strMetric = sInfile.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If
            txtbxs1.Text = sInfile.ReadLine
            txtbxs2.Text = sInfile.ReadLine
            txtbxw.Text = sInfile.ReadLine
            txtbxd.Text = sInfile.ReadLine
            txtbxS.Text = sInfile.ReadLine
            txtbxn.Text = sInfile.ReadLine
            ' Outputs are restored as saved text and are not recalculated until Calculate is
            ' clicked.
            lblOutputTW.Text = sInfile.ReadLine
            lblOutputA.Text = sInfile.ReadLine
            lblOutputWp.Text = sInfile.ReadLine
            lblOutputR.Text = sInfile.ReadLine
            lblOutput.Text = sInfile.ReadLine
            sInfile.Close()
        Else
            'user cancelled
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim refs As New frmReferences
        refs.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim conv As New frmUnitConversion
        conv.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Blanking the boxes fires their TextChanged handlers, which clear the d, w, S and n flags
        ' so Calculate does nothing until those are re-entered, while the slope flags stay set at
        ' zero.
        txtbxTitle.Text = ""
        txtbxs1.Text = ""
        txtbxs2.Text = ""
        txtbxw.Text = ""
        txtbxd.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""
        lblOutputTW.Text = ""
        lblOutputA.Text = ""
        lblOutputWp.Text = ""
        lblOutputR.Text = ""
        lblOutput.Text = ""
    End Sub

    Private Sub txtbxs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxs1.TextChanged
        strInputs1 = txtbxs1.Text
        blnInputs1 = Double.TryParse(strInputs1, dblInputs1)
        ' Any zero result counts as valid, including a blank or unparseable box, since TryParse
        ' leaves 0 on failure; an empty slope therefore means a vertical side.
        If dblInputs1 = 0 Then
            blnInputs1 = True
        End If
    End Sub

    Private Sub txtbxs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxs2.TextChanged
        strInputs2 = txtbxs2.Text
        ' Follows the same rule as the first slope: zero, blank or unparseable text is accepted as
        ' a vertical side.
        blnInputs2 = Double.TryParse(strInputs2, dblInputs2)
        If dblInputs2 = 0 Then
            blnInputs2 = True
        End If
    End Sub
End Class
