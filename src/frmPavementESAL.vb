''' <summary>
''' Converts a number of axle-load applications at a given axle load into the equivalent number of
''' 18-kip single axle loads by the fourth-power rule, taking the load in kips or, when the metric
''' box is checked, in kilonewtons. The text-change handlers parse the two inputs into fields, and
''' the Calculate button reads those fields only when both parsed. Menu items save and reload the
''' title, unit choice, inputs and shown result as five lines of text, print the form, and open
''' helper forms or outside programs.
''' </summary>
Public Class frmPavementESAL

    ''' <summary>
    ''' Each input keeps its raw text, a parse-success flag and the parsed value, and these are
    ''' refreshed on every keystroke.
    ''' </summary>
    Dim strInputESALn As String
    Dim blnInputESALn As Boolean
    Dim dblInputESALn As Double

    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double

    Dim dblOutputESAL18 As Double

    Dim strMetric As String

    Private Sub txtbxESALn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxESALn.TextChanged
        strInputESALn = txtbxESALn.Text
        ' On a failed parse the flag becomes False, so Calculate skips its work and the label
        ' keeps its previous result.
        blnInputESALn = Double.TryParse(strInputESALn, dblInputESALn)
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        If blnInputESALn And blnInputn Then
            Dim dblLoadKips As Double = dblInputn
            ' A metric load is converted from kilonewtons to kips, because the 18 in the formula
            ' is the reference load in kips.
            If cbxMetric.Checked Then dblLoadKips *= 0.22480894387
            ' For example, 1000 applications at 36 kips give (36/18)^4 = 16, so 16000; with
            ' metric, 80 kN is about 17.98 kips, giving about 996.6.
            dblOutputESAL18 = dblInputESALn * (dblLoadKips / 18) ^ 4
            lblOutput.Text = FormatNumber(dblOutputESAL18.ToString, 2)
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim Result As DialogResult
        Dim WriteFile As IO.StreamWriter
        Result = dlgSave.ShowDialog
        If Result = DialogResult.OK Then
            ' False overwrites any existing file. The line order must match the reader below.
            WriteFile = New IO.StreamWriter(dlgSave.FileName, False)
            Try
                WriteFile.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked Then
                    WriteFile.WriteLine("Metric")
                Else
                    WriteFile.WriteLine("English")
                End If
                WriteFile.WriteLine(txtbxESALn.Text)
                WriteFile.WriteLine(txtbxn.Text)
                WriteFile.WriteLine(lblOutput.Text)
            Finally
                ' Finally closes the file even if a write throws.
                WriteFile.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim Result As DialogResult
        Dim ReadFile As IO.StreamReader
        Result = dlgOpen.ShowDialog
        If Result = DialogResult.OK Then
            ReadFile = New IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = ReadFile.ReadLine()
            ' Any second line other than exactly "Metric" leaves the form in English units.
            strMetric = ReadFile.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting these texts fires the TextChanged handlers, so the loaded inputs are parsed
            ' again. The output label is restored from the file, not recomputed.
            txtbxESALn.Text = ReadFile.ReadLine()
            txtbxn.Text = ReadFile.ReadLine()
            lblOutput.Text = ReadFile.ReadLine()
            ReadFile.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub AASHTOGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AASHTOGuideToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References\AASHTO Pavement Design.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the input boxes makes their parses fail, so Calculate does nothing until new
        ' values are typed. The metric checkbox is left as it is.
        Me.txtbxTitle.Text = ""
        Me.txtbxESALn.Text = ""
        Me.txtbxn.Text = ""
        Me.lblOutput.Text = ""
    End Sub
End Class
