''' <summary>
''' Computes a pavement area value from four numeric inputs and lets the user save, reload, print
''' and clear a set of inputs. Each input text box keeps its own cached string, parse-success flag
''' and parsed value up to date as the user types. The Calculate button reads only those cached
''' values, not the text boxes. Save and Open share a seven-line plain-text layout (title, unit
''' word, four inputs, result), so the two handlers must keep the same line order. Menu items open
''' other forms of the program or launch external files.
''' </summary>
Public Class frmPavementAs
    Dim strInputF As String
    Dim blnInputF As Boolean
    Dim dblInputF As Double
    Dim strInputL As String
    Dim blnInputL As Boolean
    Dim dblInputL As Double
    Dim strInputw As String
    Dim blnInputw As Boolean
    Dim dblInputw As Double
    Dim strInputFs As String
    Dim blnInputFs As Boolean
    Dim dblInputFs As Double
    Dim dblOutputAs As Double
    Dim strMetric As String
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Nothing happens unless all four inputs last parsed as numbers, so an invalid or empty
        ' box leaves the previous result on screen unchanged.
        If blnInputF = True And blnInputL = True And blnInputw = True And blnInputFs = True Then
            Dim dblL As Double = dblInputL
            Dim dblFs As Double = dblInputFs
            Dim dblw As Double = dblInputw
            ' Only L, Fs and w are scaled when the metric box is checked; F is used as entered.
            If cbxMetric.Checked Then
                dblL = dblL * 3.280839895
                dblFs = dblFs * 0.1450377
                dblw = dblw * 0.06242796
            End If
            ' Worked example with the box unchecked: F=2, L=50, w=100, Fs=50000 gives
            ' 2*50*100/(2*50000) = 0.1, shown as "0.10". An Fs of zero makes the division yield
            ' infinity or NaN rather than raise an error.
            dblOutputAs = dblInputF * dblL * dblw / (2.0 * dblFs)
            If cbxMetric.Checked Then
                ' In metric mode the result computed from the scaled inputs is multiplied once
                ' more before display.
                dblOutputAs = dblOutputAs * 6.45
            End If
            lblOutput.Text = FormatNumber(dblOutputAs.ToString, 2)
        End If
    End Sub
    Private Sub txtbxF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxF.TextChanged
        strInputF = txtbxF.Text
        ' TryParse sets the flag to False and the value to zero for empty or non-numeric text, and
        ' btnCalculate_Click reads that flag.
        blnInputF = Double.TryParse(strInputF, dblInputF)
    End Sub
    Private Sub txtbxL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL.TextChanged
        strInputL = txtbxL.Text
        blnInputL = Double.TryParse(strInputL, dblInputL)
    End Sub
    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged
        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)
    End Sub
    Private Sub txtbxFs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxFs.TextChanged
        strInputFs = txtbxFs.Text
        blnInputFs = Double.TryParse(strInputFs, dblInputFs)
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As Windows.Forms.DialogResult
        dlgResult = dlgSave.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file instead of appending to it.
            Dim strmWriteFile As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                strmWriteFile.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked Then
                    strmWriteFile.WriteLine("Metric")
                Else
                    strmWriteFile.WriteLine("English")
                End If
                strmWriteFile.WriteLine(txtbxF.Text)
                strmWriteFile.WriteLine(txtbxL.Text)
                strmWriteFile.WriteLine(txtbxw.Text)
                strmWriteFile.WriteLine(txtbxFs.Text)
                strmWriteFile.WriteLine(lblOutput.Text)
            Finally
                ' Close runs in Finally, so the file handle is released even if a write throws.
                strmWriteFile.Close()
            End Try
        End If
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As Windows.Forms.DialogResult
        dlgResult = dlgOpen.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            'Create new StramReader instance
            Dim strmReadFile As New System.IO.StreamReader(dlgOpen.FileName)
            ' Reads lines in the same order Save writes them; setting each text box fires its
            ' TextChanged handler, which re-parses the loaded value.
            txtbxTitle.Text = strmReadFile.ReadLine
            strMetric = strmReadFile.ReadLine
            ' Any unit line other than exactly "Metric", including a missing line, leaves the box
            ' unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxF.Text = strmReadFile.ReadLine
            txtbxL.Text = strmReadFile.ReadLine
            txtbxw.Text = strmReadFile.ReadLine
            txtbxFs.Text = strmReadFile.ReadLine
            ' The stored result is shown as saved, not recalculated, so it may differ from what
            ' Calculate would give if the file was edited.
            lblOutput.Text = strmReadFile.ReadLine
            strmReadFile.Close()
        End If
    End Sub
    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frmNewReferenceForm As frmReferences
        frmNewReferenceForm = New frmReferences
        frmNewReferenceForm.Show(Me)
    End Sub
    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmNewConversionsForm As frmUnitConversion
        frmNewConversionsForm = New frmUnitConversion
        frmNewConversionsForm.Show(Me)
    End Sub
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Launches an external program from a fixed path, which fails if nothing exists there.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
    Private Sub AASHTOGuideToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AASHTOGuideToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\AASHTO Pavement Design.pdf")
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying each input box fires its TextChanged handler, which clears its flag, so
        ' Calculate does nothing until all four are re-entered.
        txtbxTitle.Text = ""
        txtbxF.Text = ""
        txtbxL.Text = ""
        txtbxw.Text = ""
        txtbxFs.Text = ""
        lblOutput.Text = ""
    End Sub
  
End Class
