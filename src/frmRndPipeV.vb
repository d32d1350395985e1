''' <summary>
''' Windows form that applies Manning's equation to a circular pipe, taking diameter, slope and
''' roughness n and giving flow velocity for a full, three-fourths or half depth. Each text box's
''' TextChanged handler parses its input into fields, and Calculate reads those fields. Calculate
''' acts only when all three parse and a depth option is chosen. Save writes seven lines in a fixed
''' order: title, unit system, depth, diameter, slope, n and result. Open reads them back in that
''' order, so both handlers must change together.
''' </summary>
Public Class frmRndPipeV

    ''Title: Circular Pipe Sewer Design
    ''Inputs: Diameter, Slope, Manning's n
    ''Output: Velocity



    'Declare Varibles
    Private strInputD As String
    ''' <summary>
    ''' Each input keeps its raw text, a parse-success flag and the parsed value, and Calculate
    ''' checks only the flags.
    ''' </summary>
    Private blnInputD As Boolean
    Private dblInputD As Double

    Private strInputS As String
    Private blnInputS As Boolean
    Private dblInputS As Double

    Private strInputn As String
    Private blnInputn As Boolean
    Private dblInputn As Double

    ''' <summary>
    ''' Hydraulic radius in feet, set by the chosen depth.
    ''' </summary>
    Private dblInputR As Double

    ''' <summary>
    ''' Velocity in ft/s, or m/s after metric conversion.
    ''' </summary>
    Private dblOutputV As Double

    Private strMetric As String

    Private Sub txtbxD_TextChanged(sender As Object, e As EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        ' When the text is empty or not a number, the flag goes False, which blocks Calculate
        ' until the text is corrected.
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub


    Private Sub txtbxS_TextChanged(sender As Object, e As EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub txtbxn_TextChanged(sender As Object, e As EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub


    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        ' Calculate does nothing, and leaves the old result shown, until all three inputs parse
        ' and a flow depth is chosen.
        If blnInputD And blnInputn And blnInputS Then
            ' Working on a copy keeps the stored diameter in the units the user typed.
            Dim dblDiameter As Double = dblInputD
            If cbxMetric.Checked = True Then
                ' Converts millimetres to inches, so 300 mm becomes about 11.811 in.
                dblDiameter = dblDiameter * 0.03937007874
            End If


            If rbtnFull.Checked = True Then
                ' Dividing by 12 turns inches into feet, and R = D/4, so a 12 in pipe gives R =
                ' 0.25 ft.
                dblInputR = (1 / 4) * (dblDiameter / 12)
            ElseIf rbtnThreeFourths.Checked = True Then
                dblInputR = (0.302) * (dblDiameter / 12)
            ElseIf rbtnHalf.Checked = True Then
                ' A half-full pipe has the same hydraulic radius as a full one, D/4.
                dblInputR = (1 / 4) * (dblDiameter / 12)
            Else
                Exit Sub
            End If
            

            ' US-unit Manning form with 1.486. For R = 0.25, n = 0.013 and S = 0.01, this gives
            ' 114.31 × 0.397 × 0.1 ≈ 4.537 ft/s.
            dblOutputV = (1.486 / dblInputn) * dblInputR ^ (2 / 3) * (dblInputS) ^ (1 / 2)

            If cbxMetric.Checked = True Then
                ' Converts ft/s to m/s, so 4.537 becomes about 1.383.
                dblOutputV = dblOutputV * 0.3048
            End If

            ' Rounded to three decimals for display.
            lblOutput.Text = FormatNumber(dblOutputV.ToString, 3)

        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Dim olsDlgResults As DialogResult
        Dim swOutfile As IO.StreamWriter

        olsDlgResults = Me.dlgSave.ShowDialog
        If olsDlgResults = System.Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file instead of appending.
            swOutfile = New IO.StreamWriter(dlgSave.FileName, False)
            Try
                swOutfile.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    swOutfile.WriteLine("Metric")
                Else
                    swOutfile.WriteLine("English")
                End If
                If rbtnFull.Checked = True Then
                    swOutfile.WriteLine("Full")
                ElseIf rbtnThreeFourths.Checked = True Then
                    swOutfile.WriteLine("ThreeFourths")
                ElseIf rbtnHalf.Checked = True Then
                    swOutfile.WriteLine("Half")
                Else
                    swOutfile.WriteLine("") 'no option chosen: the line stays, empty
                End If

                swOutfile.WriteLine(txtbxD.Text)
                swOutfile.WriteLine(txtbxS.Text)
                swOutfile.WriteLine(txtbxn.Text)
                swOutfile.WriteLine(lblOutput.Text)

            Finally
                ' Closes the file even if a write throws.
                swOutfile.Close()
            End Try

        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Dim olsDlgResults As DialogResult
        Dim srInfile As IO.StreamReader

        olsDlgResults = Me.dlgOpen.ShowDialog
        If olsDlgResults = System.Windows.Forms.DialogResult.OK Then
            srInfile = New IO.StreamReader(dlgOpen.FileName)

            ' Lines are read in the order Save writes them.
            txtbxTitle.Text = srInfile.ReadLine
            strMetric = srInfile.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            Dim Temp As String = srInfile.ReadLine
            ' An unknown or empty depth line leaves the radio buttons as they were.
            If Temp = "Full" Then
                rbtnFull.Checked = True
            ElseIf Temp = "ThreeFourths" Then
                rbtnThreeFourths.Checked = True
            ElseIf Temp = "Half" Then
                rbtnHalf.Checked = True
            End If


            ' Setting these texts fires the TextChanged handlers, so the parsed fields and flags
            ' refresh. The result is restored as saved, not recomputed.
            txtbxD.Text = srInfile.ReadLine
            txtbxS.Text = srInfile.ReadLine
            txtbxn.Text = srInfile.ReadLine
            lblOutput.Text = srInfile.ReadLine

            srInfile.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim MyForm As New frmReferences
        MyForm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim MyForm As New frmUnitConversion
        MyForm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TablesToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ' Emptying the inputs makes their parse flags False. The metric checkbox is left
        ' unchanged.
        txtbxTitle.Text = ""
        rbtnFull.Checked = False
        rbtnThreeFourths.Checked = False
        rbtnHalf.Checked = False
        txtbxD.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
