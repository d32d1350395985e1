' Computes flow in an open channel with a trapezoidal or V-shaped section from depth, bottom
' width, two side slopes, channel slope and roughness, and lets the user save, load, print and
' clear a case. Each input box's TextChanged handler parses its text into a value and a parse
' flag. The Calculate handler reads only those fields, converts metric input to feet, works out
' the geometry and Manning velocity in English units, then converts back for display. Save and
' Open share one fixed line order. Loading text into the boxes fires the same TextChanged
' handlers, so the parsed fields match the file.
Imports System.IO


Public Class frmChannelVTrapezoid

    ''' <summary>
    ''' Each input keeps its raw text, whether it parsed, and the parsed value; Calculate relies on
    ''' the flag and value left by the last TextChanged event.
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
    ''' Side widths, top width, area, wetted perimeter and hydraulic radius stay in feet during the
    ''' calculation and are converted only before display.
    ''' </summary>
    Dim dblInputw1 As Double
    Dim dblInputw2 As Double
    Dim dblInputTW As Double
    Dim dblInputA As Double
    Dim dblInputWp As Double
    Dim dblInputR As Double

    Dim dblOutputV As Double

    ''' <summary>
    ''' Holds the second line of a loaded file; only the exact text "Metric" checks the metric box,
    ''' and anything else selects English.
    ''' </summary>
    Dim strMetric As String

    Private Sub txtbxd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged

        strInputd = txtbxd.Text

        ' On failure TryParse leaves dblInputd at 0 and the flag False, which blocks Calculate.
        blnInputd = Double.TryParse(strInputd, dblInputd)

    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged

        strInputS = txtbxS.Text

        blnInputS = Double.TryParse(strInputS, dblInputS)

    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged

        strInputn = txtbxn.Text

        blnInputn = Double.TryParse(strInputn, dblInputn)

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' All six flags must be True; s1 and s2 are forced True whenever their value is 0, so only
        ' d, S, n and w can hold this back.
        If blnInputw And blnInputs1 And blnInputs2 And blnInputd And blnInputn And blnInputS Then

            ' Re-parsing w and d restores the typed values before the metric conversion below;
            ' without it a second click would multiply the already converted values by 3.28 again.
            Double.TryParse(strInputw, dblInputw)

            Double.TryParse(strInputd, dblInputd)

            If cbxMetric.Checked = True Then

                ' Metres become feet so that the 1.486 English Manning constant applies.
                dblInputw = dblInputw * 3.280839895

                dblInputd = dblInputd * 3.280839895

            End If

            ' When both slopes are 0 (vertical walls on both sides), the channel is worked as a
            ' rectangle. If neither slope is above zero and one is negative, the outputs keep their
            ' previous text.
            If dblInputs1 > 0 Or dblInputs2 > 0 Or (dblInputs1 = 0 And dblInputs2 = 0) Then

                If dblInputs1 > 0 Then

                    ' The slope is rise over run, so the horizontal spread of one side is depth
                    ' divided by slope; d = 2 with s1 = 0.5 gives w1 = 4.
                    dblInputw1 = dblInputd / dblInputs1

                Else

                    ' A zero slope means a vertical wall with no horizontal spread.
                    dblInputw1 = 0

                End If

                If dblInputs2 > 0 Then

                    dblInputw2 = dblInputd / dblInputs2

                Else

                    dblInputw2 = 0

                End If

                dblInputTW = dblInputw1 + dblInputw2 + dblInputw

                ' The area is two side triangles plus the bottom rectangle; d = 2, w1 = w2 = 4 and
                ' w = 4 give 4 + 4 + 8 = 16.
                dblInputA = dblInputd * dblInputw1 / 2 + dblInputd * dblInputw2 / 2 + dblInputd * dblInputw

                ' Each sloped wall is the hypotenuse of depth and side width, plus the bottom
                ' width; the same example gives 2 × √20 + 4 ≈ 12.94, so R ≈ 16 / 12.94 ≈ 1.24.
                dblInputWp = (dblInputd ^ 2 + dblInputw1 ^ 2) ^ 0.5 + (dblInputd ^ 2 + dblInputw2 ^ 2) ^ 0.5 + dblInputw

                dblInputR = dblInputA / dblInputWp

                ' This is the Manning velocity V = 1.486 / n × R^(2/3) × S^(1/2), in feet per
                ' second.
                dblOutputV = 1.486 / dblInputn * dblInputR ^ (2 / 3) * dblInputS ^ (1 / 2)

                If cbxMetric.Checked = True Then

                    ' Lengths and velocity go back to metres at 0.3048 per foot, and area by its
                    ' square, 0.09290304.
                    dblInputTW = dblInputTW * 0.3048

                    dblInputA = dblInputA * 0.09290304

                    dblInputWp = dblInputWp * 0.3048

                    dblInputR = dblInputR * 0.3048

                    dblOutputV = dblOutputV * 0.3048

                End If

                ' FormatNumber rounds each result to three decimals for display.
                lblOutputTW.Text = FormatNumber(dblInputTW.ToString, 3)

                lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)

                lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)

                lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)

                lblOutput.Text = FormatNumber(dblOutputV.ToString, 3)

            End If

        End If

    End Sub

    Private Sub txtbxw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged

        strInputw = txtbxw.Text

        blnInputw = Double.TryParse(strInputw, dblInputw)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click

        ' Only the client area is printed, so the window frame is left out.
        Me.PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        Dim drResult As DialogResult

        drResult = dlgSave.ShowDialog()

        If drResult = Windows.Forms.DialogResult.OK Then

            Dim SW As StreamWriter

            ' Passing False overwrites any existing file; the Finally block closes the file even
            ' if a write throws.
            SW = New StreamWriter(dlgSave.FileName, False)
            Try

                ' Thirteen lines are written in a fixed order; the Open handler reads them back in
                ' the same order, so any change here must be mirrored there.
                SW.WriteLine(txtbxTitle.Text)

                If cbxMetric.Checked = True Then

                    SW.WriteLine("Metric")

                Else

                    SW.WriteLine("English")

                End If

                SW.WriteLine(txtbxs1.Text)

                SW.WriteLine(txtbxs2.Text)

                SW.WriteLine(txtbxw.Text)

                SW.WriteLine(txtbxd.Text)

                SW.WriteLine(txtbxS.Text)

                SW.WriteLine(txtbxn.Text)

                SW.WriteLine(lblOutputTW.Text)

                SW.WriteLine(lblOutputA.Text)

                SW.WriteLine(lblOutputWp.Text)

                SW.WriteLine(lblOutputR.Text)

                SW.WriteLine(lblOutput.Text)

            Finally
                SW.Close()
            End Try

        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Dim drResult As DialogResult

        drResult = dlgOpen.ShowDialog

        If drResult = Windows.Forms.DialogResult.OK Then

            Dim SR As StreamReader

            SR = New StreamReader(dlgOpen.FileName)

            ' Setting each box's Text raises its TextChanged handler, which refreshes the parsed
            ' fields and flags, so Calculate works on the loaded values; the output labels are
            ' restored as saved, not recomputed.
            txtbxTitle.Text = SR.ReadLine()

            strMetric = SR.ReadLine()

            If strMetric = "Metric" Then

                cbxMetric.Checked = True

            Else

                cbxMetric.Checked = False

            End If

            txtbxs1.Text = SR.ReadLine()

            txtbxs2.Text = SR.ReadLine()

            txtbxw.Text = SR.ReadLine()

            txtbxd.Text = SR.ReadLine()

            txtbxS.Text = SR.ReadLine()

            txtbxn.Text = SR.ReadLine()

            lblOutputTW.Text = SR.ReadLine()

            lblOutputA.Text = SR.ReadLine()

            lblOutputWp.Text = SR.ReadLine()

            lblOutputR.Text = SR.ReadLine()

            lblOutput.Text = SR.ReadLine()

            SR.Close()

        End If

    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click

        Dim newForm As New frmReferences

        newForm.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click

        Dim newForm As New frmUnitConversion

        newForm.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click

        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\Hydraulics\References\Design Coefficient Tables.pdf")

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Clearing the boxes fires their TextChanged handlers: d, S, n and w become unparsed and
        ' block Calculate, while s1 and s2 read as 0 and stay valid.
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

        ' A failed parse also leaves 0 here, so empty or non-numeric slope text is accepted as a
        ' vertical wall.
        If dblInputs1 = 0 Then

            blnInputs1 = True

        End If

    End Sub

    Private Sub txtbxs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxs2.TextChanged

        strInputs2 = txtbxs2.Text

        blnInputs2 = Double.TryParse(strInputs2, dblInputs2)

        ' The second slope follows the same zero rule as the first, so an empty box also counts as
        ' a vertical wall.
        If dblInputs2 = 0 Then

            blnInputs2 = True

        End If

    End Sub

End Class
