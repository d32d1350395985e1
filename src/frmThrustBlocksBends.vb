Imports System.IO

''' <summary>
''' Computes bend thrust and the thrust block area needed. The Double fields hold the last parsed
''' value of each box, and the Boolean fields hold whether that box currently parses.
''' </summary>
Public Class frmThrustBlocksBends

    'DECLARATIONS
    Dim strInputp As String 'input p value
    Dim blnInputp As Boolean
    Dim dblInputp As Double 'water pressure
    Dim strInputR As String 'input radius of pipe joint
    Dim blnInputR As Boolean
    Dim dblInputR As Double 'radius of pipe joint
    Dim strInputAngle As String 'input Angle value
    Dim blnInputAngle As Boolean
    Dim dblInputAngle As Double 'angle(degrees)
    Dim strInputa As String 'input safe bearing value for soil
    Dim blnInputa As Boolean
    Dim dblInputa As Double 'safe bearing value for soil
    Dim strInputFS As String 'input factor of safety
    Dim blnInputFS As Boolean
    Dim dblInputFS As Double 'factor of safety
    Dim dblOutputT As Double 'thrust
    Dim dblOutputA As Double 'area of block
    Dim strMetric As String 'to hold string from the file before casting into boolean

    'PROCEDURES
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        'If all inputs are correct
        If blnInputR = True And blnInputp = True And blnInputAngle = True And blnInputa = True And blnInputFS = True Then

            ' Runs only when all five boxes parse as numbers; otherwise the click does nothing and
            ' the labels keep earlier results. The conversions work on these copies, so repeated
            ' clicks in metric never compound the conversion. Example: p=100 psi, R=6 in,
            ' Angle=90, a=2000 psf, FS=1.5 gives T = 6.2832*36*100*sin(45) ≈ 15995 lbs and A ≈
            ' 11.996 sf.
            Dim dblp As Double = dblInputp 'working copy of pressure
            Dim dblR As Double = dblInputR 'working copy of radius
            ' With a bearing value of zero, the Double division gives Infinity, or NaN if the
            ' thrust is also zero, rather than an error.
            Dim dbla As Double = dblInputa 'working copy of safe bearing value

            ' The formula and its constants are in English units, so metric input is converted
            ' first. The angle stays in degrees in both systems.
            If cbxMetric.Checked = True Then 'If metric is checked, then converting all inputs to English to do calcs

                dblp *= 0.1450377 'kpa to psi
                dblR *= 0.03937007874 'mm to in
                dbla *= 0.020885434304149134 'Nsm to psf

            End If

            'Thrust (T) = (2)3.14159(R^2)p(sin(Angle/2))
            dblOutputT = 6.2832 * (dblR ^ 2) * dblp * Math.Sin(dblInputAngle * 0.01745329252 / 2)
            'Area (A) = T(FS)/safe bearing
            dblOutputA = dblOutputT * dblInputFS / dbla

            ' Results are converted back so they show in the units of the checkbox at the time of
            ' the click.
            If cbxMetric.Checked = True Then 'Convert metric units

                dblOutputT *= 4.4482216 'lbs to N
                dblOutputA *= 0.09290304 'sf to sm

            End If

            lblOutputT.Text = FormatNumber(dblOutputT.ToString, 3) 'Output thrust 3 decimals
            lblOutputA.Text = FormatNumber(dblOutputA.ToString, 3) 'Output area 3 decimals

        End If


    End Sub

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged

        strInputR = txtbxR.Text ' input radius of pipe joint
        ' Runs on every edit, including text set by Open or Clear. The flag and value therefore
        ' always match the box, and an empty box clears the flag.
        blnInputR = Double.TryParse(strInputR, dblInputR) ' Validates the input is numeric

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click

        ' Prints only the client area, without the title bar and borders.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

        Dim dialogresult As Windows.Forms.DialogResult 'Setup dialog results

        Dim writer As StreamWriter 'Setup writer

        dialogresult = dlgSave.ShowDialog 'Open save dialog box

        If dialogresult = Windows.Forms.DialogResult.OK Then 'If result is okay

            ' False overwrites any existing file. The nine lines below must stay in the same order
            ' that Open reads them.
            writer = New StreamWriter(dlgSave.FileName, False) 'Start writer and give it filename from dialog box without appending it
            Try
                writer.WriteLine(txtbxTitle.Text) 'Write Title to the file
                If cbxMetric.Checked = True Then 'Record if metric units were checked
                    writer.WriteLine("Metric")
                Else
                    writer.WriteLine("English")
                End If
                writer.WriteLine(txtbxp.Text) 'Write Pressure value to the file
                writer.WriteLine(txtbxR.Text) 'Write radius value to the file
                writer.WriteLine(txtbxAngle.Text) 'Write Angle value to the file
                writer.WriteLine(txtbxa.Text) 'Write safe bearing value to the file  
                writer.WriteLine(txtbxFS.Text) 'Write factor of safety value to the file
                writer.WriteLine(lblOutputT.Text) 'Write Thrust value (outputT) to the file
                writer.WriteLine(lblOutputA.Text) 'Write Area value (outputA) to the file
            Finally
                writer.Close() 'Close writer
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Reads the nine lines in the order Save writes them. The results are restored from the file,
    ''' not recomputed.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

        Dim dialogresult As Windows.Forms.DialogResult 'Setup dialog results
        Dim reader As StreamReader 'Setup reader
        dialogresult = dlgOpen.ShowDialog 'Open open dialog box
        If dialogresult = Windows.Forms.DialogResult.OK Then 'If result is okay

            reader = New StreamReader(dlgOpen.FileName) 'Start reader and give it filename from dialog box
            ' Loading the boxes raises their TextChanged handlers, so Calculate works on the
            ' loaded values without retyping.
            txtbxTitle.Text = reader.ReadLine 'Read Title from the file
            strMetric = reader.ReadLine 'Read metric units check box selection from the file
            ' Any value other than exactly "Metric", including a missing line, loads as English.
            If strMetric = "Metric" Then 'Convert the metric string into a boolean
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxp.Text = reader.ReadLine 'Read pressure value from the file and output to text box
            txtbxR.Text = reader.ReadLine 'Read radius value from the file and output to text box
            txtbxAngle.Text = reader.ReadLine 'Read angle value from the file and output to text box
            txtbxa.Text = reader.ReadLine 'Read safe bearing value from the file and output to text box
            txtbxFS.Text = reader.ReadLine 'Read factor of safety value from the file and output to text box
            lblOutputT.Text = reader.ReadLine 'Read thrust value from the file and output to label
            lblOutputA.Text = reader.ReadLine 'Read area value from the file and output to label
            reader.Close() 'Close reader

        End If

    End Sub

    Private Sub txtbxp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxp.TextChanged

        strInputp = txtbxp.Text 'input p value
        blnInputp = Double.TryParse(strInputp, dblInputp) 'validates numeric

    End Sub

    Private Sub txtbxAngle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxAngle.TextChanged

        strInputAngle = txtbxAngle.Text 'input Angle value
        blnInputAngle = Double.TryParse(strInputAngle, dblInputAngle) 'validates numeric

    End Sub

    Private Sub txtbxa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxa.TextChanged

        strInputa = txtbxa.Text 'input safe bearing value for soil
        blnInputa = Double.TryParse(strInputa, dblInputa) 'validates numeric

    End Sub

    Private Sub txtbxFS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxFS.TextChanged

        strInputFS = txtbxFS.Text 'input factor of safety
        blnInputFS = Double.TryParse(strInputFS, dblInputFS) 'validates numeric

    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click

        Dim frmO = New frmReferences 'Setup form
        frmO.Show(Me) 'Show child form

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click

        Dim frmO = New frmUnitConversion 'Setup form
        frmO.Show(Me) 'Show child form

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        Process.Start("C:\Windows\System32\Calc.exe") 'Opens the calculator

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Emptying the boxes clears every input flag, so Calculate does nothing until new values
        ' are entered.
        txtbxTitle.Text = "" 'Clear title box
        txtbxp.Text = "" 'Clear pressure box
        txtbxR.Text = "" 'Clear radius box
        txtbxAngle.Text = "" 'Clear angle box
        txtbxa.Text = "" 'Clear safe bearing box
        txtbxFS.Text = "" 'Clear factor of safety box
        lblOutputT.Text = "" 'Clear thrust output label
        lblOutputA.Text = "" 'Clear area output label

    End Sub

End Class
