Public Class frmChannelQRectangle

    Private strInputd As String
    Private blnInputd As Boolean
    Private dblInputd As Double
    Private strInputS As String
    Private blnInputS As Boolean
    Private dblInputS As Double
    Private strInputn As String
    Private blnInputn As Boolean
    Private dblInputn As Double
    Private strInputw As String
    Private blnInputw As Boolean
    Private dblInputw As Double
    Private dblInputA As Double
    Private dblInputWp As Double
    Private dblInputR As Double
    Private dblOutputQ As Double
    Private strMetric As String

    '######################################################################################################################################################
    ' d = channel depth.
    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        ' Get channel depth text.
        strInputd = txtbxd.Text
        ' Convert text from string to a double variable.
        ' Boolean variable records whether the text is a valid number for calculation.
        blnInputd = Double.TryParse(strInputd, dblInputd)
    End Sub
    '######################################################################################################################################################
    ' S = channel slope.
    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        ' Get channel slope text.
        strInputS = txtbxS.Text
        ' Convert text from string to a double variable.
        ' Boolean variable records whether the text is a valid number for calculation.
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub
    '######################################################################################################################################################
    ' n = manning coefficient.
    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        ' Get manning coefficient text.
        strInputn = txtbxn.Text
        ' Convert text from string to a double variable.
        ' Boolean variable records whether the text is a valid number for calculation.
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Calculate channel flow.
        If blnInputw = True And blnInputd = True And blnInputn = True And blnInputS = True Then
            ' All four flags must be true. Otherwise nothing is recomputed and the previous
            ' results stay on screen.
            Dim dblWidth As Double = dblInputw
            Dim dblDepth As Double = dblInputd
            ' If box is checked, convert metric units into feet.
            If cbxMetric.Checked Then
                ' Only the lengths are converted. Slope is a ratio and n has no unit here, so both
                ' are used as typed.
                dblWidth = dblWidth * 3.28083989 ' m into ft
                dblDepth = dblDepth * 3.280839895 ' m into ft
            End If

            dblInputA = dblDepth * dblWidth
            ' The two side walls plus the bottom. The open water surface is not part of the wetted
            ' perimeter.
            dblInputWp = 2 * dblDepth + dblWidth
            ' If width and depth are both zero this is 0/0, which for Double gives NaN rather than
            ' an error.
            dblInputR = dblInputA / dblInputWp
            ' Manning's equation in its English form, so metric inputs were first turned into
            ' feet. Example: w = 10, d = 2 gives A = 20, Wp = 14, R ≈ 1.4286; with n = 0.013 and S
            ' = 0.001, Q ≈ 1.486·20/0.013 · 1.2685 · 0.03162 ≈ 91.7 cfs. In VB "/" always gives a
            ' Double, so 2/3 and 1/2 are not cut to zero.
            dblOutputQ = (1.486 * dblInputA / dblInputn) * (dblInputR ^ (2 / 3)) * (dblInputS ^ (1 / 2))

            ' Convert back to metric units if box is checked.
            If cbxMetric.Checked Then
                ' One square foot is 0.3048² = 0.09290304 square metres.
                dblInputA = dblInputA * 0.09290304 ' ft's into m's.
                dblInputWp = dblInputWp * 0.3048 ' ft's into m's.
                dblInputR = dblInputR * 0.3048 ' ft's into m's.
                ' One cubic foot is about 0.3048³ ≈ 0.0283168 cubic metres, so cfs becomes cms.
                dblOutputQ = dblOutputQ * 0.028316847 ' ft's into m's.
            End If
            ' input variables into label.
            lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
            lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
            lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
            lblOutput.Text = FormatNumber(dblOutputQ.ToString, 3)

        End If

    End Sub
    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged
        ' Get channel width text.
        strInputw = txtbxw.Text
        ' Convert text from string to a double variable.
        ' Boolean variable records whether the text is a valid number for calculation.
        blnInputw = Double.TryParse(strInputw, dblInputw)
    End Sub


    '--------------------------------------------------------------------------
    ' PULL DOWN MENU SUBROUTINES
    '--------------------------------------------------------------------------
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close() ' close Window
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' ClientAreaOnly leaves the title bar and border off the printout.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly) ' print window
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As DialogResult
        result = dlgSave.ShowDialog()
        ' Output information to file, if user clicks "Save".
        If result = DialogResult.OK Then
            ' False overwrites any existing file at this path.
            Dim objWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                ' The file is ten lines in this fixed order. Open reads them back by position, so both
                ' lists must change together.
                objWriter.WriteLine(txtbxTitle.Text) ' output calculation title,.
                If cbxMetric.Checked = True Then
                    objWriter.WriteLine("Metric") ' output flow units,.
                Else : objWriter.WriteLine("English")
                End If
                objWriter.WriteLine(txtbxw.Text) ' output channel width,.
                objWriter.WriteLine(txtbxd.Text) ' output channel depth,.
                objWriter.WriteLine(txtbxS.Text) ' output channel slope,.
                objWriter.WriteLine(txtbxn.Text) ' output Manning's coefficient,.
                objWriter.WriteLine(lblOutputA.Text) ' output area,.
                objWriter.WriteLine(lblOutputWp.Text) ' output wet perimeter,.
                objWriter.WriteLine(lblOutputR.Text) ' output hydraulic radius,.
                objWriter.WriteLine(lblOutput.Text) ' output flow,.

            Finally
                objWriter.Close()
            End Try
        End If
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As DialogResult
        result = dlgOpen.ShowDialog()
        ' Read information from file, if user clicks "OK".
        If result = DialogResult.OK Then
            Dim objReader As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = objReader.ReadLine()
            ' Any line other than exactly "Metric" loads as English units.
            strMetric = objReader.ReadLine
            If strMetric = "Metric" Then ' read flow units from file
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If
            ' Setting these boxes raises TextChanged, which re-parses the values for the next
            ' Calculate.
            txtbxw.Text = objReader.ReadLine
            txtbxd.Text = objReader.ReadLine
            txtbxS.Text = objReader.ReadLine
            txtbxn.Text = objReader.ReadLine
            ' Results are restored as saved text, not recomputed from the inputs.
            lblOutputA.Text = objReader.ReadLine
            lblOutputWp.Text = objReader.ReadLine
            lblOutputR.Text = objReader.ReadLine
            lblOutput.Text = objReader.ReadLine

            objReader.Close()
        End If

    End Sub
    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frmChildFormVar As New CE_Calc_Design.frmReferences
        ' Passing Me makes this form the owner while the child stays non-modal.
        frmChildFormVar.Show(Me)
    End Sub
    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmChildFormVar As New CE_Calc_Design.frmUnitConversion
        frmChildFormVar.Show(Me)
    End Sub
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Empty text fails TryParse, so Calculate does nothing until every input is entered again.
        txtbxw.Text = ""
        txtbxd.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""
        lblOutputA.Text = ""
        lblOutputWp.Text = ""
        lblOutputR.Text = ""
        lblOutput.Text = ""
    End Sub
    '--------------------------------------------------------------------------
End Class
