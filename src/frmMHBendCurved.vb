' Computes head loss through a curved pipe bend from a velocity and a deflection angle, using a
' piecewise-linear loss coefficient K. As the user types, the text-changed handlers parse the two
' inputs into fields, and the Calculate button uses those fields only when both parsed. The metric
' checkbox converts velocity to English units before the formula and head back to metric after it.
' Save and Open write and read the same six lines in a fixed order, so the two methods must stay
' in step.
Imports Microsoft.VisualBasic.PowerPacks.Printing

Public Class frmMHBendCurved

    Dim strInputV1 As String
    ''' <summary>
    ''' Starts False, so Calculate does nothing until this input has parsed at least once.
    ''' </summary>
    Dim blnInputV1 As Boolean
    Dim dblInputV1 As Double
    Dim strInputAngleD As String
    Dim blnInputAngleD As Boolean
    Dim dblInputAngleD As Double

    Dim dblOutputK As Double
    Dim dblOutputH As Double

    Dim strMetric As String

    Private Sub txtbxV1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxV1.TextChanged
        strInputV1 = txtbxV1.Text
        blnInputV1 = Double.TryParse(strInputV1, dblInputV1)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' If either input fails to parse, the handler returns without touching the labels, so the
        ' previous results stay on screen.
        If blnInputV1 = True And blnInputAngleD = True Then
            Dim dblV1 As Double = dblInputV1
            ' Resetting here matters when the angle is not in (0, 90]: then no branch fires, K
            ' stays blank and the head shows 0.000.
            dblOutputK = 0
            dblOutputH = 0
            lblOutputK.Text = ""
            ' Only the local copy is converted, so repeated clicks never compound the
            ' feet-per-meter factor on dblInputV1.
            If cbxMetric.Checked = True Then
                'INPUT CHANGED FROM METRIC TO ENGLISH
                dblV1 = dblV1 * 3.280839895
            End If
            'CALCULATION
            '***For 0 deg < angle <= 10 deg: 0.00200 * pipe deflection angle + 0.02***
            If dblInputAngleD > 0 And dblInputAngleD <= 10 Then
                ' At 5 degrees, K = 0.002*5 + 0.02 = 0.03; with V = 10 ft/s, H = 0.03*100/64.4 ≈
                ' 0.047. Dividing V squared by 64.4 is V²/(2·32.2).
                dblOutputK = (0.002 * dblInputAngleD) + 0.02
                ' The label rounds K to two places, but H uses the unrounded K.
                lblOutputK.Text = FormatNumber(dblOutputK.ToString, 2)
                dblOutputH = dblOutputK * ((dblV1 ^ 2) / (64.4))
            End If
            '***For 10 deg < angle <= 20 deg: 0.00500 * (pipe deflection angle - 10) + 0.04***
            If dblInputAngleD > 10 And dblInputAngleD <= 20 Then
                ' The ranges are half-open and adjoin, so exactly one branch runs for any angle in
                ' (0, 90]. Each line meets the next at its boundary: K is 0.04 at 10 degrees, 0.09
                ' at 20, 0.23 at 40, 0.47 at 60, 0.82 at 80 and 1.02 at 90.
                dblOutputK = (0.005 * (dblInputAngleD - 10)) + 0.04
                lblOutputK.Text = FormatNumber(dblOutputK.ToString, 2)
                dblOutputH = dblOutputK * ((dblV1 ^ 2) / (64.4))
            End If
            '***For 20 deg < angle <= 40 deg: 0.00700 * (pipe deflection angle - 20) + 0.09***
            If dblInputAngleD > 20 And dblInputAngleD <= 40 Then
                dblOutputK = (0.007 * (dblInputAngleD - 20)) + 0.09
                lblOutputK.Text = FormatNumber(dblOutputK.ToString, 2)
                dblOutputH = dblOutputK * ((dblV1 ^ 2) / (64.4))
            End If
            '***For 40 deg < angle <= 60 deg: 0.01200 * (pipe deflection angle - 40) + 0.23***
            If dblInputAngleD > 40 And dblInputAngleD <= 60 Then
                dblOutputK = (0.012 * (dblInputAngleD - 40)) + 0.23
                lblOutputK.Text = FormatNumber(dblOutputK.ToString, 2)
                dblOutputH = dblOutputK * ((dblV1 ^ 2) / (64.4))
            End If
            '***For 60 deg < angle <= 80 deg: 0.01750 * (pipe deflection angle - 60) + 0.47***
            If dblInputAngleD > 60 And dblInputAngleD <= 80 Then
                dblOutputK = (0.0175 * (dblInputAngleD - 60)) + 0.47
                lblOutputK.Text = FormatNumber(dblOutputK.ToString, 2)
                dblOutputH = dblOutputK * ((dblV1 ^ 2) / (64.4))
            End If
            '***For 80 deg < angle <= 90 deg: 0.02 * (pipe deflection angle - 80) + 0.82***
            If dblInputAngleD > 80 And dblInputAngleD <= 90 Then
                dblOutputK = (0.02 * (dblInputAngleD - 80)) + 0.82
                lblOutputK.Text = FormatNumber(dblOutputK.ToString, 2)
                dblOutputH = dblOutputK * ((dblV1 ^ 2) / (64.4))
            End If
            ' The head was computed in feet, and 0.3048 turns it into meters.
            If cbxMetric.Checked = True Then
                'OUTPUT CHANGED FROM ENGLISH TO METRIC
                dblOutputH = dblOutputH * 0.3048
            End If
            'DISPLAY OUTPUT
            lblOutput.Text = FormatNumber(dblOutputH.ToString, 3)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same parse-on-every-keystroke pattern as the velocity box; a blank or
    ''' non-numeric entry clears the flag.
    ''' </summary>
    Private Sub txtbxAngleD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAngleD.TextChanged
        strInputAngleD = txtbxAngleD.Text
        blnInputAngleD = Double.TryParse(strInputAngleD, dblInputAngleD)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Only the client area is printed, not the window frame.
        PrintForm1.Print(Me, PrintForm.PrintOption.ClientAreaOnly)
    End Sub

#Region "File - Save & Open"

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'SAVE
        Dim result As DialogResult = dlgSave.ShowDialog
        If result = DialogResult.OK Then
            ' False overwrites any existing file. The Finally block closes the writer even if a
            ' write throws.
            Dim fileToSave As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                '6 rows of data
                fileToSave.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    fileToSave.WriteLine("Metric")
                Else
                    fileToSave.WriteLine("English")
                End If
                fileToSave.WriteLine(txtbxV1.Text)
                fileToSave.WriteLine(txtbxAngleD.Text)
                fileToSave.WriteLine(lblOutputK.Text)
                ' The saved K and head are the label texts as displayed, so they match the inputs
                ' only if Calculate ran after the last edit.
                fileToSave.WriteLine(lblOutput.Text)
            Finally
                fileToSave.Close()
            End Try
        End If
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'OPEN
        Dim result As DialogResult = dlgOpen.ShowDialog
        If result = DialogResult.OK Then
            Dim fileToOpen As New System.IO.StreamReader(dlgOpen.FileName)
            '6 rows of data
            txtbxTitle.Text = fileToOpen.ReadLine
            ' Only the exact text "Metric" checks the box; any other line, including an English
            ' flag, leaves it unchecked.
            strMetric = fileToOpen.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting these texts fires the TextChanged handlers, so the parsed fields match the
            ' loaded inputs. The outputs are restored from the file rather than recalculated.
            txtbxV1.Text = fileToOpen.ReadLine
            txtbxAngleD.Text = fileToOpen.ReadLine
            lblOutputK.Text = fileToOpen.ReadLine
            lblOutput.Text = fileToOpen.ReadLine
            fileToOpen.Close()
        End If
    End Sub

#End Region

#Region "References - Conversions - Calculator"

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        'SHOW REFERENCES FORM
        Dim newForm As New frmReferences
        newForm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'SHOW UNIT CONVERSIONS FORM
        Dim newForm As New frmUnitConversion
        newForm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'SHOW COMPUTER CALCULATOR
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

#End Region

    ''' <summary>
    ''' The emptied input boxes fail to parse, which resets both flags, so Calculate stays inert
    ''' until new values are typed. The metric checkbox keeps its state.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxV1.Text = ""
        txtbxAngleD.Text = ""
        lblOutputK.Text = ""
        lblOutput.Text = ""
    End Sub

End Class
