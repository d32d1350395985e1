''' <summary>
''' Computes a pavement structural number as the sum of four layer thicknesses, each multiplied by
''' its coefficient, and shows it to two decimals. Each text box's TextChanged handler re-parses its
''' text into a value and a success flag held in form fields. Calculate reads only those fields,
''' never the text boxes. Save and Open move the title, unit choice, eight inputs and result through
''' a fixed eleven-line text file. Loading sets the text boxes, which fires the same handlers, so
''' the parsed state is rebuilt without a separate step.
''' </summary>
Public Class frmPavementSN
    ''' <summary>
    ''' Each input has three fields: the raw text, whether TryParse succeeded, and the parsed value.
    ''' </summary>
    Dim strInputta As String
    Dim blnInputta As Boolean
    Dim dblInputta As Double
    Dim strInputa1 As String
    Dim blnInputa1 As Boolean
    Dim dblInputa1 As Double
    Dim strInputtb As String
    Dim blnInputtb As Boolean
    Dim dblInputtb As Double
    Dim strInputa2 As String
    Dim blnInputa2 As Boolean
    Dim dblInputa2 As Double
    Dim strInputtsb As String
    Dim blnInputtsb As Boolean
    Dim dblInputtsb As Double
    Dim strInputa3 As String
    Dim blnInputa3 As Boolean
    Dim dblInputa3 As Double
    Dim strInputtad As String
    ''' <summary>
    ''' These two flags start True, so the last layer's thickness and coefficient may be left blank
    ''' before any typing.
    ''' </summary>
    Dim blnInputtad As Boolean = True
    Dim dblInputtad As Double
    Dim strInputa4 As String
    Dim blnInputa4 As Boolean = True
    Dim dblInputa4 As Double

    Dim dblOutputSN As Double

    Dim strMetric As String

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' If any flag is False, nothing is computed and the label keeps its previous text.
        If blnInputta = True And blnInputtb = True And blnInputtsb = True And blnInputtad = True And blnInputa1 = True And blnInputa2 = True And blnInputa3 = True And blnInputa4 = True Then
            Dim dblTa As Double = dblInputta
            Dim dblTb As Double = dblInputtb
            Dim dblTsb As Double = dblInputtsb
            Dim dblTad As Double = dblInputtad

            ' Metric thicknesses are taken as millimetres and divided by 25.4 to get inches, e.g.
            ' 100 mm becomes about 3.937. Coefficients are used unchanged.
            If cbxMetric.Checked = True Then
                dblTa = dblTa / 25.4
                dblTb = dblTb / 25.4
                dblTsb = dblTsb / 25.4
                dblTad = dblTad / 25.4
            End If

            ' Example: 4×0.44 + 6×0.14 + 8×0.11 with a blank last layer (0×0) gives 1.76 + 0.84 +
            ' 0.88 = 3.48.
            dblOutputSN = (dblTa * dblInputa1) + (dblTb * dblInputa2) + (dblTsb * dblInputa3) + (dblTad * dblInputa4)
            ' The result goes to a string and back through FormatNumber, which rounds it to two
            ' decimal places.
            lblOutput.Text = FormatNumber(dblOutputSN.ToString, 2)
        End If
    End Sub

    Private Sub txtbxta_TextChanged(sender As Object, e As EventArgs) Handles txtbxta.TextChanged
        strInputta = txtbxta.Text
        ' TryParse leaves the value at 0 when the text does not parse, so the flag is the only
        ' sign of bad input.
        blnInputta = Double.TryParse(strInputta, dblInputta)
    End Sub

    Private Sub txtbxa1_TextChanged(sender As Object, e As EventArgs) Handles txtbxa1.TextChanged
        strInputa1 = txtbxa1.Text
        blnInputa1 = Double.TryParse(strInputa1, dblInputa1)
    End Sub

    Private Sub txtbxtb_TextChanged(sender As Object, e As EventArgs) Handles txtbxtb.TextChanged
        strInputtb = txtbxtb.Text
        blnInputtb = Double.TryParse(strInputtb, dblInputtb)
    End Sub

    Private Sub txtbxa2_TextChanged(sender As Object, e As EventArgs) Handles txtbxa2.TextChanged
        strInputa2 = txtbxa2.Text
        blnInputa2 = Double.TryParse(strInputa2, dblInputa2)
    End Sub

    Private Sub txtbxts_TextChanged(sender As Object, e As EventArgs) Handles txtbxts.TextChanged
        strInputtsb = txtbxts.Text
        blnInputtsb = Double.TryParse(strInputtsb, dblInputtsb)
    End Sub

    Private Sub txtbxa3_TextChanged(sender As Object, e As EventArgs) Handles txtbxa3.TextChanged
        strInputa3 = txtbxa3.Text
        blnInputa3 = Double.TryParse(strInputa3, dblInputa3)
    End Sub

    Private Sub txtbxtad_TextChanged(sender As Object, e As EventArgs) Handles txtbxtad.TextChanged
        strInputtad = txtbxtad.Text
        blnInputtad = Double.TryParse(strInputtad, dblInputtad)

        ' On a failed parse the value is 0, so this branch turns the flag True again. Blank or
        ' unparseable text here counts as a zero-thickness layer rather than blocking Calculate.
        If dblInputtad = 0 Then
            blnInputtad = True
        End If
    End Sub

    Private Sub txtbxa4_TextChanged(sender As Object, e As EventArgs) Handles txtbxa4.TextChanged
        strInputa4 = txtbxa4.Text
        blnInputa4 = Double.TryParse(strInputa4, dblInputa4)

        ' Same rule as the thickness above: unparseable text becomes a zero coefficient and still
        ' lets Calculate run.
        If dblInputa4 = 0 Then
            blnInputa4 = True
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints only the form's client area, without its title bar and border.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As DialogResult = dlgSave.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            ' False means an existing file is overwritten, not appended to.
            Dim sw As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                ' The line order here must match the read order in the Open handler exactly:
                ' title, unit word, the eight inputs in on-screen order, then the result text.
                sw.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    sw.WriteLine("Metric")
                Else
                    sw.WriteLine("English")
                End If

                sw.WriteLine(txtbxta.Text)
                sw.WriteLine(txtbxa1.Text)
                sw.WriteLine(txtbxtb.Text)
                sw.WriteLine(txtbxa2.Text)
                sw.WriteLine(txtbxts.Text)
                sw.WriteLine(txtbxa3.Text)
                sw.WriteLine(txtbxtad.Text)
                sw.WriteLine(txtbxa4.Text)
                ' The saved result is the label text as shown, so it may not match the inputs if
                ' Calculate was not run after editing them.
                sw.WriteLine(lblOutput.Text)

            Finally
                sw.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As DialogResult = dlgOpen.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            Dim sw As New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = sw.ReadLine()

            ' Any unit line other than exactly "Metric", including English, unchecks the box.
            strMetric = sw.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            ' Each assignment fires that box's TextChanged handler, which refreshes the parsed
            ' value and flag used by Calculate.
            txtbxta.Text = sw.ReadLine()
            txtbxa1.Text = sw.ReadLine()
            txtbxtb.Text = sw.ReadLine()
            txtbxa2.Text = sw.ReadLine()
            txtbxts.Text = sw.ReadLine()
            txtbxa3.Text = sw.ReadLine()
            txtbxtad.Text = sw.ReadLine()
            txtbxa4.Text = sw.ReadLine()
            ' The result label is restored from the file as stored, not recomputed.
            lblOutput.Text = sw.ReadLine()

            sw.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frmToBeOpened As New frmReferences
        frmToBeOpened.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmToBeOpened As New frmUnitConversion
        frmToBeOpened.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Both menu items start external programs at fixed paths.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub AASHTOGuideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AASHTOGuideToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References\AASHTO Pavement Design.pdf")
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Clearing fires the TextChanged handlers. The first six flags become False, so Calculate
        ' does nothing until they are filled again. The last two flags stay True. The metric
        ' checkbox keeps its state.
        txtbxTitle.Text = ""
        txtbxta.Text = ""
        txtbxa1.Text = ""
        txtbxtb.Text = ""
        txtbxa2.Text = ""
        txtbxts.Text = ""
        txtbxa3.Text = ""
        txtbxtad.Text = ""
        txtbxa4.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
