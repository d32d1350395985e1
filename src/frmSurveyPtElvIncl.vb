''' <summary>
''' Computes the elevation of up to two surveyed points from an instrument height, two constants,
''' and each point's two rod readings and vertical angle. Each text box's TextChanged handler parses
''' its text into cached fields, and the Calculate button reads only those cached fields. Clear
''' resets the per-point entries and results. The menu items save and load the form's contents as a
''' fixed sequence of text lines, print the form, and open helper windows. Loading works through the
''' same TextChanged handlers, so the cached fields follow the loaded text.
''' </summary>
Public Class frmSurveyPtElvIncl
    ''' <summary>
    ''' Each input has three fields: the raw text, whether it parsed, and the parsed value. The
    ''' value counts only while its flag is True, because a failed TryParse leaves it at zero.
    ''' </summary>
    Dim strInputHI As String
    Dim blnInputHI As Boolean
    Dim dblInputHI As Double
    Dim strInputK As String
    Dim blnInputK As Boolean
    Dim dblInputK As Double
    Dim strInputC As String
    Dim blnInputC As Boolean
    Dim dblInputC As Double
    Dim strInputPt1 As String
    Dim blnInputPt1 As Boolean
    Dim intInputPt1 As Integer
    Dim strInputPt1R2 As String
    Dim blnInputPt1R2 As Boolean
    Dim dblInputPt1R2 As Double
    Dim strInputPt1R1 As String
    Dim blnInputPt1R1 As Boolean
    Dim dblInputPt1R1 As Double
    Dim strInputPt2 As String
    Dim blnInputPt2 As Boolean
    Dim intInputPt2 As Integer
    Dim strInputPt2R2 As String
    Dim blnInputPt2R2 As Boolean
    Dim dblInputPt2R2 As Double
    Dim strInputPt2R1 As String
    Dim blnInputPt2R1 As Boolean
    Dim dblInputPt2R1 As Double
    Dim strInputAngle1 As String
    Dim blnInputAngle1 As Boolean
    Dim dblInputAngle1 As Double
    Dim strInputAngle2 As String
    Dim blnInputAngle2 As Boolean
    Dim dblInputAngle2 As Double
    ''' <summary>
    ''' These hold the last computed elevations. They are not changed by Clear or by loading a file.
    ''' </summary>
    Dim dblOutput1 As Double
    Dim dblOutput2 As Double
    ''' <summary>
    ''' This holds the second line of a loaded file, which is the unit marker written by the save
    ''' handler.
    ''' </summary>
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' Each point is computed on its own, and only when every input it uses has parsed. If any
        ' input is missing, that point's label keeps its previous text rather than being blanked.
        If blnInputHI And blnInputPt1 And blnInputPt1R1 And blnInputPt1R2 And blnInputAngle1 And _
            blnInputK And blnInputC Then
            ' The formula is HI + 0.5·K·(R2−R1)·sin(2a) + C·sin(a), with the angle converted from
            ' degrees to radians. For example, HI=5, K=100, R2−R1=1.2, a=10° and C=0 give 5 +
            ' 60·sin 20° = 5 + 20.52 = 25.52.
            dblOutput1 = dblInputHI + ((0.5 * dblInputK * (dblInputPt1R2 - dblInputPt1R1) * Math.Sin(2 * dblInputAngle1 * 0.01745329252)) + (dblInputC * Math.Sin(dblInputAngle1 * 0.01745329252)))
            ' The elevation is shown rounded to two decimals, for example "Pt. 7, El. 25.52".
            lblOutput1.Text = "Pt. " & intInputPt1.ToString & ", El. " & FormatNumber(dblOutput1.ToString, 2)
        End If

        If blnInputHI And blnInputK And blnInputC And blnInputPt2 And blnInputPt2R2 And _
            blnInputPt2R1 And blnInputAngle2 Then
            dblOutput2 = dblInputHI + ((0.5 * dblInputK * (dblInputPt2R2 - dblInputPt2R1) * Math.Sin(2 * dblInputAngle2 * 0.01745329252)) + (dblInputC * Math.Sin(dblInputAngle2 * 0.01745329252)))
            lblOutput2.Text = "Pt. " & intInputPt2.ToString & ", El. " & FormatNumber(dblOutput2.ToString, 2)
        End If
    End Sub

    ''' <summary>
    ''' Empty or non-numeric text sets the flag False, which blocks both calculations because both
    ''' use HI.
    ''' </summary>
    Private Sub txtbxHI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxHI.TextChanged
        strInputHI = txtbxHI.Text
        blnInputHI = Double.TryParse(strInputHI, dblInputHI)
    End Sub

    ''' <summary>
    ''' Point numbers are parsed as Integer, so text such as "7.5" leaves the flag False and blocks
    ''' point 1.
    ''' </summary>
    Private Sub txtbxPt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt1.TextChanged
        strInputPt1 = txtbxPt1.Text
        blnInputPt1 = Integer.TryParse(strInputPt1, intInputPt1)
    End Sub

    Private Sub txtbxPt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt2.TextChanged
        strInputPt2 = txtbxPt2.Text
        blnInputPt2 = Integer.TryParse(strInputPt2, intInputPt2)
    End Sub

    ''' <summary>
    ''' HI, C, K, the title and the unit box are kept so that another pair of points can be entered.
    ''' Blanking each box raises its TextChanged handler, which clears that input's flag, so
    ''' Calculate will not reuse the old values.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxPt1.Text = ""
        txtbxPt1R2.Text = ""
        txtbxPt1R1.Text = ""
        txtbxAngle1.Text = ""

        txtbxPt2.Text = ""
        txtbxPt2R2.Text = ""
        txtbxPt2R1.Text = ""
        txtbxAngle2.Text = ""

        lblOutput1.Text = ""
        lblOutput2.Text = ""
    End Sub

    Private Sub txtbxC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxC.TextChanged
        strInputC = txtbxC.Text
        blnInputC = Double.TryParse(strInputC, dblInputC)
    End Sub

    Private Sub txtbxK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxK.TextChanged
        strInputK = txtbxK.Text
        blnInputK = Double.TryParse(strInputK, dblInputK)
    End Sub

    Private Sub txtbxPt1R2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt1R2.TextChanged
        strInputPt1R2 = txtbxPt1R2.Text
        blnInputPt1R2 = Double.TryParse(strInputPt1R2, dblInputPt1R2)
    End Sub

    Private Sub txtbxPt1R1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt1R1.TextChanged
        strInputPt1R1 = txtbxPt1R1.Text
        blnInputPt1R1 = Double.TryParse(strInputPt1R1, dblInputPt1R1)
    End Sub

    Private Sub txtbxAngle1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAngle1.TextChanged
        strInputAngle1 = txtbxAngle1.Text
        blnInputAngle1 = Double.TryParse(strInputAngle1, dblInputAngle1)
    End Sub

    Private Sub txtbxPt2R2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt2R2.TextChanged
        strInputPt2R2 = txtbxPt2R2.Text
        blnInputPt2R2 = Double.TryParse(strInputPt2R2, dblInputPt2R2)
    End Sub

    Private Sub txtbxPt2R1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt2R1.TextChanged
        strInputPt2R1 = txtbxPt2R1.Text
        blnInputPt2R1 = Double.TryParse(strInputPt2R1, dblInputPt2R1)
    End Sub

    Private Sub txtbxAngle2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAngle2.TextChanged
        strInputAngle2 = txtbxAngle2.Text
        blnInputAngle2 = Double.TryParse(strInputAngle2, dblInputAngle2)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Only this window is closed.
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' The whole window is printed, including its frame.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' The file layout is 15 lines: the title, "Metric" or "English", HI, C, K, then point
        ' number, R2, R1 and angle for each point, then both result labels. The open handler reads
        ' the same order, so both handlers must change together.
        Dim save As DialogResult
        save = dlgSave.ShowDialog
        If (save = Windows.Forms.DialogResult.OK) Then
            ' False overwrites any existing file. The Finally block closes the writer even if a
            ' write throws.
            Dim oWrite As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                oWrite.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    oWrite.WriteLine("Metric")
                Else
                    oWrite.WriteLine("English")
                End If
                oWrite.WriteLine(txtbxHI.Text)
                oWrite.WriteLine(txtbxC.Text)
                oWrite.WriteLine(txtbxK.Text)
                oWrite.WriteLine(txtbxPt1.Text)
                oWrite.WriteLine(txtbxPt1R2.Text)
                oWrite.WriteLine(txtbxPt1R1.Text)
                oWrite.WriteLine(txtbxAngle1.Text)
                oWrite.WriteLine(txtbxPt2.Text)
                oWrite.WriteLine(txtbxPt2R2.Text)
                oWrite.WriteLine(txtbxPt2R1.Text)
                oWrite.WriteLine(txtbxAngle2.Text)
                oWrite.WriteLine(lblOutput1.Text)
                oWrite.WriteLine(lblOutput2.Text)
            Finally
                oWrite.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Dim open As DialogResult
        open = dlgOpen.ShowDialog

        If (open = Windows.Forms.DialogResult.OK) Then

            ' Lines are read back in the exact order the save handler wrote them.
            Dim oRead As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = oRead.ReadLine
            strMetric = oRead.ReadLine
            ' Only an exact "Metric" checks the box; any other second line unchecks it.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Assigning new text raises each box's TextChanged handler, which re-parses the cached
            ' fields, so Calculate works right after loading without retyping.
            txtbxHI.Text = oRead.ReadLine
            txtbxC.Text = oRead.ReadLine
            txtbxK.Text = oRead.ReadLine
            txtbxPt1.Text = oRead.ReadLine
            txtbxPt1R2.Text = oRead.ReadLine
            txtbxPt1R1.Text = oRead.ReadLine
            txtbxAngle1.Text = oRead.ReadLine
            txtbxPt2.Text = oRead.ReadLine
            txtbxPt2R2.Text = oRead.ReadLine
            txtbxPt2R1.Text = oRead.ReadLine
            txtbxAngle2.Text = oRead.ReadLine
            ' The results are restored as saved text and are not recomputed, so dblOutput1 and
            ' dblOutput2 keep their earlier values.
            lblOutput1.Text = oRead.ReadLine
            lblOutput2.Text = oRead.ReadLine
            oRead.Close()

        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' A new owned, non-modal window opens on each click, so several can be open at once.
        Dim myReference As New frmReferences()
        myReference.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim myConvert As New frmUnitConversion()
        myConvert.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' The calculator is started from a fixed system path, independent of this form's state.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

End Class
