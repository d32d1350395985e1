' Computes flow in a partly full circular pipe from a diameter, a flow depth, a slope and a
' roughness value. Each text box's TextChanged handler parses its text into shared fields.
' Calculate works in feet, derives the wetted section's geometry and applies Manning's equation,
' then converts back to metric if that box is checked. Save and Open write and read one fixed
' eleven-line text layout in the same order, and Clear empties every field.
Imports System.IO
Public Class frmChannelVCircle
    ''' <summary>
    ''' Each input keeps three fields: its raw text, whether it parsed as a Double, and the parsed
    ''' value.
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

    Dim strInputw As String
    Dim blnInputw As Boolean
    Dim dblInputw As Double

    ''' <summary>
    ''' Geometry and velocity results are held in feet until the metric conversion at the end of
    ''' Calculate.
    ''' </summary>
    Dim dblInputA As Double
    Dim dblInputWp As Double
    Dim dblInputR As Double
    Dim dblOutputV As Double

    Dim dblInputI As Double
    Dim dblInputIdeg As Double

    Dim dblInputC As Double

    ''' <summary>
    ''' Holds the unit line read from a saved file.
    ''' </summary>
    Dim strMetric As String
    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                   Handles txtbxd.TextChanged

        strInputd = txtbxd.Text
        blnInputd = Double.TryParse(strInputd, dblInputd)

    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtbxS.TextChanged

        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)

    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles txtbxn.TextChanged

        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
              Handles btnCalculate.Click

        ' Each flag is set only by its box's TextChanged handler, so any empty or non-numeric
        ' input makes Calculate do nothing.
        If blnInputw And blnInputd And blnInputn And blnInputS Then

            Double.TryParse(strInputw, dblInputw)
            Double.TryParse(strInputd, dblInputd)

            ' Both values are still in the same entered units here, so the range check holds
            ' before or after the metric conversion.
            If dblInputd < 0 Or dblInputd > dblInputw Then
                MessageBox.Show("Depth must lie between 0 and the pipe diameter.")
                Exit Sub
            End If

            If cbxMetric.Checked Then

                ' Metres become feet because the 1.486 coefficient in the velocity formula is for
                ' English units.
                dblInputw = dblInputw * 3.280839895
                dblInputd = dblInputd * 3.280839895

            End If

            'Inclusive angle
            dblInputI = 2 * Math.Acos((dblInputw / 2 - dblInputd) / (dblInputw / 2))

            'Inclusive angle in deg
            dblInputIdeg = dblInputI * 57.295779513

            'Chord (ft)
            dblInputC = 2 * (dblInputw / 2) * Math.Sin(dblInputI / 2)

            'Area (sf)
            dblInputA = (dblInputw ^ 2 / 8) * ((3.1416 * dblInputIdeg / 180) - Math.Sin(dblInputI))

            'Wet perimeter (ft)
            dblInputWp = (3.1416 * dblInputw * dblInputIdeg) / 360

            'Hydraulic radius (ft)
            dblInputR = dblInputA / dblInputWp

            ' Manning's equation V = (1.486 / n) R^(2/3) S^(1/2). If n is 0, Double division gives
            ' Infinity rather than throwing.
            dblOutputV = (1.486 / dblInputn) * dblInputR ^ (2 / 3) * dblInputS ^ (1 / 2)


            ' Lengths and velocity use 0.3048 m per ft, and area uses 0.3048² = 0.09290304.
            If cbxMetric.Checked Then
                dblInputC = dblInputC * 0.3048
                dblInputA = dblInputA * 0.09290304
                dblInputWp = dblInputWp * 0.3048
                dblInputR = dblInputR * 0.3048
                dblOutputV = dblOutputV * 0.3048
            End If


            ' The chord is shown in the TW label. FormatNumber rounds each result to three
            ' decimals.
            lblOutputTW.Text = FormatNumber(dblInputC.ToString, 3)
            lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
            lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
            lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
            lblOutput.Text = FormatNumber(dblOutputV.ToString, 3)

        End If

    End Sub
    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged

        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)

    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult = dlgSave.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file. The line order written below must match the
            ' order read in the Open handler.
            Dim outFile As StreamWriter = New StreamWriter(dlgSave.FileName, False)
            Try
                outFile.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    outFile.WriteLine("Metric")
                Else
                    outFile.WriteLine("English")
                End If
                outFile.WriteLine(txtbxw.Text)
                outFile.WriteLine(txtbxd.Text)
                outFile.WriteLine(txtbxS.Text)
                outFile.WriteLine(txtbxn.Text)

                outFile.WriteLine(lblOutputTW.Text)
                outFile.WriteLine(lblOutputA.Text)
                outFile.WriteLine(lblOutputWp.Text)
                outFile.WriteLine(lblOutputR.Text)

                outFile.WriteLine(lblOutput.Text)
            Finally
                outFile.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult = dlgOpen.ShowDialog()

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Assigning each text box fires its TextChanged handler, which re-parses the value and
            ' its flag. The output labels, though, are restored from the file rather than
            ' recomputed.
            Dim inFile As StreamReader = New StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = inFile.ReadLine()
            strMetric = inFile.ReadLine()
            ' Any unit line other than exactly "Metric", including a missing one, selects English
            ' units.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            txtbxw.Text = inFile.ReadLine()
            txtbxd.Text = inFile.ReadLine()
            txtbxS.Text = inFile.ReadLine()
            txtbxn.Text = inFile.ReadLine()

            lblOutputTW.Text = inFile.ReadLine()
            lblOutputA.Text = inFile.ReadLine()
            lblOutputWp.Text = inFile.ReadLine()
            lblOutputR.Text = inFile.ReadLine()

            lblOutput.Text = inFile.ReadLine()
            inFile.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frmReferences As New frmReferences

        frmReferences.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion

        frmUnitConversion.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts external programs and documents by fixed absolute paths.
        Call System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Call System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Empty text fails TryParse, so the TextChanged handlers reset every flag and Calculate
        ' stays inactive until all four inputs are entered again.
        txtbxTitle.Text = ""
        txtbxw.Text = ""
        txtbxd.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""

        lblOutputTW.Text = ""
        lblOutputA.Text = ""
        lblOutputWp.Text = ""
        lblOutputR.Text = ""

        lblOutput.Text = ""


    End Sub

End Class
