''' <summary>
''' Computes a head value from six numeric inputs and lets the user save, reload, print or clear
''' them. Each box's TextChanged handler stores its text, a parse flag and a parsed Double in form
''' fields, and the calculate button reads only those fields, acting only when all six flags are
''' set. The formula works in feet, so metric input is converted first and the result converted back
''' after. Save and open share one fixed line order.
''' </summary>
Public Class frmCulvertsArchPipeOC

    ''' <summary>
    ''' Each input keeps three fields: the typed text, whether it parsed, and the parsed value; only
    ''' that box's TextChanged handler sets them.
    ''' </summary>
    Dim strInputKe As String
    Dim blnInputKe As Boolean
    Dim dblInputKe As Double

    Dim strInputB As String
    Dim blnInputB As Boolean
    Dim dblInputB As Double

    Dim strInputD As String
    Dim blnInputD As Boolean
    Dim dblInputD As Double

    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double

    Dim strInputQ As String
    Dim blnInputQ As Boolean
    Dim dblInputQ As Double

    Dim strInputL As String
    Dim blnInputL As Boolean
    Dim dblInputL As Double

    Dim dblOutputH As Double

    Private Sub txtbxKe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxKe.TextChanged
        strInputKe = txtbxKe.Text
        ' A failed parse sets the value to 0 and the flag to False.
        blnInputKe = Double.TryParse(strInputKe, dblInputKe)
    End Sub

    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    Private Sub txtbxQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxQ.TextChanged
        strInputQ = txtbxQ.Text
        blnInputQ = Double.TryParse(strInputQ, dblInputQ)
    End Sub

    Private Sub txtbxL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL.TextChanged
        strInputL = txtbxL.Text
        blnInputL = Double.TryParse(strInputL, dblInputL)
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' If any box is empty or non-numeric, the click does nothing and the previous result stays
        ' shown.
        If (blnInputKe And blnInputB And blnInputD And blnInputn And blnInputQ And blnInputL) Then

            ' The metric branch overwrites these four fields in place, so they are re-parsed from
            ' the stored text on each click; otherwise a second click would convert values that
            ' were already converted. Ke and n are never scaled, so they need no re-parse.
            Double.TryParse(strInputB, dblInputB)
            Double.TryParse(strInputD, dblInputD)
            Double.TryParse(strInputL, dblInputL)
            Double.TryParse(strInputQ, dblInputQ)

            If cbxMetric.Checked = True Then
                ' Converts lengths from metres to feet and flow from cubic metres to cubic feet.
                dblInputB = dblInputB * 3.280839895
                dblInputD = dblInputD * 3.280839895
                dblInputL = dblInputL * 3.280839895
                dblInputQ = dblInputQ * 35.314666213
            End If

            ' Both terms share the factor (Q/10)^2. For example, in English units with Ke 0.5, B
            ' 2, D 1, n 0 and Q 10, the result is 2.46*1.5/4 = 0.9225, which displays as 0.923.
            dblOutputH = (2.46 * (1 + dblInputKe) / (dblInputB * dblInputD) ^ 2 + 350.7 * dblInputn ^ 2 * dblInputL / ((dblInputB * dblInputD) ^ 2 * dblInputD ^ (4 / 3))) * (dblInputQ / 10) ^ 2

            If cbxMetric.Checked = True Then
                dblOutputH = dblOutputH * 0.3048
            End If

            ' The rounded label text, not the Double, is what gets saved.
            lblOutputH.Text = FormatNumber(dblOutputH.ToString, 3, , , )
        End If

    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim Result As DialogResult = dlgSave.ShowDialog()
        If Result = Windows.Forms.DialogResult.OK Then
            ' False overwrites an existing file, and the Finally block closes the writer even if a
            ' write throws.
            Dim sw As New IO.StreamWriter(dlgSave.FileName, False)
            Try

                sw.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    sw.WriteLine("Metric")
                Else
                    sw.WriteLine("English")
                End If

                sw.WriteLine(txtbxKe.Text)
                sw.WriteLine(txtbxB.Text)
                sw.WriteLine(txtbxD.Text)
                sw.WriteLine(txtbxn.Text)
                sw.WriteLine(txtbxL.Text)
                sw.WriteLine(txtbxQ.Text)

                sw.WriteLine(lblOutputH.Text)

            Finally
                sw.Close()
            End Try
        End If

    End Sub

    Dim strMetric As String
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim Result As DialogResult = dlgOpen.ShowDialog()
        If Result = Windows.Forms.DialogResult.OK Then

            ' Reads lines in the order the save handler writes them.
            Dim sr As New IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = sr.ReadLine()

            strMetric = sr.ReadLine()
            ' Any other value, including an empty line, means English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            ' Each assignment raises the box's TextChanged handler, which refreshes its parsed
            ' field and flag.
            txtbxKe.Text = sr.ReadLine()
            txtbxB.Text = sr.ReadLine()
            txtbxD.Text = sr.ReadLine()
            txtbxn.Text = sr.ReadLine()
            txtbxL.Text = sr.ReadLine()
            txtbxQ.Text = sr.ReadLine()
            ' Shows the saved result as it is, without recalculating it.
            lblOutputH.Text = sr.ReadLine()

            sr.Close()

        End If
    End Sub

    Private Sub txtbxB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxB.TextChanged
        strInputB = txtbxB.Text
        blnInputB = Double.TryParse(strInputB, dblInputB)
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmRefRefs As New frmReferences
        frmRefRefs.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmRefConversions As New frmUnitConversion
        frmRefConversions.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    ''' <summary>
    ''' Emptying each box fires its handler, which clears every input flag, so Calculate stays inert
    ''' until all six values are re-entered; the unit checkbox is left unchanged.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxKe.Text = ""
        txtbxB.Text = ""
        txtbxD.Text = ""
        txtbxn.Text = ""
        txtbxL.Text = ""
        txtbxQ.Text = ""
        lblOutputH.Text = ""
    End Sub
End Class
