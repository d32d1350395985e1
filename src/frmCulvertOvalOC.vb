Option Explicit On

Public Class frmCulvertOvalOC

    ''' <summary>
    ''' Each input keeps its raw text, whether it parsed, and the parsed value.
    ''' </summary>
    Dim strInputKe As String
    Dim blnInputKe As Boolean
    Dim dblInputKe As Double

    Dim strInputB As String
    Dim blnInputB As Boolean
    Dim dblInputB As Double

    Dim strInputD As String
    Dim blnInputD As Boolean
    Dim dblInputD As Double

    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double

    Dim strInputQ As String
    Dim blnInputQ As Boolean
    Dim dblInputQ As Double

    Dim strInputL As String
    Dim blnInputL As Boolean
    Dim dblInputL As Double

    Dim dblOutputH As Double

    Dim strMetric As String


    ''' <summary>
    ''' On failure TryParse sets the value to 0 and the flag to False. Parsing follows the current
    ''' culture's number format. The other input handlers work the same way.
    ''' </summary>
    Private Sub txtbxKe_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxKe.TextChanged
        'take text from input box and assign variable
        strInputKe = txtbxKe.Text

        'convert the string to a double and assign variable
        blnInputKe = Double.TryParse(CStr(strInputKe), dblInputKe)

    End Sub

    Private Sub txtbxD_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxD.TextChanged
        'take text from input box and assign variable
        strInputD = txtbxD.Text

        'convert the string to a double and assign variable
        blnInputD = Double.TryParse(CStr(strInputD), dblInputD)

    End Sub

    Private Sub txtbxn_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxn.TextChanged
        'take text from input box and assign variable
        strInputn = txtbxn.Text

        'convert the string to a double and assign variable
        blnInputn = Double.TryParse(CStr(strInputn), dblInputn)

    End Sub

    Private Sub txtbxQ_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxQ.TextChanged
        'take text from input box and assign variable
        strInputQ = txtbxQ.Text

        'convert the string to a double and assign variable
        blnInputQ = Double.TryParse(CStr(strInputQ), dblInputQ)

    End Sub

    Private Sub txtbxL_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxL.TextChanged
        'take text from input box and assign variable
        strInputL = txtbxL.Text

        'convert the string to a double and assign variable
        blnInputL = Double.TryParse(CStr(strInputL), dblInputL)

    End Sub

    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click

        ' If any input is blank or unparseable, nothing is calculated and the previous result
        ' stays on screen.
        If blnInputKe And _
            blnInputB And _
            blnInputD And _
            blnInputn And _
            blnInputQ And _
            blnInputL Then

            'Work on copies so repeated calculations do not convert the inputs again
            Dim dblB As Double = dblInputB
            Dim dblD As Double = dblInputD
            Dim dblL As Double = dblInputL
            Dim dblQ As Double = dblInputQ

            'Make sure all values are entered in english units
            'convert from metric to english if necessary
            'Convert from m to ft
            'Convert m^3/s to ft^3/sec
            If cbxMetric.Checked = True Then
                ' The formula's constants assume feet and cubic feet per second, so lengths go
                ' from m to ft (1 m = 3.280839895 ft) and Q from m³/s to cfs (1 m³/s =
                ' 35.314666213 cfs). Ke and n have no units and stay as entered.
                dblB *= 3.280839895
                dblD *= 3.280839895
                dblL *= 3.280839895
                dblQ *= 35.314666213
            Else

            End If


            'Find lower head for unsubmerged using pg 14 of book
            'H = ((2.364(1+Ke)/(BD)^2) + (334.0n^2L)/(BD)^2(D^(4/3)))(Q/10)^2

            dblOutputH = ((2.364 * (1 + dblInputKe)) / (dblB * dblD) ^ 2 + _
                         ((334 * (dblInputn ^ 2) * dblL) / (dblB * dblD) ^ 2) / (dblD ^ (4 / 3))) * ((dblQ / 10) ^ 2)


            'convert to metric if necessary
            'Convert ft to m

            If cbxMetric.Checked = True Then
                ' H is in feet here. Example: Ke 0.5, B 2, D 1, n 0.012, L 100, Q 10 gives 0.8865
                ' + 1.2024 = 2.089 ft. A B or D of zero is not rejected; Double division then
                ' gives Infinity or NaN, not an exception.
                dblOutputH *= 0.3048
            Else

            End If

            ' Shows three decimals, e.g. 2.089; the save file stores this formatted text, not the
            ' full value.
            lblOutputH.Text = FormatNumber(dblOutputH.ToString, 3)

        Else

        End If


    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' ClientAreaOnly prints the form contents without the title bar and border.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' This code can be used to print the form.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    ''' <summary>
    ''' The file holds one value per line: title, unit flag, Ke, B, D, n, L, Q, H. Load reads them
    ''' in the same order, so change both together.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult
        Dim strWriter As System.IO.StreamWriter
        Dim strFileName As String

        dlgResult = dlgSave.ShowDialog

        If dlgResult = System.Windows.Forms.DialogResult.OK Then

            strFileName = dlgSave.FileName

            'Open file to write to
            strWriter = New System.IO.StreamWriter(strFileName, False)
            Try

                'Write contents of text box to file that is being created
                strWriter.WriteLine(txtbxTitle.Text)

                ' Load only checks for the exact text "Metric"; any other second line is read as
                ' English.
                If cbxMetric.Checked = True Then
                    strWriter.WriteLine("Metric")
                Else
                    strWriter.WriteLine("English")
                End If

                strWriter.WriteLine(txtbxKe.Text)
                strWriter.WriteLine(txtbxB.Text)
                strWriter.WriteLine(txtbxD.Text)
                strWriter.WriteLine(txtbxn.Text)
                strWriter.WriteLine(txtbxL.Text)
                strWriter.WriteLine(txtbxQ.Text)
                strWriter.WriteLine(lblOutputH.Text)

            Finally
                'Close file
                strWriter.Close()
            End Try
        Else
            'Do Nothing.
        End If
    End Sub

    ''' <summary>
    ''' Setting each box's Text fires its TextChanged handler, which parses the value, so Calculate
    ''' works right after a load. If the file has fewer lines, ReadLine returns Nothing and the
    ''' remaining boxes end up empty.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult
        Dim strReader As System.IO.StreamReader
        Dim strFileName As String

        dlgResult = dlgOpen.ShowDialog

        If dlgResult = System.Windows.Forms.DialogResult.OK Then

            strFileName = dlgOpen.FileName

            'Open file to read from
            strReader = New System.IO.StreamReader(strFileName)

            'Take contents of file being read in and assign to text box
            'If reading in numeric variables, use a variable and assign data type
            txtbxTitle.Text = strReader.ReadLine()

            strMetric = strReader.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            txtbxKe.Text = strReader.ReadLine()
            txtbxB.Text = strReader.ReadLine()
            txtbxD.Text = strReader.ReadLine()
            txtbxn.Text = strReader.ReadLine()
            txtbxL.Text = strReader.ReadLine()
            txtbxQ.Text = strReader.ReadLine()
            ' The saved result is shown as stored, not recalculated.
            lblOutputH.Text = strReader.ReadLine()

            'Close file
            strReader.Close()
        Else
            'Do Nothing.
        End If
    End Sub

    Private Sub txtbxB_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtbxB.TextChanged
        'take text from input box and assign variable
        strInputB = txtbxB.Text

        'convert the string to a double and assign variable
        blnInputB = Double.TryParse(CStr(strInputB), dblInputB)
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        'Open references form for assistance
        Dim frmNew As New frmReferences
        frmNew.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'Open a form that has different types of conversions
        Dim frmConv As New frmUnitConversion
        frmConv.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'Open windows calculator
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        'Open pdf of design coefficient tables
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    ''' <summary>
    ''' Emptying the boxes makes each TextChanged parse fail, so Calculate does nothing until all
    ''' six are filled again. The Metric check box is left as it was.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnClear.Click
        'Clears all text boxes
        txtbxTitle.Text = ""
        txtbxKe.Text = ""
        txtbxB.Text = ""
        txtbxD.Text = ""
        txtbxn.Text = ""
        txtbxL.Text = ""
        txtbxQ.Text = ""
        lblOutputH.Text = ""

    End Sub
End Class
