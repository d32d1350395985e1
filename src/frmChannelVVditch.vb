''' <summary>
''' Computes the flow velocity in a triangular open channel with Manning's equation, using depth,
''' longitudinal slope, roughness and two side slopes. Each input box's TextChanged handler parses
''' its text into a field and records whether the parse succeeded. The Calculate click checks those
''' flags, works out top width, area, wetted perimeter, hydraulic radius and velocity, and writes
''' them to labels. When Metric is checked, depth is converted from meters to feet before the math
''' and the results are converted back. Save and Open write and read the title, unit flag, five
''' inputs and five outputs one per line, so both must keep the same order.
''' </summary>
Public Class frmChannelVVditch
    'This is the open channel flow calculator for a V-shaped channel (triangle) to calculate velocity (V)
    Dim strInputd As String
    Dim blnInputd As Boolean
    Dim dblInputd As Double
    ''' <summary>
    ''' Runs on every edit, so the flag always reflects the box's current text. The flag starts
    ''' False, so Calculate does nothing until this box has been filled.
    ''' </summary>
    Private Sub txtbxd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        strInputd = txtbxd.Text
        blnInputd = Double.TryParse(strInputd, dblInputd)
    End Sub

    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double
    Private Sub txtbxS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double
    Private Sub txtbxn_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    Dim strInputs1 As String
    Dim blnInputs1 As Boolean
    Dim dblInputs1 As Double
    Dim strInputs2 As String
    Dim blnInputs2 As Boolean
    Dim dblInputs2 As Double

    Dim dblInputw1 As Double
    Dim dblInputw2 As Double
    Dim dblInputTopW As Double
    Dim dblInputA As Double
    Dim dblInputWp As Double
    Dim dblInputR As Double
    Dim dblOutputV As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Needs all five parse flags. Because an empty or non-numeric side-slope box counts as
        ' zero, only depth, slope and roughness must hold real numbers.
        If blnInputs1 = True And blnInputs2 = True And blnInputd = True And blnInputn = True And blnInputS = True Then
            ' Re-reads depth from the stored text because the metric step below multiplies
            ' dblInputd in place. Without this, each extra click would convert the depth again.
            Double.TryParse(strInputd, dblInputd)
            If cbxMetric.Checked = True Then
                dblInputd *= 3.280839895
            End If
            'to allow for the input of only one side slope, second value = 0 or vice versa, 
            'then s = ##:1 or 0 for each side
            ' if statement allows inputs of s for both sides or just one side
            If dblInputs1 > 0 Or dblInputs2 > 0 Then

                If dblInputs1 > 0 Then

                    ' Horizontal run of this side is depth divided by its slope value. For
                    ' example, d = 2 and s1 = 0.5 give w1 = 4.
                    dblInputw1 = dblInputd / dblInputs1

                Else
                    ' A zero slope is treated as a vertical wall with no top width. Its wetted
                    ' side still counts as the full depth below, because sqrt(d^2 + 0) = d.
                    dblInputw1 = 0
                End If
                If dblInputs2 > 0 Then

                    dblInputw2 = dblInputd / dblInputs2

                Else
                    dblInputw2 = 0
                End If

                dblInputTopW = dblInputw1 + dblInputw2

                ' Sum of the two right triangles formed by the depth and each side's run.
                dblInputA = dblInputd * dblInputw1 / 2 + dblInputd * dblInputw2 / 2

                ' Each wetted side is the hypotenuse of its triangle.
                dblInputWp = ((dblInputd ^ 2 + dblInputw1 ^ 2) ^ 0.5) + ((dblInputd ^ 2 + dblInputw2 ^ 2) ^ 0.5)

                dblInputR = dblInputA / dblInputWp

                ' Manning's equation with the 1.486 English-unit factor. Example: d = 2, s1 = s2 =
                ' 0.5 gives A = 8, Wp ≈ 8.944 and R ≈ 0.894. With n = 0.03 and S = 0.01, this
                ' gives V ≈ 49.53 × 0.928 × 0.1 ≈ 4.60 ft/s.
                dblOutputV = (1.486 / dblInputn) * (dblInputR ^ (2 / 3)) * (dblInputS ^ 0.5)

                ' Lengths are multiplied by 0.3048 and area by 0.3048 squared. S and n are used
                ' exactly as entered in both unit systems.
                If cbxMetric.Checked = True Then
                    dblInputTopW *= 0.3048
                    dblInputA *= 0.09290304
                    dblInputWp *= 0.3048
                    dblInputR *= 0.3048
                    dblOutputV *= 0.3048
                End If

                ' Each value is shown rounded to three decimal places.
                lblOutputTW.Text = FormatNumber(dblInputTopW.ToString, 3)
                lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
                lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
                lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
                lblOutput.Text = FormatNumber(dblOutputV.ToString, 3)

            End If

        End If

    End Sub

    Private Sub txtbxs1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxs1.TextChanged
        strInputs1 = txtbxs1.Text
        blnInputs1 = Double.TryParse(strInputs1, dblInputs1)
        ' TryParse leaves 0 when parsing fails, so a blank or non-numeric entry becomes a valid
        ' zero slope, meaning a vertical side.
        If dblInputs1 = 0 Then blnInputs1 = True
    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As DialogResult
        Dim objWriter As System.IO.StreamWriter

        result = dlgSave.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file instead of appending to it.
            objWriter = New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                ' This line order is the file format that the Open handler reads back.
                objWriter.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    objWriter.WriteLine("Metric")
                Else : objWriter.WriteLine("English")
                End If

                objWriter.WriteLine(txtbxs1.Text)
                objWriter.WriteLine(txtbxs2.Text)
                objWriter.WriteLine(txtbxd.Text)
                objWriter.WriteLine(txtbxS.Text)
                objWriter.WriteLine(txtbxn.Text)
                objWriter.WriteLine(lblOutputTW.Text)
                objWriter.WriteLine(lblOutputA.Text)
                objWriter.WriteLine(lblOutputWp.Text)
                objWriter.WriteLine(lblOutputR.Text)
                objWriter.WriteLine(lblOutput.Text)

            Finally
                ' Closes the file even if a write throws.
                objWriter.Close()
            End Try
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As DialogResult
        Dim objReader As System.IO.StreamReader
        result = dlgOpen.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            objReader = New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = objReader.ReadLine()
            strMetric = objReader.ReadLine
            ' Any text other than exactly "Metric", including an English file, clears the
            ' checkbox.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If

            ' Setting each box's text fires its TextChanged handler, which refreshes the parsed
            ' fields. The output labels show the saved values and are not recalculated.
            txtbxs1.Text = objReader.ReadLine()
            txtbxs2.Text = objReader.ReadLine()
            txtbxd.Text = objReader.ReadLine()
            txtbxS.Text = objReader.ReadLine()
            txtbxn.Text = objReader.ReadLine()
            lblOutputTW.Text = objReader.ReadLine()
            lblOutputA.Text = objReader.ReadLine()
            lblOutputWp.Text = objReader.ReadLine()
            lblOutputR.Text = objReader.ReadLine()
            lblOutput.Text = objReader.ReadLine()

            objReader.Close()
        End If

    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frm As New frmReferences
        frm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frm As New frmUnitConversion
        frm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the calculator from a fixed system path.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\Hydraulics\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clearing fires each TextChanged handler. Depth, slope and roughness become unparsed, so
        ' Calculate stays inactive until they are re-entered, while both side slopes become valid
        ' zeros.
        txtbxTitle.Text = ""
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
        ' Same zero rule as the first side slope, so this side can be left blank to model a
        ' vertical wall.
        If dblInputs2 = 0 Then blnInputs2 = True

    End Sub

End Class
