' Computes flow in a partly full circular pipe with Manning's equation, using pipe diameter w,
' flow depth d, slope S and roughness n. Each input box's TextChanged handler parses its text into
' a Double field and records whether the parse worked. The Calculate click runs only when all four
' flags are set. It works in feet and writes top width, area, wetted perimeter, hydraulic radius
' and discharge to labels. The menu handlers save and reload the title, unit choice, inputs and
' displayed outputs as an eleven-line text file, print the form, and open helper forms or external
' programs.
Imports System.IO
Public Class frmChannelQCircle
    'Declare Input Variables
    Private strInputd As String
    ''' <summary>
    ''' Each flag stays False until its box holds text that parses as a Double, and goes back to
    ''' False when the box is emptied, so together the flags gate btnCalculate.
    ''' </summary>
    Private blnInputd As Boolean
    Private dblInputd As Double

    Private strInputS As String
    Private blnInputS As Boolean
    Private dblInputS As Double

    Private strInputn As String
    Private blnInputn As Boolean
    Private dblInputn As Double

    Private strInputw As String
    Private blnInputw As Boolean
    Private dblInputw As Double

    'Declare Output Variables
    Private dblInputA As Double
    Private dblInputWp As Double
    Private dblInputR As Double
    Private dblOutputQ As Double

    'Declare Hidden Variables
    Private dblInputI As Double
    ''' <summary>
    ''' The central angle is kept in radians (I) and degrees (Ideg); the area and perimeter formulas
    ''' turn the degree value back into radians, so both must stay in step.
    ''' </summary>
    Private dblInputIdeg As Double
    Private dblInputC As Double

    'Declare File I/O Variables
    Private strMetric As String

    ''' <summary>
    ''' Runs on every keystroke, so the field always mirrors the current box text; on a failed parse
    ''' TryParse leaves dblInputd at 0, but the False flag keeps that value from being used.
    ''' </summary>
    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        'Uses GUI to Set Value from Text Box
        strInputd = txtbxd.Text
        blnInputd = Double.TryParse(strInputd, dblInputd)
    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        'Uses GUI to Set Value from Text Box
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        'Uses GUI to Set Value from Text Box
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    ''' <summary>
    ''' Worked half-full example: w = 2 and d = 1 give acos(0), so I = pi (180 degrees), C = 2, A =
    ''' (4/8)(pi - 0) ≈ 1.571, Wp ≈ 3.142 and R = 0.5; with n = 0.013 and S = 0.001, Q ≈ (1.486 ×
    ''' 1.571 / 0.013) × 0.63 × 0.0316 ≈ 3.58 cfs.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Perform Calculations
        If blnInputw And blnInputd And blnInputn And blnInputS Then 'Calculate only if inputs are all initialized
            ' The check runs before any unit conversion, comparing d and w in the units the user
            ' typed; d equal to w (a full pipe) is allowed and gives I = 2 pi, so A = pi w²/4.
            If dblInputd < 0 Or dblInputd > dblInputw Then
                MessageBox.Show("Depth must lie between 0 and the pipe diameter.")
                Exit Sub
            End If
            ' The 1.486 coefficient is for feet, so metric inputs are converted to feet in place
            ' before computing.
            If cbxMetric.Checked Then
                ' input is metric - convert to English units for calculation
                dblInputw = dblInputw * 3.28083989
                dblInputd = dblInputd * 3.280839895
            End If
            dblInputI = 2 * Math.Acos(((dblInputw / 2) - dblInputd) / (dblInputw / 2)) ' angle subtended by the top chord C
            dblInputIdeg = dblInputI * 57.295779513 ' converts angle to degrees
            dblInputC = 2 * (dblInputw / 2) * Math.Sin(dblInputI / 2) ' chord length
            dblInputA = ((dblInputw ^ 2) / 8) * ((3.1416 * dblInputIdeg / 180) - Math.Sin(dblInputI))
            dblInputWp = 3.1416 * dblInputw * dblInputIdeg / 360  ' Wp = (pi)*w*(I/360)
            dblInputR = (dblInputA / dblInputWp)
            ' Manning's equation in English units: Q = (1.486/n) × A × R^(2/3) × S^(1/2).
            dblOutputQ = ((1.486 * dblInputA) / dblInputn) * (dblInputR ^ (2 / 3)) * (dblInputS ^ (1 / 2))
            If (cbxMetric.Checked) Then
                ' restore metric inputs for the next calculation
                dblInputw = dblInputw / 3.28083989
                dblInputd = dblInputd / 3.280839895
                dblInputC = dblInputC * 0.3048 ' feet to meters
                dblInputA = dblInputA * 0.09290304 ' sq ft to sq meters
                dblInputWp = dblInputWp * 0.3048 ' feet to meters
                dblInputR = dblInputR * 0.3048 ' feet to meters
                dblOutputQ = dblOutputQ * 0.028316847 ' cfs to cms
            End If
            ' Display results
            lblOutputTW.Text = FormatNumber((dblInputC.ToString), 3)
            lblOutputA.Text = FormatNumber((dblInputA.ToString), 3)
            lblOutputWp.Text = FormatNumber((dblInputWp.ToString), 3)
            lblOutputR.Text = FormatNumber((dblInputR.ToString), 3)
            lblOutput.Text = FormatNumber((dblOutputQ.ToString), 3)
        End If
    End Sub

    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged
        'Uses GUI to Set Value from Text Box
        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Close Command
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'Print Command
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Save Command
        Dim rtnDlgSave As DialogResult = dlgSave.ShowDialog()
        If rtnDlgSave = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file rather than appending; the line order written
            ' below is the exact order the Open handler reads back.
            Dim sw As New StreamWriter(dlgSave.FileName, False)
            Try
                sw.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    sw.WriteLine("Metric")
                Else
                    sw.WriteLine("English")
                End If
                sw.WriteLine(txtbxw.Text)
                sw.WriteLine(txtbxd.Text)
                sw.WriteLine(txtbxS.Text)
                sw.WriteLine(txtbxn.Text)
                sw.WriteLine(lblOutputTW.Text)
                sw.WriteLine(lblOutputA.Text)
                sw.WriteLine(lblOutputWp.Text)
                sw.WriteLine(lblOutputR.Text)
                sw.WriteLine(lblOutput.Text)
            Finally
                sw.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Open Command
        Dim rtnDlgOpen As DialogResult = dlgOpen.ShowDialog()
        If rtnDlgOpen = Windows.Forms.DialogResult.OK Then
            Dim sr As New StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = sr.ReadLine()
            ' Any second line other than exactly "Metric", including a missing one, selects
            ' English units.
            strMetric = sr.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Setting each box's Text raises its TextChanged handler, so the parsed fields and
            ' flags are refreshed and Calculate works on the loaded values without retyping.
            txtbxw.Text = sr.ReadLine()
            txtbxd.Text = sr.ReadLine()
            txtbxS.Text = sr.ReadLine()
            txtbxn.Text = sr.ReadLine()
            ' The outputs are restored as saved text, not recomputed, so they show whatever the
            ' file holds even if it no longer matches the inputs.
            lblOutputTW.Text = sr.ReadLine()
            lblOutputA.Text = sr.ReadLine()
            lblOutputWp.Text = sr.ReadLine()
            lblOutputR.Text = sr.ReadLine()
            lblOutput.Text = sr.ReadLine()
            sr.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        'Loads New Form
        Dim frmV2 As New frmReferences
        frmV2.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'Loads New Form
        Dim frmV As New frmUnitConversion
        frmV.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'Open Calculator
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        'Open Tables
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear data
        txtbxTitle.Text = ""
        ' Emptying the boxes fires their TextChanged handlers; an empty string fails TryParse, so
        ' all four flags go False and Calculate does nothing until new values are entered. The
        ' metric check box is left as it is.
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
