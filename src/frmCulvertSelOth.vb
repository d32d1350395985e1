''' <summary>
''' Computes Hal, AR, a whole count N and the flow Q / N from four numbers typed into text boxes,
''' with an optional metric conversion. Each text box's TextChanged handler parses its text into a
''' shared value field and a success flag, and btnCalc_Click reads those fields only when every flag
''' is True. The save and open menu items write and read the title, the unit word, the four inputs
''' and the four output label texts as ten text lines in one fixed order. Other menu items close or
''' print the form, open the reference and conversion forms, or start the Windows calculator.
''' </summary>
Public Class frmCulvertSelOth
    Dim strInputHWmax As String
    Dim blnInputHWmax As Boolean
    Dim dblInputHWmax As Double
    Dim strInputDmax As String
    Dim blnInputDmax As Boolean
    Dim dblInputDmax As Double
    Dim strInputQ As String
    Dim blnInputQ As Boolean
    Dim dblInputQ As Double
    Dim strInputA As String
    Dim blnInputA As Boolean
    Dim dblInputA As Double
    Dim dblOutputHal As Double
    Dim dblOutputAR As Double
    Dim dblOutputN As Double
    Dim dblOutputNrem As Double
    Dim dblOutputQN As Double
    Dim dblOutputRnd As Double
    Dim strMetric As String

    Private Sub txtbxHWmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxHWmax.TextChanged
        ' Each text box handler works the same way: the parsed value and a success flag are kept
        ' in fields. On failure TryParse sets the value to 0 and the flag to False.
        strInputHWmax = txtbxHWmax.Text
        blnInputHWmax = Double.TryParse(strInputHWmax, dblInputHWmax)
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' The flags start False, so each box must have changed at least once. If any box is empty
        ' or unparsable, the click does nothing and the previous outputs stay on screen.
        If blnInputHWmax And blnInputDmax And blnInputQ And blnInputA Then
            ' Hal is HWmax minus half of Dmax, so HWmax 6 and Dmax 4 give 4.
            dblOutputHal = dblInputHWmax - dblInputDmax / 2
            lblOutputHal.Text = FormatNumber(dblOutputHal.ToString, 3)
            ' A Hal of 0 makes this Infinity, and a negative Hal makes the power NaN. Double
            ' arithmetic raises no error in either case.
            dblOutputAR = 0.45 * dblInputQ / (dblOutputHal) ^ 0.5
            If cbxMetric.Checked = True Then
                ' 0.45 is for cfs and ft: Q goes to cfs, Hal to ft, and AR back from sf to sm.
                dblOutputAR = (0.45 * dblInputQ * 35.314666213) / ((dblOutputHal * 3.280839895) ^ 0.5) * 0.09290304
            End If
            lblOutputAR.Text = FormatNumber(dblOutputAR.ToString, 3)
            dblOutputN = dblOutputAR / dblInputA
            ' The whole part of AR / A, so with AR = 10.2 and A = 3 this gives 3.
            dblOutputNrem = Math.Floor(dblOutputN)
            dblOutputRnd = dblOutputN - dblOutputNrem
            ' N is rounded half up but never below 1. For example, 2.5 gives 3, 3.4 gives 3, and
            ' 0.3 gives Max(0, 1) = 1.
            If dblOutputRnd >= 0.5 Then
                dblOutputN = dblOutputNrem + 1
            Else
                dblOutputN = Math.Max(dblOutputNrem, 1)
            End If
            ' N is shown with two decimals and the other outputs with three. FormatNumber converts
            ' the ToString text back to a number before formatting it.
            lblOutputN.Text = FormatNumber(dblOutputN.ToString, 2)
            ' N is at least 1 here. If N is NaN, this Double division gives NaN instead of
            ' raising an error.
            dblOutputQN = dblInputQ / dblOutputN
            lblOutputQN.Text = FormatNumber(dblOutputQN.ToString, 3)
        End If
    End Sub

    Private Sub txtbxDmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxDmax.TextChanged
        strInputDmax = txtbxDmax.Text
        blnInputDmax = Double.TryParse(strInputDmax, dblInputDmax)
    End Sub


    Private Sub txtbxQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxQ.TextChanged
        strInputQ = txtbxQ.Text
        blnInputQ = Double.TryParse(strInputQ, dblInputQ)
    End Sub

    Private Sub txtbxA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxA.TextChanged
        strInputA = txtbxA.Text
        blnInputA = Double.TryParse(strInputA, dblInputA)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' The CompatibleModeFullWindow option prints the whole form window, not just its client
        ' area.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim strstrm As System.IO.StreamWriter
        Dim intDialog As DialogResult
        intDialog = dlgSave.ShowDialog
        If intDialog = DialogResult.OK Then
            ' Passing False overwrites any existing file. The ten lines written below follow the
            ' exact order that the open handler reads back.
            strstrm = New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                strstrm.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    strstrm.WriteLine("Metric")
                Else
                    strstrm.WriteLine("English")
                End If
                strstrm.WriteLine(txtbxHWmax.Text)
                strstrm.WriteLine(txtbxDmax.Text)
                strstrm.WriteLine(txtbxQ.Text)
                strstrm.WriteLine(txtbxA.Text)
                strstrm.WriteLine(lblOutputHal.Text)
                strstrm.WriteLine(lblOutputAR.Text)
                strstrm.WriteLine(lblOutputN.Text)
                strstrm.WriteLine(lblOutputQN.Text)
            Finally
                ' Finally closes the writer even if a WriteLine throws, so the file handle is
                ' released.
                strstrm.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim strstrm As System.IO.StreamReader
        Dim intDialog As DialogResult
        intDialog = dlgOpen.ShowDialog
        If intDialog = DialogResult.OK Then
            ' Setting each text box below fires its TextChanged handler, so the parsed fields and
            ' flags match the loaded file and Calc works at once. The four output labels show the
            ' saved text and are not recomputed.
            strstrm = New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = strstrm.ReadLine
            strMetric = strstrm.ReadLine
            ' Any second line other than "Metric" is read as English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxHWmax.Text = strstrm.ReadLine
            txtbxDmax.Text = strstrm.ReadLine
            txtbxQ.Text = strstrm.ReadLine
            txtbxA.Text = strstrm.ReadLine
            lblOutputHal.Text = strstrm.ReadLine
            lblOutputAR.Text = strstrm.ReadLine
            lblOutputN.Text = strstrm.ReadLine
            lblOutputQN.Text = strstrm.ReadLine
            strstrm.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the calculator from a fixed Windows system path.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the input boxes fires their TextChanged handlers, and TryParse fails on empty
        ' text. All four flags therefore become False, and Calc does nothing until new values are
        ' entered. The Metric check box keeps its state.
        txtbxTitle.Text = ""
        txtbxHWmax.Text = ""
        txtbxDmax.Text = ""
        txtbxQ.Text = ""
        txtbxA.Text = ""
        lblOutputHal.Text = ""
        lblOutputAR.Text = ""
        lblOutputN.Text = ""
        lblOutputQN.Text = ""
    End Sub
End Class
