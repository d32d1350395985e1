''' <summary>
''' Computes a radius from a speed and an angle typed into two text boxes, with an option for metric
''' units, and shows the result on a label. The text-change handlers store each input's text and
''' whether it parsed in form fields, and Calculate runs only when both parsed. The save and open
''' menu handlers write and read the title, unit mode, both inputs and the shown result as five
''' lines in the same order. Other menu items close the form, print it, open helper forms and start
''' the system calculator.
''' </summary>
Public Class frmTrafficMinCrvRad
    Dim strInputMPH As String
    Dim blnInputMPH As Boolean
    Dim dblInputMPH As Double
    Dim strInputANG As String
    Dim blnInputANG As Boolean
    Dim dblInputANG As Double
    Dim dblOutputf As Double
    Dim dblOutputR As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        If blnInputMPH = True And blnInputANG = True Then
            ' Parses the stored text again so that dblInputMPH holds the raw entry, and a metric
            ' conversion from an earlier click is not applied twice.
            Double.TryParse(strInputMPH, dblInputMPH)
            If cbxMetric.Checked = True Then
                ' Converts kilometres per hour to miles per hour, so the formula below always
                ' works in mph.
                dblInputMPH = dblInputMPH * 0.6213712
            End If
            ' Sets f by speed: 0.16 below 30, falling 0.01 per 10 mph to 0.14 at 50, then 0.02 per
            ' 10. For example, 40 gives 0.15 and 60 gives 0.12.
            If dblInputMPH < 30 Then
                dblOutputf = 0.16
            ElseIf 30 <= dblInputMPH And dblInputMPH < 50 Then
                dblOutputf = 0.16 - (0.01 * ((dblInputMPH - 30) / 10))
            Else
                dblOutputf = 0.14 - (0.02 * ((dblInputMPH - 50) / 10))
            End If
            ' Applies R = V² / (15 (tan θ + f)), with the angle in degrees turned into radians.
            ' For example, 40 mph at 0 degrees gives 1600 / 2.25 = 711.111.
            dblOutputR = (dblInputMPH ^ 2) / (15 * (Math.Tan(dblInputANG * 0.01745329252) + dblOutputf))
            If cbxMetric.Checked = True Then
                ' Converts the result from feet to metres.
                dblOutputR = dblOutputR * 0.3048
            End If
            lblOutput.Text = FormatNumber(dblOutputR.ToString, 3)
        End If
    End Sub
    Private Sub txtbxMPH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxMPH.TextChanged
        strInputMPH = txtbxMPH.Text
        blnInputMPH = Double.TryParse(strInputMPH, dblInputMPH)
    End Sub
    Private Sub txtbxANG_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxANG.TextChanged
        strInputANG = txtbxANG.Text
        blnInputANG = Double.TryParse(strInputANG, dblInputANG)
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult = dlgSave.ShowDialog()
        Dim writer As System.IO.StreamWriter

        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' Passing False overwrites any existing file.
            writer = New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                writer.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    writer.WriteLine("Metric")
                Else
                    writer.WriteLine("English")
                End If
                ' Saves the raw box text, even if it did not parse.
                writer.WriteLine(txtbxMPH.Text)
                writer.WriteLine(txtbxANG.Text)
                writer.WriteLine(lblOutput.Text)
            Finally
                writer.Close()
            End Try
        End If
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult = dlgOpen.ShowDialog()
        Dim reader As System.IO.StreamReader

        If dlgResult = Windows.Forms.DialogResult.OK Then
            reader = New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = reader.ReadLine
            ' Any line other than exactly "Metric" loads as English.
            strMetric = reader.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting these boxes fires their TextChanged handlers, which update the parse flags.
            ' The result line is shown as saved and is not recalculated.
            txtbxMPH.Text = reader.ReadLine
            txtbxANG.Text = reader.ReadLine
            lblOutput.Text = reader.ReadLine
            reader.Close()
        End If
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub
    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim ref As New frmReferences
        ref.Show(Me)
    End Sub
    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim con As New frmUnitConversion
        con.Show(Me)
    End Sub
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
    ''' <summary>
    ''' Emptying the boxes fires TextChanged, and the empty text fails to parse, so Calculate does
    ''' nothing until both boxes are filled again. The metric box keeps its state.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxMPH.Text = ""
        txtbxANG.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
