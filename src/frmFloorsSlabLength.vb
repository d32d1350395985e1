' A form that computes a maximum slab length from three inputs (hr, fs, S), optionally in metric
' units, and saves or loads those inputs as a six-line text file. Each text box's TextChanged
' handler parses its text into a cached Double and a success flag, and Calculate reads only those
' cached values. Save writes the title, a unit word, the three raw input texts and the output
' label in a fixed order. Open reads them back in the same order, and setting the text boxes fires
' the parse handlers again.
Imports System.IO
Public Class frmFloorsSlabLength

    ''' <summary>
    ''' Each input keeps its raw text, a parse-success flag and the parsed value; the flag starts
    ''' False, so Calculate does nothing until every box holds a number.
    ''' </summary>
    Dim strInputhr As String
    Dim blnInputhr As Boolean
    Dim dblInputhr As Double

    Dim strInputfs As String
    Dim blnInputfs As Boolean
    Dim dblInputfs As Double

    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double

    Dim dblOutputL As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' If any input fails to parse, the label keeps its previous text and no message is shown.
        If blnInputhr And blnInputfs And blnInputS Then
            Dim dblhr As Double = dblInputhr
            Dim dblfs As Double = dblInputfs

            ' Only hr and fs are converted here; S is used unchanged in both modes.
            If cbxMetric.Checked Then
                dblhr = dblhr * 0.03937007874   'convert to in from mm
                dblfs = dblfs * 0.1450377       'convert to psi from kpa
            End If

            ' Example: hr=6, fs=100, S=1 gives (0.00047*6*100^2)^(1/3) = 28.2^(1/3), about 3.044.
            dblOutputL = ((0.00047 * dblhr * (dblfs * dblInputS) ^ 2) ^ (1 / 3)) 'max(L)=(0.00047hr(fsS)^2)^(1/3)

            If cbxMetric.Checked Then
                dblOutputL = dblOutputL * 0.3048                      'convert from ft to m
            End If
            ' Shows three decimals, with digit grouping taken from the current culture.
            lblOutput.Text = FormatNumber(dblOutputL.ToString, 3)

        End If
    End Sub


    Private Sub txtbxhr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxhr.TextChanged
        strInputhr = txtbxhr.Text
        ' TryParse follows the current culture; on failure it sets the value to 0 and the flag to
        ' False.
        blnInputhr = Double.TryParse(strInputhr, dblInputhr)
    End Sub

    Private Sub txtbxfs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxfs.TextChanged
        strInputfs = txtbxfs.Text
        blnInputfs = Double.TryParse(strInputfs, dblInputfs)
    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim objWriter As IO.StreamWriter
        Dim dlgResult As DialogResult

        dlgResult = dlgSave.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file; Finally closes the writer even if a write
            ' throws.
            objWriter = New IO.StreamWriter(dlgSave.FileName, False)
            Try

                objWriter.WriteLine(txtbxTitle.Text)

                If cbxMetric.Checked Then
                    objWriter.WriteLine("Metric")
                Else
                    objWriter.WriteLine("English")
                End If

                objWriter.WriteLine(txtbxhr.Text)
                objWriter.WriteLine(txtbxfs.Text)
                objWriter.WriteLine(txtbxS.Text)

                ' Stores the label as displayed, not a newly computed value.
                objWriter.WriteLine(lblOutput.Text)

            Finally
                objWriter.Close()
            End Try

        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim objReader As StreamReader
        Dim dlgResult As DialogResult

        dlgResult = dlgOpen.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then
            objReader = New StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = objReader.ReadLine()

            strMetric = objReader.ReadLine()
            ' Any second line other than exactly "Metric" loads as English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            ' Assigning Text fires TextChanged, so the cached values match the loaded text and
            ' Calculate works at once.
            txtbxhr.Text = objReader.ReadLine()
            txtbxfs.Text = objReader.ReadLine()
            txtbxS.Text = objReader.ReadLine()
            ' Restores the saved result without recalculating it.
            lblOutput.Text = objReader.ReadLine()

            objReader.Close()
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
        Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Empty text fails to parse, so clearing the boxes resets all three flags and turns
        ' Calculate off until new numbers are entered.
        txtbxTitle.Text = ""
        txtbxhr.Text = ""
        txtbxfs.Text = ""
        txtbxS.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
