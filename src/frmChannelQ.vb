#Region "Imports"

Imports System.Math

#End Region

Public Class frmChannelQ

#Region "Declarations"

    'textbox inputs for flow from channel ------------------------------------
    Dim strInputR As String 'Hydraulic radius
    Dim blnInputR As Boolean 'boolean for checking value entered
    Dim dblInputR As Double 'double of input

    Dim strInputS As String 'slope of channel
    Dim blnInputS As Boolean 'boolean for checking value entered
    Dim dblInputS As Double 'double of input

    Dim strInputn As String 'coefficient
    Dim blnInputn As Boolean 'boolean for checking value entered 
    Dim dblInputn As Double 'double of input

    Dim strInputA As String 'cross sectional area
    Dim blnInputA As Boolean 'boolean for checking value entered
    Dim dblInputA As Double 'double of input

    'outputs------------------------------------------------------------------
    Dim dblOutputQ As Double 'flow from channel calculated

    'metric/English?----------------------------------------------------------
    Dim strMetric As String ' reads from file / this is english or metric

#End Region

#Region "Input Procedures"

    Private Sub txtbxR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxR.TextChanged
        strInputR = txtbxR.Text 'gets inputed text as string
        ' A failed parse, including empty text, sets the value to 0 and the flag to False, so
        ' Calculate is skipped.
        blnInputR = Double.TryParse(strInputR, dblInputR) 'determines if number or not
    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text 'gets inputed text as string
        blnInputS = Double.TryParse(strInputS, dblInputS) 'determines if number or not
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text 'gets inputed text as string
        blnInputn = Double.TryParse(strInputn, dblInputn) 'determines if number or not
    End Sub

#End Region

#Region "Calculate"

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Runs only when all four inputs last parsed as numbers. Otherwise the previous result
        ' stays in lblOutput.
        If blnInputR = True And blnInputA = True And blnInputn = True And blnInputS = True Then
            Dim dblR As Double = dblInputR 'working copy of hydraulic radius
            Dim dblA As Double = dblInputA 'working copy of cross sectional area
            If cbxMetric.Checked = True Then
                ' 3.280839895 feet per metre. The area factor below is its square.
                dblR *= 3.280839895 'convert to feet
                dblA *= 10.763910417 'convert to feet^2
            End If
            ' Manning's equation with the English coefficient 1.486, applied after metric inputs
            ' are converted to feet, which gives the same result as using 1.00 in metric units.
            ' For example, A=10 sf, R=2 ft, S=0.01 and n=0.013 give 1143.08*1.5874*0.1 = 181.45
            ' cfs. An n of 0 gives Infinity and a negative S gives NaN, with no exception.
            dblOutputQ = (1.486 * dblA / dblInputn) * Pow(dblR, 2 / 3) * Pow(dblInputS, 1 / 2) 'calculate flow in cfs
            If cbxMetric.Checked = True Then
                ' 0.028316847 cubic metres per cubic foot, so the result returns to the units the
                ' user entered.
                dblOutputQ *= 0.028316847 'convert to m^3/s
            End If
            lblOutput.Text = FormatNumber(dblOutputQ.ToString, 3)
        End If

    End Sub

    Private Sub txtbxA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxA.TextChanged
        strInputA = txtbxA.Text 'gets inputed text as string
        blnInputA = Double.TryParse(strInputA, dblInputA) 'determines if number or not
    End Sub

#End Region

#Region "Menu Items"

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, CType(2, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption)) 'prints screen
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dr As DialogResult
        dr = dlgSave.ShowDialog() 'creates generic save as dialog box for user data
        If dr = Windows.Forms.DialogResult.OK Then
            ' Writes seven lines in a fixed order and overwrites any existing file. The Open
            ' handler must read them in the same order.
            Dim writer As New System.IO.StreamWriter(dlgSave.FileName, False) 'creates input variable to dialog box
            Try
                writer.WriteLine(txtbxTitle.Text) 'title of calculation
                If cbxMetric.Checked = True Then
                    writer.WriteLine("Metric")
                Else
                    writer.WriteLine("English")
                End If
                writer.WriteLine(txtbxA.Text) 'cross sectional area
                writer.WriteLine(txtbxR.Text) 'hydraulic radius
                writer.WriteLine(txtbxS.Text) 'slope
                writer.WriteLine(txtbxn.Text) 'manning's n
                writer.WriteLine(lblOutput.Text) 'this is the flow calculated from channel with user inputs
            Finally
                writer.Close() 'closeStreamWriter
            End Try
        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dr As DialogResult
        dr = dlgOpen.ShowDialog() 'creates generic open as dialog box for user to access data
        If dr = Windows.Forms.DialogResult.OK Then
            Dim reader As New System.IO.StreamReader(dlgOpen.FileName) 'creates output variable to dialog box
            ' Setting each text box fires its TextChanged handler, which refreshes the parsed
            ' values and flags.
            txtbxTitle.Text = reader.ReadLine 'title of calculation 
            strMetric = reader.ReadLine
            ' Any text other than exactly "Metric" is treated as English units.
            If (strMetric = "Metric") Then
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If
            txtbxA.Text = reader.ReadLine 'cross sectional area
            txtbxR.Text = reader.ReadLine 'hydraulic radius
            txtbxS.Text = reader.ReadLine 'slope
            txtbxn.Text = reader.ReadLine 'manning's n
            ' Shows the saved result rather than recalculating it.
            lblOutput.Text = reader.ReadLine 'this was flow calculated from channel with user inputs
            reader.Close() 'close StreamReader
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmChildForm As New frmReferences 'creates variable to new form
        ' The form is shown modeless, with this form as its owner.
        frmChildForm.Show(Me) 'displays new form with focus
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmChildForm As New frmUnitConversion 'creates variable to new form
        frmChildForm.Show(Me) 'displays new form with focus
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe") 'runs windows calculator
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References" & "\Design Coefficient Tables.pdf") 'runs dsign table for user to access
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clearing fires TextChanged, so every flag becomes False. The metric checkbox keeps its
        ' state.
        txtbxTitle.Text = "" 'erases data in users form
        txtbxA.Text = "" 'erases data in users form
        txtbxR.Text = "" 'erases data in users form
        txtbxS.Text = "" 'erases data in users form
        txtbxn.Text = "" 'erases data in users form
        lblOutput.Text = "" 'erases data in users form
    End Sub

#End Region

End Class
