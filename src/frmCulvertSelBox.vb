Imports Microsoft.VisualBasic.PowerPacks.Printing

Public Class frmCulvertSelBox

    'define variables
    Dim strInputHWmax As String
    Dim blnInputHWmax As Boolean
    Dim dblInputHWmax As Double

    Dim strInputDmax As String
    Dim blnInputDmax As Boolean
    Dim dblInputDmax As Double

    Dim strInputQ As String
    Dim blnInputQ As Boolean
    Dim dblInputQ As Double

    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double

    Dim dblOutputHal As Double
    Dim dblOutputAR As Double
    Dim dblOutputW As Double
    Dim dblOutputN As Double
    Dim dblOutputQN As Double

    Dim dblOutputRnd As Double

    Dim strMetric As String

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        'read inputs in text box concurrently
        strInputS = txtbxS.Text
        ' A blank or non-numeric entry sets the flag False, so the calculation skips until it
        ' parses.
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub txtbxHWmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxHWmax.TextChanged
        'read inputs in text box concurrently
        strInputHWmax = txtbxHWmax.Text
        blnInputHWmax = Double.TryParse(strInputHWmax, dblInputHWmax)
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        'calculate allowable head (Hal)
        If blnInputHWmax = True And blnInputDmax = True And blnInputQ = True Then

            ' With HWmax = 10 and Dmax = 6, Hal = 7. If Hal is zero or negative, the square root
            ' below gives Infinity or NaN instead of an error.
            dblOutputHal = dblInputHWmax - (dblInputDmax / 2)
            lblOutputHal.Text = FormatNumber(dblOutputHal.ToString, 3)

            'calculate required cross section area (AR)
            dblOutputAR = 0.45 * dblInputQ / (dblOutputHal ^ 0.5)
            If cbxMetric.Checked = True Then
                ' 0.45 is for cfs and ft: Q goes to cfs, Hal to ft, and AR back from sf to sm.
                dblOutputAR = (0.45 * dblInputQ * 35.314666213) / ((dblOutputHal * 3.280839895) ^ 0.5) * 0.09290304
            End If
            ' With Q = 300, AR = 0.45 * 300 / 7 ^ 0.5, which is about 51.03. Then W = 51.03 / 6,
            ' about 8.505.
            lblOutputAR.Text = FormatNumber(dblOutputAR.ToString, 3)

            'calculate total width of cross section (W)
            dblOutputW = dblOutputAR / dblInputDmax
            lblOutputW.Text = FormatNumber(dblOutputW.ToString, 3)

        End If

    End Sub

    Private Sub txtbxDmax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxDmax.TextChanged
        'read inputs in text box concurrently
        strInputDmax = txtbxDmax.Text
        blnInputDmax = Double.TryParse(strInputDmax, dblInputDmax)
    End Sub

    Private Sub txtbxQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxQ.TextChanged
        'read inputs in text box concurrently
        strInputQ = txtbxQ.Text
        blnInputQ = Double.TryParse(strInputQ, dblInputQ)
    End Sub

    Private Sub btnCalc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc2.Click

        'calculate number of box sections
        If blnInputS = True Then

            ' The whole part of W / S, so for W = 25.6 and S = 8 this gives 3.
            dblOutputN = Math.Floor(dblOutputW / dblInputS)

            ' The remainder, here 25.6 Mod 8 = 1.6. Since 1.6 / 8 = 0.2 is under one half, N
            ' stays 3.
            dblOutputRnd = dblOutputW Mod dblInputS
            If dblOutputRnd / dblInputS >= 0.5 Then
                dblOutputN = 1 + dblOutputN
            Else
                dblOutputN = Math.Max(dblOutputN, 1)
            End If

            lblOutputN.Text = dblOutputN.ToString

            'calculate design discharge per barrel (QN)
            dblOutputQN = dblInputQ / dblOutputN

            lblOutputQN.Text = FormatNumber(dblOutputQN.ToString, 3)

        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Close form on ''Close'' menu click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'print form
        PrintForm1.Print(Me, PrintForm.PrintOption.ClientAreaOnly)

    End Sub


    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'save file

        'open dialog to save file
        Dim dlgR As DialogResult
        dlgR = dlgSave.ShowDialog()

        If dlgR = DialogResult.OK Then

            'create new file to write to
            '------ change "append" to "True" as 2nd arguement to append (false overwrites)
            Dim objWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                ' The line order here must match the order the open handler reads.
                objWriter.WriteLine(txtbxTitle.Text)

                'unit system
                If cbxMetric.Checked Then
                    objWriter.WriteLine("Metric")
                Else
                    objWriter.WriteLine("English")
                End If

                'input variables
                objWriter.WriteLine(txtbxHWmax.Text)
                objWriter.WriteLine(txtbxDmax.Text)
                objWriter.WriteLine(txtbxQ.Text)

                'output variables
                objWriter.WriteLine(lblOutputHal.Text)
                objWriter.WriteLine(lblOutputAR.Text)
                objWriter.WriteLine(lblOutputW.Text)
                objWriter.WriteLine(txtbxS.Text)
                objWriter.WriteLine(lblOutputN.Text)
                objWriter.WriteLine(lblOutputQN.Text)

            Finally
                'close file
                objWriter.Close()
            End Try

        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'open file
        Dim dlgR As DialogResult
        dlgR = dlgOpen.ShowDialog()

        If dlgR = DialogResult.OK Then

            Dim objReader As New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = objReader.ReadLine()

            'unit system
            strMetric = objReader.ReadLine()
            ' Any other line, including a missing one, is read as English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            'input variables
            txtbxHWmax.Text = objReader.ReadLine()
            txtbxDmax.Text = objReader.ReadLine()
            txtbxQ.Text = objReader.ReadLine()

            'output variables
            lblOutputHal.Text = objReader.ReadLine()
            lblOutputAR.Text = objReader.ReadLine()
            lblOutputW.Text = objReader.ReadLine()
            txtbxS.Text = objReader.ReadLine()
            lblOutputN.Text = objReader.ReadLine()
            lblOutputQN.Text = objReader.ReadLine()

            objReader.Close()

        End If

    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        'open ''References'' Form

        Dim objFormRef As New frmReferences
        objFormRef.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'open ''Unit Conversion'' Form

        Dim objFormConv As New frmUnitConversion
        objFormConv.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'open Windows Calculator

        Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'clear all text boxes and labels

        txtbxTitle.Text = ""
        ' Clearing the text boxes resets their parse flags through TextChanged. Results already in
        ' the fields stay.
        txtbxHWmax.Text = ""
        txtbxDmax.Text = ""
        txtbxQ.Text = ""
        lblOutputHal.Text = ""
        lblOutputAR.Text = ""
        lblOutputW.Text = ""
        txtbxS.Text = ""
        lblOutputN.Text = ""
        lblOutputQN.Text = ""

    End Sub

End Class
