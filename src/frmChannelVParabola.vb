Imports System.IO

Public Class frmChannelVParabola
    'set up variables for input
    Dim strInputd As String
    ''' <summary>
    ''' The flag and value fields are refreshed only by the TextChanged handlers, so any code that
    ''' sets the textboxes, including Open and Clear, updates them too.
    ''' </summary>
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
    'Set up variables to store calculated output
    Dim dblInputA As Double
    Dim dblInputWp As Double
    Dim dblInputR As Double
    Dim dblOutputV As Double
    Dim strMetric As String

    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        'Get inputs from textboxes and set appropriate variables.
        strInputd = Me.txtbxd.Text
        ' TryParse follows the current culture. On empty or bad text it leaves 0 and sets the flag
        ' false, and Calculate checks these flags.
        blnInputd = Double.TryParse(strInputd, dblInputd)
    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        'Get inputs from textboxes and set appropriate variables.
        strInputS = Me.txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        'Get inputs from textboxes and set appropriate variables.
        strInputn = Me.txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    ''' <summary>
    ''' This runs only when all four inputs have parsed. Otherwise nothing happens, and the outputs
    ''' keep whatever they last showed.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Make sure there are inputs from the user.
        If (blnInputw And blnInputd And blnInputn And blnInputS) Then

            ' Worked example in feet: w = 10 and d = 3 give A = 2/3*3*10 = 20 sf, Wp = 10 + 8*9/30
            ' = 12.4 ft and R = 20/12.4 ≈ 1.613 ft. A zero n gives an infinite V and a negative S
            ' gives NaN, and neither raises an error.
            Dim dblw As Double = dblInputw
            Dim dbld As Double = dblInputd

            'If user wants metric, then convert to English units for calculation
            If cbxMetric.Checked Then
                ' Manning's 1.486 factor is for feet, so metric widths and depths are first turned
                ' into feet at 3.280839895 ft per m. Slope and n are ratios and are used unchanged
                ' in either system.
                dblw = dblw * 3.280839895
                dbld = dbld * 3.280839895
            End If

            'Perform calculation of area with tools available to developer using English units.
            dblInputA = (2.0 / 3.0) * dbld * dblw

            'Perform calculation of wet perimeter with tools available to developer using English units.
            dblInputWp = dblw + (8 * dbld ^ 2) / (3 * dblw)

            'Perform calculation of hydraulic radius with tools available to developer using English units.
            dblInputR = dblInputA / dblInputWp

            'Perform calculation with tools available to developer using English units.
            dblOutputV = (1.486 / dblInputn) * dblInputR ^ (2 / 3) * dblInputS ^ (1 / 2)

            'If user wants metric units, then convert answer to metric units
            If cbxMetric.Checked Then
                ' Results go back to metric at 0.09290304 sq m per sq ft for area and 0.3048 m per
                ' ft for lengths and velocity.
                dblInputA = dblInputA * 0.09290304
                dblInputWp = dblInputWp * 0.3048
                dblInputR = dblInputR * 0.3048
                dblOutputV = dblOutputV * 0.3048
            End If

            'Show user the area, wet perimeter, hydraulic radius and velocity
            lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
            ' Outputs are rounded to three decimals, and those rounded strings are what Save
            ' writes.
            lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
            lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
            lblOutput.Text = FormatNumber(dblOutputV.ToString, 3)
        End If
    End Sub

    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged
        'Get inputs from textboxes and set appropriate variables.
        strInputw = Me.txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Close this form if user selects close.
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        'Print the form if the user selects print.
        Me.PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Save contents of the form for later use.
        Dim srOutputFile As StreamWriter
        Dim dlgresult As DialogResult
        dlgresult = Me.dlgSave.ShowDialog()
        If dlgresult = Windows.Forms.DialogResult.OK Then
            ' This overwrites the chosen file. The ten-line order here (title, unit flag, w, d, S,
            ' n, A, Wp, R, V) must match the reads in Open.
            srOutputFile = New StreamWriter(Me.dlgSave.FileName, False)
            Try
                srOutputFile.WriteLine(Me.txtbxTitle.Text)
                If cbxMetric.Checked Then
                    srOutputFile.WriteLine("Metric")
                Else
                    srOutputFile.WriteLine("English")
                End If
                srOutputFile.WriteLine(Me.txtbxw.Text)
                srOutputFile.WriteLine(Me.txtbxd.Text)
                srOutputFile.WriteLine(Me.txtbxS.Text)
                srOutputFile.WriteLine(Me.txtbxn.Text)
                srOutputFile.WriteLine(Me.lblOutputA.Text)
                srOutputFile.WriteLine(Me.lblOutputWp.Text)
                srOutputFile.WriteLine(Me.lblOutputR.Text)
                srOutputFile.WriteLine(Me.lblOutput.Text)
            Finally
                srOutputFile.Close()
            End Try
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Load the contents of the form last saved to preset the form to a prior incarnation.
        Dim srInputFile As StreamReader
        Dim dlgresult As DialogResult
        dlgresult = Me.dlgOpen.ShowDialog()
        If dlgresult = Windows.Forms.DialogResult.OK Then
            srInputFile = New StreamReader(Me.dlgOpen.FileName)
            Me.txtbxTitle.Text = srInputFile.ReadLine()
            strMetric = srInputFile.ReadLine()
            ' Any line other than exactly "Metric", including a missing one, loads as English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            Me.txtbxw.Text = srInputFile.ReadLine()
            Me.txtbxd.Text = srInputFile.ReadLine()
            Me.txtbxS.Text = srInputFile.ReadLine()
            Me.txtbxn.Text = srInputFile.ReadLine()
            ' Outputs are restored as saved text, not recalculated. Past the end of a short file
            ' ReadLine returns Nothing.
            lblOutputA.Text = srInputFile.ReadLine
            lblOutputWp.Text = srInputFile.ReadLine
            lblOutputR.Text = srInputFile.ReadLine
            lblOutput.Text = srInputFile.ReadLine
            srInputFile.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        'Open the references form.
        Dim newForm As frmReferences = New frmReferences()

        newForm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'Open the unit conversion form.
        Dim newForm As frmUnitConversion = New frmUnitConversion()

        newForm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'Open the Windows calculator
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        'Open coeffecient tables for referene.
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    ''' <summary>
    ''' The unit checkbox is left as it is. Emptying the inputs clears their parse flags, so
    ''' Calculate does nothing until all four are filled in again.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear the textboxes
        Me.txtbxTitle.Text = ""
        Me.txtbxw.Text = ""
        Me.txtbxd.Text = ""
        Me.txtbxS.Text = ""
        Me.txtbxn.Text = ""
        lblOutputA.Text = ""
        lblOutputWp.Text = ""
        lblOutputR.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
