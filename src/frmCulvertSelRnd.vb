''' <summary>
''' Sizes a round culvert from a maximum headwater depth, a maximum rise, a design flow and a chosen
''' diameter. Each input box re-parses its text on every change into a cached Double with a success
''' flag, and Calculate works only from those cached values once all four flags are true. It
''' computes allowable head, required area, a rounded barrel count and flow per barrel, writing each
''' result to a label. Save and Open write and read the same ten-line text file in a fixed order:
''' title, unit system, the four inputs, then the four outputs.
''' </summary>
Public Class frmCulvertSelRnd

    ''' <summary>
    ''' Each input keeps its raw text, a parse-success flag and the parsed value; the flag is False
    ''' until that box first holds text that parses as a Double.
    ''' </summary>
    Dim strInputHWmax As String
    Dim blnInputHWmax As Boolean
    Dim dblInputHWmax As Double

    Dim strInputDmax As String
    Dim blnInputDmax As Boolean
    Dim dblInputDmax As Double

    Dim strInputQ As String
    Dim blnInputQ As Boolean
    Dim dblInputQ As Double

    Dim strInputD As String
    Dim blnInputD As Boolean
    Dim dblInputD As Double

    ''' <summary>
    ''' Results are only written by btnCalc_Click and persist between clicks.
    ''' </summary>
    Dim dblOutputHal As Double
    Dim dblOutputAR As Double

    Dim dblOutputN As Double
    Dim dblOutputNrem As Double
    Dim dblOutputQN As Double
    Dim dblOutputRnd As Double

    ''' <summary>
    ''' Holds the unit-system line read back from a file.
    ''' </summary>
    Dim strMetric As String

    Private Sub txtbxHWmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxHWmax.TextChanged
        strInputHWmax = txtbxHWmax.Text           'Max Headwater Depth in ft or m
        ' On a failed parse TryParse leaves the value at 0, and the False flag keeps btnCalc_Click
        ' from using it.
        blnInputHWmax = Double.TryParse(strInputHWmax, dblInputHWmax)
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' If any input fails to parse, nothing is recomputed and the labels keep their previous
        ' results.
        If blnInputHWmax = True And blnInputDmax = True And blnInputQ = True And blnInputD = True Then
            ' Example: HWmax 6 and Dmax 4 give Hal = 6 - 2 = 4; if Dmax/2 exceeds HWmax, Hal is
            ' negative and Hal ^ 0.5 yields NaN.
            dblOutputHal = dblInputHWmax - dblInputDmax / 2             'Allowable Head (Hal) = HWmax - Dmax/2
            lblOutputHal.Text = FormatNumber(dblOutputHal.ToString, 3)
            ' Example in English units: Q 100 and Hal 4 give AR = 45 / 2 = 22.5; in metric mode
            ' this value is replaced by the converted formula below.
            dblOutputAR = (0.45 * dblInputQ) / (dblOutputHal ^ 0.5)     'Required Cross Section Area (AR) = 0.45Q/Hal^0.5
            If cbxMetric.Checked = True Then
                ' 0.45 is for cfs and ft: Q goes to cfs, Hal to ft, and AR back from sf to sm.
                dblOutputAR = (0.45 * dblInputQ * 35.314666213) / ((dblOutputHal * 3.280839895) ^ 0.5) * 0.09290304
            End If
            lblOutputAR.Text = FormatNumber(dblOutputAR.ToString, 3)
            ' Example: AR 22.5 and D 3 give N = 90 / 28.2744 = 3.183 before rounding.
            dblOutputN = (4 * dblOutputAR) / (3.1416 * dblInputD ^ 2)   'Number of Barrels (N) = 4AR/pi D^2
            'Round N according to U.S. Bureau of Reclamation Circular Pipe Culvert Hydraulics Design Chart 1-3 (Use Bureau Values)
            dblOutputNrem = Math.Floor(dblOutputN)
            dblOutputRnd = dblOutputN - dblOutputNrem
            ' Rounds half up on the fractional part, so 3.183 becomes 3 and 3.6 becomes 4, while
            ' 0.3 floors to 0 and Math.Max lifts it to one barrel.
            If dblOutputRnd >= 0.5 Then
                dblOutputN = dblOutputNrem + 1
            Else
                dblOutputN = Math.Max(dblOutputNrem, 1)
            End If
            ' N is a whole number here but is still shown with two decimals.
            lblOutputN.Text = FormatNumber(dblOutputN.ToString, 2)
            ' N is at least 1 here. If N is NaN, this Double division gives NaN instead of
            ' throwing.
            dblOutputQN = dblInputQ / dblOutputN                        'Discharge per Barrel (QN) = Q/N
            lblOutputQN.Text = FormatNumber(dblOutputQN.ToString, 3)
        End If
    End Sub

    Private Sub txtbxDmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxDmax.TextChanged
        strInputDmax = txtbxDmax.Text           'Max allowable Culvert Rise/Height/Dia. in ft or m
        blnInputDmax = Double.TryParse(strInputDmax, dblInputDmax)
    End Sub

    Private Sub txtbxQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxQ.TextChanged
        strInputQ = txtbxQ.Text                 'Design Flow/ Peak Discharge in cfs or m3/s
        blnInputQ = Double.TryParse(strInputQ, dblInputQ)
    End Sub

    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text                 'Nearest Culvert Diameter D <= Dmax (D) in ft or m
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Only the form's client area is printed, without its title bar or borders.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult = dlgSave.ShowDialog
        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' False overwrites an existing file, and the Finally block closes the writer even if a
            ' write throws.
            Dim fileout As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                fileout.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    fileout.WriteLine("Metric")
                Else
                    fileout.WriteLine("English")
                End If
                fileout.WriteLine(txtbxHWmax.Text)
                fileout.WriteLine(txtbxDmax.Text)
                fileout.WriteLine(txtbxQ.Text)
                fileout.WriteLine(txtbxD.Text)
                fileout.WriteLine(lblOutputHal.Text)
                fileout.WriteLine(lblOutputAR.Text)
                fileout.WriteLine(lblOutputN.Text)
                fileout.WriteLine(lblOutputQN.Text)
            Finally
                fileout.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult = dlgOpen.ShowDialog
        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Lines are read strictly in the order ToolStripMenuItem3_Click writes them, so both
            ' handlers must change together.
            Dim filein As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = filein.ReadLine
            strMetric = filein.ReadLine
            ' Any text other than "Metric" loads as English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting each Text fires that box's TextChanged handler, which refreshes its cached
            ' value and flag.
            txtbxHWmax.Text = filein.ReadLine
            txtbxDmax.Text = filein.ReadLine
            txtbxQ.Text = filein.ReadLine
            txtbxD.Text = filein.ReadLine
            ' Output labels show the stored results as saved; they are not recalculated from the
            ' loaded inputs.
            lblOutputHal.Text = filein.ReadLine
            lblOutputAR.Text = filein.ReadLine
            lblOutputN.Text = filein.ReadLine
            lblOutputQN.Text = filein.ReadLine
            filein.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Opens a new modeless window owned by this form each time the item is clicked.
        Dim NewReferencesForm As New frmReferences
        NewReferencesForm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim NewConversionForm As New frmUnitConversion
        NewConversionForm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Launches the calculator from a fixed system path.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Clearing a box fires its handler; an empty string fails to parse, so Calculate does
        ' nothing until all four inputs are entered again, while the metric checkbox is left as it
        ' was.
        txtbxHWmax.Text = ""
        txtbxDmax.Text = ""
        txtbxQ.Text = ""
        txtbxD.Text = ""
        lblOutputHal.Text = ""
        lblOutputAR.Text = ""
        lblOutputN.Text = ""
        lblOutputQN.Text = ""
    End Sub

End Class
