' Turns five numeric text boxes into two results, b and Tc, and saves or loads a form's entries as
' a plain text file. Each TextChanged handler re-parses its box into a value and a success flag
' held in form fields, so the fields always follow the box text. The Calculate button reads only
' those fields. Opening a file writes into the text boxes, which raises the same handlers, so
' loaded inputs are parsed and ready for Calculate.
Option Strict On
Public Class frmStormWtrTCOFIzz

    ''' <summary>
    ''' Each input has three fields: the raw text, whether it parsed, and the parsed value. TryParse
    ''' leaves the value at zero when parsing fails.
    ''' </summary>
    Dim strInputC As String
    Dim blnInputC As Boolean
    Dim dblInputC As Double

    Dim strInputI As String
    Dim blnInputI As Boolean
    Dim dblInputI As Double

    Dim strInputLo As String
    Dim blnInputLo As Boolean
    Dim dblInputLo As Double

    Dim strInputCr As String
    Dim blnInputCr As Boolean
    Dim dblInputCr As Double

    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double

    Dim dblOutputb As Double
    Dim dblOutputTc As Double

    Dim strMetric As String


    Private Sub txtbxC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxC.TextChanged

        strInputC = txtbxC.Text
        blnInputC = Double.TryParse(strInputC, dblInputC)

    End Sub

    Private Sub txtbxI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxI.TextChanged

        strInputI = txtbxI.Text
        blnInputI = Double.TryParse(strInputI, dblInputI)

    End Sub

    Private Sub txtbxLo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxLo.TextChanged

        strInputLo = txtbxLo.Text
        blnInputLo = Double.TryParse(strInputLo, dblInputLo)

    End Sub

    Private Sub txtbxCr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxCr.TextChanged

        strInputCr = txtbxCr.Text
        blnInputCr = Double.TryParse(strInputCr, dblInputCr)

    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged

        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' The flags start as False, so nothing is computed until all five boxes have held a
        ' parsable number. The old results stay on screen when any box is invalid.
        If blnInputC = True And blnInputI = True And blnInputCr = True And blnInputLo = True And blnInputS = True Then

            Dim dblCalcI As Double = dblInputI
            Dim dblCalcLo As Double = dblInputLo

            If cbxMetric.Checked = True Then
                dblCalcI = dblInputI * 0.03937007874
                dblCalcLo = dblInputLo * 3.280839895
            End If

            ' Example: I=2, Cr=0.007, S=0.008 gives a cube root of S of 0.2, so b = (0.0014 +
            ' 0.007) / 0.2 = 0.042. Because this is Double arithmetic, an S of zero yields
            ' infinity rather than an exception.
            dblOutputb = (0.0007 * dblCalcI + dblInputCr) / (dblInputS ^ (1 / 3))
            lblOutputb.Text = FormatNumber(dblOutputb.ToString, 2)


            dblOutputTc = (41 * dblOutputb * ((dblCalcLo) ^ (1 / 3))) / ((dblInputC * dblCalcI) ^ (2 / 3))
            lblOutputTc.Text = FormatNumber(dblOutputTc.ToString, 2)

        End If


    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        ' The file holds nine lines in a fixed order: title, unit system, C, I, Lo, Cr, S, b, Tc.
        ' The open handler reads them back in the same order.
        Dim result2 As DialogResult = dlgSave.ShowDialog()
        If result2 = DialogResult.OK Then
            ' False overwrites any existing file. The Finally block closes the writer even if a
            ' write throws.
            Dim objWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                objWriter.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    objWriter.WriteLine("Metric")
                Else
                    objWriter.WriteLine("English")
                End If
                objWriter.WriteLine(txtbxC.Text)
                objWriter.WriteLine(txtbxI.Text)
                objWriter.WriteLine(txtbxLo.Text)
                objWriter.WriteLine(txtbxCr.Text)
                objWriter.WriteLine(txtbxS.Text)
                objWriter.WriteLine(lblOutputb.Text)
                objWriter.WriteLine(lblOutputTc.Text)

            Finally
                objWriter.Close()
            End Try
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Dim result As DialogResult = dlgOpen.ShowDialog()
        If result = DialogResult.OK Then
            Dim objReader As New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = objReader.ReadLine
            strMetric = objReader.ReadLine
            ' Any second line other than exactly "Metric" unchecks the box.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Each assignment raises that box's TextChanged, so the parse flags are updated. b and
            ' Tc are restored as saved text, not recomputed.
            txtbxC.Text = objReader.ReadLine
            txtbxI.Text = objReader.ReadLine
            txtbxLo.Text = objReader.ReadLine
            txtbxCr.Text = objReader.ReadLine
            txtbxS.Text = objReader.ReadLine
            lblOutputb.Text = objReader.ReadLine
            lblOutputTc.Text = objReader.ReadLine

            objReader.Close()
        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click

        Dim frmReference As New frmReferences
        ' Passing Me makes this form the owner of the new window.
        frmReference.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click

        Dim frmConversion As New frmUnitConversion
        frmConversion.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        ' Starts an external program at a fixed path.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click

        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Emptying the boxes raises TextChanged, so every parse flag becomes False and Calculate
        ' does nothing until new values are typed. The Metric checkbox keeps its state.
        txtbxTitle.Text = ""
        txtbxC.Text = ""
        txtbxI.Text = ""
        txtbxLo.Text = ""
        txtbxCr.Text = ""
        txtbxS.Text = ""
        lblOutputb.Text = ""
        lblOutputTc.Text = ""

    End Sub
End Class
