' Computes a load value from three inputs, Ct, w and Bt, and keeps a six-line text file of the
' form's contents. Each input box reparses its text into a Double and a success flag whenever it
' changes. Calculate reads only those fields, never the boxes directly. Opening a file fills the
' boxes, which fires the same parsing, so a loaded case can be recalculated at once. Save and Open
' must keep the same line order: title, unit word, Ct, w, Bt, output.
Imports System.IO

Public Class frmTrenchLDRigidPipe
    ''' <summary>
    ''' The three flags start False, so Calculate does nothing until every box has held a parsable
    ''' number.
    ''' </summary>
    Dim strInputCt As String
    Dim blnInputCt As Boolean
    Dim dblInputCt As Double

    Dim strInputw As String
    Dim blnInputw As Boolean
    Dim dblInputw As Double

    Dim strInputBt As String
    Dim blnInputBt As Boolean
    Dim dblInputBt As Double

    Dim dblOutputW As Double
    Dim strMetric As String

    ''' <summary>
    ''' Runs only when all three inputs parsed; otherwise the previous output stays on screen
    ''' unchanged.
    ''' </summary>
    Private Sub btnCalculate_Click(sender As System.Object, e As System.EventArgs) Handles btnCalculate.Click
        If blnInputCt And blnInputw And blnInputBt Then
            Dim dblW As Double = dblInputw
            Dim dblBt As Double = dblInputBt

            ' With Metric checked, w and Bt are scaled by fixed factors before the formula, and
            ' the result is scaled by another factor afterward, so the formula itself always runs
            ' on one unit set.
            If cbxMetric.Checked = True Then
                dblW = dblW * 0.06242796
                dblBt = dblBt * 0.03937007874
            End If

            ' For example, unchecked with Ct=1.5, w=120, Bt=24: (24/12)^2=4, so 1.5*120*4=720,
            ' shown as "720.00".
            dblOutputW = dblInputCt * dblW * ((dblBt / 12) ^ 2)

            If cbxMetric.Checked = True Then
                dblOutputW = dblOutputW * 14.59390289
            End If

            lblOutput.Text = FormatNumber(dblOutputW.ToString, 2)
        End If
    End Sub

    ''' <summary>
    ''' Each handler stores the parsed value and whether parsing succeeded; on failure TryParse
    ''' leaves the value 0 and the flag False.
    ''' </summary>
    Private Sub txtbxCt_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxCt.TextChanged
        strInputCt = txtbxCt.Text
        blnInputCt = Double.TryParse(strInputCt, dblInputCt)
    End Sub
    Private Sub txtbxw_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxw.TextChanged
        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)
    End Sub

    Private Sub txtbxBt_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxBt.TextChanged
        strInputBt = txtbxBt.Text
        blnInputBt = Double.TryParse(strInputBt, dblInputBt)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub


    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim strinput As StreamReader
        Dim dlgResults1 As DialogResult

        dlgResults1 = dlgOpen.ShowDialog
        If dlgResults1 = Windows.Forms.DialogResult.OK Then
            strinput = New IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = strinput.ReadLine 'reads out title

            ' Any second line other than exactly "Metric", including a missing one, unchecks the
            ' box.
            strMetric = strinput.ReadLine ' reads out English or Metric
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If

            ' Setting each box's text raises its TextChanged handler, so the parsed fields and
            ' flags update as the file loads.
            txtbxCt.Text = strinput.ReadLine
            txtbxw.Text = strinput.ReadLine
            txtbxBt.Text = strinput.ReadLine
            ' The output is restored as saved text, not recomputed.
            lblOutput.Text = strinput.ReadLine

            strinput.Close()
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dtlgResults2 As DialogResult
        Dim stroutput As StreamWriter

        dtlgResults2 = dlgSave.ShowDialog
        If dtlgResults2 = Windows.Forms.DialogResult.OK Then
            stroutput = New IO.StreamWriter(dlgSave.FileName, False)
            ' Finally closes the writer even if a write fails, so the file handle is released.
            Try
                stroutput.WriteLine(txtbxTitle.Text)

                If cbxMetric.Checked Then
                    stroutput.WriteLine("Metric")
                Else : stroutput.WriteLine("English")
                End If


                stroutput.WriteLine(txtbxCt.Text)
                stroutput.WriteLine(txtbxw.Text)
                stroutput.WriteLine(txtbxBt.Text)
                stroutput.WriteLine(lblOutput.Text)

            Finally
                stroutput.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub
    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim newfrm As New frmReferences

        newfrm.Show(Me)

    End Sub
    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim newfrm As New frmUnitConversion

        newfrm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    ''' <summary>
    ''' Clearing the boxes fires their TextChanged handlers, where empty text fails to parse and
    ''' resets each flag to False.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        Me.txtbxTitle.Text = ""
        Me.txtbxCt.Text = ""
        Me.txtbxw.Text = ""
        Me.txtbxBt.Text = ""
        Me.lblOutput.Text = ""
    End Sub
End Class
