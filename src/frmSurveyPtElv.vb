''' <summary>
''' Computes point elevations for up to five rows, each as the value typed in txtbxHI minus that
''' row's R value. Each TextChanged handler re-parses its box into a typed field and a success flag
''' as the user types. The Calculate button reads only those fields. The save menu item writes the
''' title, the unit choice, every input box and every output label as one line each. The open item
''' reads them back in the same order, and setting each box's text on load fires its TextChanged
''' handler, so the parsed fields are current again. Other menu items close the form, print it, or
''' open helper windows.
''' </summary>
Public Class frmSurveyPtElv

    ''' <summary>
    ''' Each input has three fields: the raw text, a flag for whether TryParse succeeded, and the
    ''' parsed number. The flags start False, so a row whose boxes were never edited is skipped by
    ''' Calculate.
    ''' </summary>
    Dim strInputHI As String
    Dim blnInputHI As Boolean
    Dim dblInputHI As Double

    Dim strInputPt1 As String
    Dim blnInputPt1 As Boolean
    Dim IntInputPt1 As Integer

    Dim strInputR1 As String
    Dim blnInputR1 As Boolean
    Dim dblInputR1 As Double

    Dim strInputPt2 As String
    Dim blnInputPt2 As Boolean
    Dim IntInputPt2 As Integer

    Dim strInputR2 As String
    Dim blnInputR2 As Boolean
    Dim dblInputR2 As Double

    Dim strInputPt3 As String
    Dim blnInputPt3 As Boolean
    Dim IntInputPt3 As Integer

    Dim strInputR3 As String
    Dim blnInputR3 As Boolean
    Dim dblInputR3 As Double

    Dim strInputPt4 As String
    Dim blnInputPt4 As Boolean
    Dim IntInputPt4 As Integer

    Dim strInputR4 As String
    Dim blnInputR4 As Boolean
    Dim dblInputR4 As Double

    Dim strInputPt5 As String
    Dim blnInputPt5 As Boolean
    Dim IntInputPt5 As Integer

    Dim strInputR5 As String
    Dim blnInputR5 As Boolean
    Dim dblInputR5 As Double

    ''' <summary>
    ''' These hold the last computed elevation per row and are written only in btnCalculate_Click.
    ''' </summary>
    Dim dblOutput1 As Double
    Dim dblOutput2 As Double
    Dim dblOutput3 As Double
    Dim dblOutput4 As Double
    Dim dblOutput5 As Double

    ''' <summary>
    ''' This is set only while opening a file and holds the unit line read back from it.
    ''' </summary>
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' A row is computed only when HI, its point number and its R value all parsed. For
        ' example, HI 105.25 and R1 3.10 with point 7 give 102.15, shown as "Pt. 7, El. 102.15". A
        ' row whose inputs fail is left alone, so its label keeps whatever text it already had.
        If blnInputHI = True And blnInputPt1 = True And blnInputR1 = True Then
            dblOutput1 = dblInputHI - dblInputR1
            ' FormatNumber rounds to two decimals for display only; dblOutput1 keeps full
            ' precision.
            lblOutput1.Text = "Pt. " & IntInputPt1.ToString & ", El. " & FormatNumber(dblOutput1.ToString, 2)
        End If

        If blnInputHI = True And blnInputPt2 = True And blnInputR2 = True Then
            dblOutput2 = dblInputHI - dblInputR2
            lblOutput2.Text = "Pt. " & IntInputPt2.ToString & ", El. " & FormatNumber(dblOutput2.ToString, 2)
        End If

        If blnInputHI = True And blnInputPt3 = True And blnInputR3 = True Then
            dblOutput3 = dblInputHI - dblInputR3
            lblOutput3.Text = "Pt. " & IntInputPt3.ToString & ", El. " & FormatNumber(dblOutput3.ToString, 2)
        End If

        If blnInputHI = True And blnInputPt4 = True And blnInputR4 = True Then
            dblOutput4 = dblInputHI - dblInputR4
            lblOutput4.Text = "Pt. " & IntInputPt4.ToString & ", El. " & FormatNumber(dblOutput4.ToString, 2)
        End If

        If blnInputHI = True And blnInputPt5 = True And blnInputR5 = True Then
            dblOutput5 = dblInputHI - dblInputR5
            lblOutput5.Text = "Pt. " & IntInputPt5.ToString & ", El. " & FormatNumber(dblOutput5.ToString, 2)
        End If
    End Sub

    ''' <summary>
    ''' This runs on every keystroke. Empty or half-typed text such as "-" makes TryParse return
    ''' False and set dblInputHI to 0, and parsing follows the current culture's decimal separator.
    ''' </summary>
    Private Sub txtbxHI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxHI.TextChanged
        strInputHI = txtbxHI.Text
        blnInputHI = Double.TryParse(strInputHI, dblInputHI)
    End Sub

    ''' <summary>
    ''' Point numbers must parse as Integer, so text such as "7.5" sets the flag False and that row
    ''' is skipped.
    ''' </summary>
    Private Sub txtbxPt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt1.TextChanged
        strInputPt1 = txtbxPt1.Text
        blnInputPt1 = Integer.TryParse(strInputPt1, IntInputPt1)
    End Sub

    Private Sub txtbxR1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR1.TextChanged
        strInputR1 = txtbxR1.Text
        blnInputR1 = Double.TryParse(strInputR1, dblInputR1)
    End Sub

    Private Sub txtbxPt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt2.TextChanged
        strInputPt2 = txtbxPt2.Text
        blnInputPt2 = Integer.TryParse(strInputPt2, IntInputPt2)
    End Sub

    Private Sub txtbxR2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR2.TextChanged
        strInputR2 = txtbxR2.Text
        blnInputR2 = Double.TryParse(strInputR2, dblInputR2)
    End Sub

    Private Sub txtbxPt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt3.TextChanged
        strInputPt3 = txtbxPt3.Text
        blnInputPt3 = Integer.TryParse(strInputPt3, IntInputPt3)
    End Sub

    Private Sub txtbxR3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR3.TextChanged
        strInputR3 = txtbxR3.Text
        blnInputR3 = Double.TryParse(strInputR3, dblInputR3)
    End Sub

    Private Sub txtbxPt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt4.TextChanged
        strInputPt4 = txtbxPt4.Text
        blnInputPt4 = Integer.TryParse(strInputPt4, IntInputPt4)
    End Sub

    Private Sub txtbxR4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR4.TextChanged
        strInputR4 = txtbxR4.Text
        blnInputR4 = Double.TryParse(strInputR4, dblInputR4)
    End Sub

    Private Sub txtbxPt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxPt5.TextChanged
        strInputPt5 = txtbxPt5.Text
        blnInputPt5 = Integer.TryParse(strInputPt5, IntInputPt5)
    End Sub

    Private Sub txtbxR5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR5.TextChanged
        strInputR5 = txtbxR5.Text
        blnInputR5 = Double.TryParse(strInputR5, dblInputR5)
    End Sub

    ''' <summary>
    ''' Blanking each box fires its TextChanged handler, which turns its flag False, so a later
    ''' Calculate fills no row until new values are typed. txtbxHI, the title and the unit checkbox
    ''' are not touched, so HI carries over to the next set of points.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxPt1.Text = ""
        txtbxR1.Text = ""
        txtbxPt2.Text = ""
        txtbxR2.Text = ""
        txtbxPt3.Text = ""
        txtbxR3.Text = ""
        txtbxPt4.Text = ""
        txtbxR4.Text = ""
        txtbxPt5.Text = ""
        txtbxR5.Text = ""
        lblOutput1.Text = ""
        lblOutput2.Text = ""
        lblOutput3.Text = ""
        lblOutput4.Text = ""
        lblOutput5.Text = ""
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' The whole window is printed through the PrintForm component, including the menu and any
        ' labels currently shown.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' The file is plain text with one value per line: title, "Metric" or "English", HI, five
        ' Pt/R pairs, then five output labels. This layout must stay in step with the reader in
        ' ToolStripMenuItem1_Click.
        Dim result As DialogResult = dlgSave.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file. The Finally block closes the writer even
            ' if a write throws, so the file is not left open.
            Dim sw As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                sw.WriteLine(txtbxTitle.Text)
                ' The checkbox is stored as a word rather than True/False, and the reader matches
                ' that word exactly.
                If cbxMetric.Checked = True Then
                    sw.WriteLine("Metric")
                Else
                    sw.WriteLine("English")
                End If
                sw.WriteLine(txtbxHI.Text)

                sw.WriteLine(txtbxPt1.Text)
                sw.WriteLine(txtbxR1.Text)
                sw.WriteLine(txtbxPt2.Text)
                sw.WriteLine(txtbxR2.Text)
                sw.WriteLine(txtbxPt3.Text)
                sw.WriteLine(txtbxR3.Text)
                sw.WriteLine(txtbxPt4.Text)
                sw.WriteLine(txtbxR4.Text)
                sw.WriteLine(txtbxPt5.Text)
                sw.WriteLine(txtbxR5.Text)

                ' Outputs are saved as their displayed text, not as numbers, so reopening a file
                ' restores them without recalculating.
                sw.WriteLine(lblOutput1.Text)
                sw.WriteLine(lblOutput2.Text)
                sw.WriteLine(lblOutput3.Text)
                sw.WriteLine(lblOutput4.Text)
                sw.WriteLine(lblOutput5.Text)
            Finally
                sw.Close()
            End Try
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As DialogResult = dlgOpen.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            ' Lines are consumed strictly in the save order. If the file has fewer lines than
            ' expected, the remaining ReadLine calls return Nothing.
            Dim sr As New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = sr.ReadLine
            strMetric = sr.ReadLine
            ' Any unit line other than exactly "Metric", including "metric" or a missing line,
            ' leaves the checkbox unchecked.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Assigning Text fires the matching TextChanged handler, so the parsed fields and
            ' flags update here without pressing Calculate.
            txtbxHI.Text = sr.ReadLine

            txtbxPt1.Text = sr.ReadLine
            txtbxR1.Text = sr.ReadLine
            txtbxPt2.Text = sr.ReadLine
            txtbxR2.Text = sr.ReadLine
            txtbxPt3.Text = sr.ReadLine
            txtbxR3.Text = sr.ReadLine
            txtbxPt4.Text = sr.ReadLine
            txtbxR4.Text = sr.ReadLine
            txtbxPt5.Text = sr.ReadLine
            txtbxR5.Text = sr.ReadLine

            ' The labels are restored verbatim from the file, so they show the saved results even
            ' if Calculate is never pressed.
            lblOutput1.Text = sr.ReadLine
            lblOutput2.Text = sr.ReadLine
            lblOutput3.Text = sr.ReadLine
            lblOutput4.Text = sr.ReadLine
            lblOutput5.Text = sr.ReadLine

            sr.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        ' Show(Me) opens a non-modal window owned by this form, and each click creates another
        ' instance.
        Dim frm As New frmReferences
        frm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frm As New frmUnitConversion
        frm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' This starts the Windows calculator from a fixed path under C:\Windows\System32.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")

    End Sub
End Class
