''' <summary>
''' Computes a head loss from upstream and downstream velocities and a loss coefficient, and lets
''' the user save, reopen, print and clear the inputs. Each input text box's TextChanged handler
''' re-parses its text into a string, flag and number field, so Calculate only checks the five flags
''' before using the cached numbers. Metric inputs are converted to feet-based units before the
''' formula, and the result is converted back to metres. Save and Open use the same eight-line text
''' layout in the same order. Assigning the text boxes on Open fires their TextChanged handlers,
''' which refreshes the cached values.
''' </summary>
Public Class frmFFExpansion
    Dim strInputV1 As String
    Dim blnInputV1 As Boolean
    Dim dblInputV1 As Double
    Dim strInputV2 As String
    Dim blnInputV2 As Boolean
    Dim dblInputV2 As Double
    Dim strInputA1 As String
    Dim blnInputA1 As Boolean
    Dim dblInputA1 As Double
    Dim strInputA2 As String
    Dim blnInputA2 As Boolean
    Dim dblInputA2 As Double
    Dim strInputK As String
    Dim blnInputK As Boolean
    Dim dblInputK As Double

    Dim dblOutputH As Double

    Dim strMetric As String

    Private Sub txtbxV1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxV1.TextChanged
        'Upstream Velocity - fps or mps
        strInputV1 = txtbxV1.Text
        ' TryParse yields False and zero for empty or unparsable text, and it follows the current
        ' culture's number format; the False flag blocks Calculate until the text parses.
        blnInputV1 = Double.TryParse(strInputV1, dblInputV1)
    End Sub

    Private Sub txtbxV2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxV2.TextChanged
        'Downstream Velocity - fps or mps
        strInputV2 = txtbxV2.Text
        blnInputV2 = Double.TryParse(strInputV2, dblInputV2)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Calculate Head Loss 
        If blnInputV1 = True And blnInputV2 = True And blnInputA1 = True And blnInputA2 = True And blnInputK = True Then
            Dim dblV1 As Double = dblInputV1
            Dim dblV2 As Double = dblInputV2
            Dim dblA1 As Double = dblInputA1
            Dim dblA2 As Double = dblInputA2
            If cbxMetric.Checked = True Then
                ' Converts metres to feet so the velocity difference matches the 64.4 ft/s²
                ' divisor, which is 2g.
                dblV1 = dblV1 * 3.28084
                dblV2 = dblV2 * 3.28084
                ' Converts square metres to square feet.
                dblA1 = dblA1 * 10.763910417
                dblA2 = dblA2 * 10.763910417
            End If

            'Calculate Head Loss (H) = K((V1-V2)^2/2g)
            dblOutputH = dblInputK * (((dblV1 - dblV2) ^ 2) / 64.4)

            If cbxMetric.Checked = True Then
                ' Converts the feet result back to metres, so 0.248 ft becomes about 0.076 m.
                dblOutputH = dblOutputH * 0.3048
            End If

            ' FormatNumber rounds the result to three decimal places.
            lblOutput.Text = FormatNumber(dblOutputH.ToString, 3)
        End If
    End Sub

    Private Sub txtbxA1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxA1.TextChanged
        'Area 1 - sf or sm
        strInputA1 = txtbxA1.Text
        blnInputA1 = Double.TryParse(strInputA1, dblInputA1)
    End Sub

    Private Sub txtbxA2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxA2.TextChanged
        'Area 2 - sf or sm
        strInputA2 = txtbxA2.Text
        blnInputA2 = Double.TryParse(strInputA2, dblInputA2)
    End Sub

    Private Sub txtbxK_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxK.TextChanged
        '1.0 for sudden contraction, 0.2 for well designed contraction
        strInputK = txtbxK.Text
        blnInputK = Double.TryParse(strInputK, dblInputK)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Close

        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints only the client area of this form.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Save button clicked
        Dim dlgResults As DialogResult
        Dim fOut As IO.StreamWriter

        dlgResults = dlgSave.ShowDialog
        If dlgResults = DialogResult.OK Then
            ' False overwrites any existing file rather than appending to it.
            fOut = New IO.StreamWriter(dlgSave.FileName, False)
            Try

                ' This line order must match the ReadLine order in the Open handler.
                fOut.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    fOut.WriteLine("Metric")
                Else
                    fOut.WriteLine("English")
                End If
                fOut.WriteLine(txtbxV1.Text)
                fOut.WriteLine(txtbxV2.Text)
                fOut.WriteLine(txtbxA1.Text)
                fOut.WriteLine(txtbxA2.Text)
                fOut.WriteLine(txtbxK.Text)
                fOut.WriteLine(lblOutput.Text)

            Finally
                ' Finally closes the writer even if a write throws, which releases the file.
                fOut.Close()
            End Try

        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'OPEN button clicked
        Dim dlgResult As DialogResult
        Dim fIn As IO.StreamReader

        dlgResult = dlgOpen.ShowDialog
        If dlgResult = DialogResult.OK Then
            fIn = New IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = fIn.ReadLine
            strMetric = fIn.ReadLine
            ' Any second line other than exactly "Metric" selects English units.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Assigning Text raises TextChanged, which re-parses the value into the cached fields
            ' that Calculate uses.
            txtbxV1.Text = fIn.ReadLine
            txtbxV2.Text = fIn.ReadLine
            txtbxA1.Text = fIn.ReadLine
            txtbxA2.Text = fIn.ReadLine
            txtbxK.Text = fIn.ReadLine
            lblOutput.Text = fIn.ReadLine

            fIn.Close()

        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        'References button clicked
        Dim frmReferencesNew As New frmReferences

        ' Show(Me) opens a modeless window owned by this form, and each click creates another
        ' instance.
        frmReferencesNew.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'Unit Conversions button clicked
        Dim frmUnitConversionNew As New frmUnitConversion
        frmUnitConversionNew.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'Windows Calculator activation
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clears all Textboxes and output
        txtbxTitle.Text = ""
        ' Clearing the text boxes fires TextChanged, and empty text fails to parse, so Calculate
        ' does nothing until values are re-entered; the metric checkbox is left unchanged.
        txtbxV1.Text = ""
        txtbxV2.Text = ""
        txtbxA1.Text = ""
        txtbxA2.Text = ""
        txtbxK.Text = ""
        lblOutput.Text = ""

    End Sub

End Class
