''' <summary>
''' Computes the flow in a ditch whose cross-section is two right triangles sharing a vertical edge
''' of depth d, using Manning's equation in feet, with optional metric input and output. Each input
''' text box's TextChanged handler parses its text into a Double field and sets a Boolean saying
''' whether parsing succeeded. Calculate runs only when all five flags are True, and it fills labels
''' with top width, area, wetted perimeter, hydraulic radius and flow. Save writes twelve lines and
''' Open reads them back in the same order. Setting a text box's Text during Open or Clear raises
''' TextChanged, so the parsed fields and flags always follow the visible text.
''' </summary>
Public Class frmChannelQVditch

    ''' <summary>
    ''' Each input keeps the same three fields: the raw text, whether Double.TryParse succeeded, and
    ''' the parsed value. TryParse sets the value to 0 when it fails.
    ''' </summary>
    Dim strInputd As String
    Dim blnInputd As Boolean
    Dim dblInputd As Double

    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double

    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double

    Dim strInputs1 As String
    Dim blnInputs1 As Boolean
    Dim dblInputs1 As Double

    Dim strInputs2 As String
    Dim blnInputs2 As Boolean
    Dim dblInputs2 As Double

    ''' <summary>
    ''' Derived values. Calculate recomputes all of them on each run, in feet.
    ''' </summary>
    Dim dblInputw1 As Double
    Dim dblInputw2 As Double
    Dim dblInputTopW As Double
    Dim dblInputA As Double
    Dim dblInputWp As Double
    Dim dblInputR As Double
    Dim dblOutputQ As Double

    Dim strMetric As String
    
    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        strInputd = txtbxd.Text
        ' Blank or non-numeric text leaves blnInputd False, which blocks Calculate until the text
        ' parses.
        blnInputd = Double.TryParse(strInputd, dblInputd)
    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        If blnInputs1 And _
        blnInputs2 And _
        blnInputd And _
        blnInputn And _
        blnInputS _
        Then

            ' The metric branch below multiplies dblInputd in place. Parsing again restores the
            ' typed value, so repeated clicks do not compound the conversion.
            Double.TryParse(strInputd, dblInputd)

            If cbxMetric.Checked = True Then
                ' Converts meters to feet, because the 1.486 constant below assumes feet. S and n
                ' are not converted: the formula treats them as unitless.
                dblInputd *= 3.280839895
            End If

            ' When neither value is positive, both widths would be 0 and so would the perimeter.
            ' Nothing is computed, and the labels keep their old text.
            If (dblInputs1 > 0) Or _
               (dblInputs2 > 0) _
            Then

                If dblInputs1 > 0 Then
                    ' Horizontal width of this side at depth d. For example, d = 2 and s1 = 0.5
                    ' give w1 = 4. A zero or negative value contributes no width.
                    dblInputw1 = dblInputd / dblInputs1
                Else
                    dblInputw1 = 0
                End If

                If dblInputs2 > 0 Then
                    dblInputw2 = dblInputd / dblInputs2
                Else
                    dblInputw2 = 0
                End If

                dblInputTopW = dblInputw1 + dblInputw2
                ' Adds the two right triangles, each of area d·w/2. With d = 2 and w1 = w2 = 4, A
                ' = 4 + 4 = 8.
                dblInputA = dblInputd * dblInputw1 / 2 + dblInputd * dblInputw2 / 2
                ' Adds the two sloped edges, each sqrt(d² + w²). With d = 2 and w = 4, each is
                ' about 4.472, so Wp is about 8.944 and R is about 0.894.
                dblInputWp = (dblInputd ^ 2 + dblInputw1 ^ 2) ^ 0.5 + (dblInputd ^ 2 + dblInputw2 ^ 2) ^ 0.5
                dblInputR = dblInputA / dblInputWp
                ' Applies Manning's equation Q = 1.486/n · A · R^(2/3) · S^0.5. Continuing the
                ' example with n = 0.03 and S = 0.01, Q is about 396.3 × 0.928 × 0.1 ≈ 36.8. When
                ' n = 0, the Double division gives Infinity rather than raising an error.
                dblOutputQ = 1.486 * dblInputA / dblInputn * dblInputR ^ (2 / 3) * dblInputS ^ 0.5

                If cbxMetric.Checked = True Then
                    ' Converts the results back from feet-based units: length by 0.3048, area by
                    ' 0.09290304, flow by 0.028316847 (ft³ to m³).
                    dblInputTopW *= 0.3048
                    dblInputA *= 0.09290304
                    dblInputWp *= 0.3048
                    dblInputR *= 0.3048
                    dblOutputQ *= 0.028316847
                End If

                lblOutputTW.Text = FormatNumber(dblInputTopW.ToString, 3)
                lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
                lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
                lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
                lblOutput.Text = FormatNumber(dblOutputQ.ToString, 3)
            End If

        End If

    End Sub

   
    Private Sub txtbxs1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxs1.TextChanged
        strInputs1 = txtbxs1.Text
        blnInputs1 = Double.TryParse(strInputs1, dblInputs1)

        ' A blank or zero slope is accepted as valid. It means that side has no width, which lets
        ' a ditch have only one sloped side.
        If dblInputs1 = 0 Then
            blnInputs1 = True
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, _
                         Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As New DialogResult
        dlgResult = dlgSave.ShowDialog
        If dlgResult = Windows.Forms.DialogResult.OK Then

            ' Passing False overwrites any existing file. The line order below must match the
            ' reads in the Open handler.
            Dim writer As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                writer.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    writer.WriteLine("Metric")
                Else
                    writer.WriteLine("English")
                End If

                writer.WriteLine(txtbxs1.Text)
                writer.WriteLine(txtbxs2.Text)
                writer.WriteLine(txtbxd.Text)
                writer.WriteLine(txtbxS.Text)
                writer.WriteLine(txtbxn.Text)
                writer.WriteLine(lblOutputTW.Text)
                writer.WriteLine(lblOutputA.Text)
                writer.WriteLine(lblOutputWp.Text)
                writer.WriteLine(lblOutputR.Text)
                writer.WriteLine(lblOutput.Text)

            Finally
                ' Closing in Finally flushes and releases the file even if a write throws.
                writer.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As New DialogResult
        dlgResult = dlgOpen.ShowDialog
        If dlgResult = Windows.Forms.DialogResult.OK Then

            Dim reader As New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = reader.ReadLine()
            ' Any text other than exactly "Metric", including a missing line (Nothing), leaves
            ' metric unchecked.
            strMetric = reader.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            ' Assigning Text raises each box's TextChanged, which re-parses the value and resets
            ' its flag. A loaded file can therefore be recalculated without retyping.
            txtbxs1.Text = reader.ReadLine()
            txtbxs2.Text = reader.ReadLine()
            txtbxd.Text = reader.ReadLine()
            txtbxS.Text = reader.ReadLine
            txtbxn.Text = reader.ReadLine
            ' The results are restored as saved text, not recomputed. They reflect whatever the
            ' labels showed when the file was saved.
            lblOutputTW.Text = reader.ReadLine()
            lblOutputA.Text = reader.ReadLine
            lblOutputWp.Text = reader.ReadLine
            lblOutputR.Text = reader.ReadLine
            lblOutput.Text = reader.ReadLine()

            reader.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim ReferenceTables As New frmReferences
        ReferenceTables.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim ConversionTool As New frmUnitConversion
        ConversionTool.Show(Me)


    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts an external program at a fixed path. Process.Start throws if the file does not
        ' exist.
        Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")


    End Sub
  
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        ' Clearing raises TextChanged. The d, S and n flags become False, while s1 and s2 become
        ' True with 0, so Calculate does nothing until new values are typed.
        txtbxs1.Text = ""
        txtbxs2.Text = ""
        txtbxd.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""
        lblOutputTW.Text = ""
        lblOutputA.Text = ""
        lblOutputWp.Text = ""
        lblOutputR.Text = ""
        lblOutput.Text = ""
    End Sub

    Private Sub txtbxs2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxs2.TextChanged
        strInputs2 = txtbxs2.Text
        blnInputs2 = Double.TryParse(strInputs2, dblInputs2)
        
        If dblInputs2 = 0 Then
            blnInputs2 = True
        End If
    End Sub

End Class
