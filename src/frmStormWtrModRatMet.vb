' Computes runoff discharge Q = C × (I − F) × A from four text boxes, either in English units or,
' when the metric box is checked, by converting metric inputs to English units, computing, and
' converting the result back. Each input box's TextChanged handler re-parses its text into a
' shared double and a success flag. The Calculate button reads only those fields, never the boxes
' directly. The save and open menu items write and read a seven-line text file in one fixed order,
' and loading text into the boxes fires the same parse handlers.
Imports System.IO
Public Class frmStormWtrModRatMet

    ''' <summary>
    ''' Each input keeps three fields: the raw text, whether it parsed as a Double, and the parsed
    ''' value; the flags gate the calculation.
    ''' </summary>
    Dim strInputC As String
    Dim blnInputC As Boolean
    Dim dblInputC As Double
    Dim strInputI As String
    Dim blnInputI As Boolean
    Dim dblInputI As Double
    Dim strInputF As String
    Dim blnInputF As Boolean
    Dim dblInputF As Double
    Dim strInputA As String
    Dim blnInputA As Boolean
    Dim dblInputA As Double
    Dim dblOutputQ As Double
    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' If any input is blank or unparseable the handler does nothing, so the label keeps
        ' whatever result it showed before.
        If blnInputC = True And blnInputI = True And blnInputF = True And blnInputA = True Then
            ' Working on local copies leaves the parsed fields in the units the user typed, so
            ' pressing Calculate again does not convert them a second time.
            Dim dblI As Double = dblInputI
            Dim dblF As Double = dblInputF
            Dim dblA As Double = dblInputA
            If cbxMetric.Checked = True Then
                dblI = dblI * 0.03937007874       'Convert rainfall intensity I from mm/hr to in/hr
                dblF = dblF * 0.03937007874       'Convert infiltration rate F from mm/hr to in/hr
                dblA = dblA * 2.471               'Convert drainage area A from ha to ac
            End If
            dblOutputQ = dblInputC * (dblI - dblF) * dblA
            If cbxMetric.Checked = True Then
                dblOutputQ = dblOutputQ * 0.028316847       'Convert output for runoff discharge from ft^3/sec to m^3/sec
            End If
            ' Shows three decimal places, so 7.5 appears as 7.500.
            lblOutput.Text = FormatNumber(dblOutputQ.ToString, 3)
        End If
    End Sub

    Private Sub txtbxC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxC.TextChanged
        strInputC = txtbxC.Text
        blnInputC = Double.TryParse(strInputC, dblInputC)
    End Sub

    Private Sub txtbxI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxI.TextChanged
        strInputI = txtbxI.Text
        blnInputI = Double.TryParse(strInputI, dblInputI)
    End Sub

    Private Sub txtbxA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxA.TextChanged
        strInputA = txtbxA.Text
        blnInputA = Double.TryParse(strInputA, dblInputA)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As DialogResult = dlgSave.ShowDialog()

        If result = DialogResult.OK Then
            ' Passing False overwrites any existing file. Lines go out as title, unit flag, C, I,
            ' F, A and output, and the open handler reads them back in exactly this order, so both
            ' handlers must change together.
            Dim objStream As New StreamWriter(dlgSave.FileName, False)
            Try

                objStream.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    objStream.WriteLine("Metric")
                Else
                    objStream.WriteLine("English")
                End If
                objStream.WriteLine(txtbxC.Text)
                objStream.WriteLine(txtbxI.Text)
                objStream.WriteLine(txtbxF.Text)
                objStream.WriteLine(txtbxA.Text)
                objStream.WriteLine(lblOutput.Text)

            Finally
                ' Closing in Finally flushes and releases the file even if a write throws.
                objStream.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As DialogResult = dlgOpen.ShowDialog

        If result = DialogResult.OK Then
            Dim objStream As New StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = objStream.ReadLine
            strMetric = objStream.ReadLine
            ' Any second line other than exactly "Metric" leaves the form in English units.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            ' Assigning each box fires its TextChanged handler, so the parsed values and flags
            ' match the loaded text. The output label is restored as the saved text and is not
            ' recomputed.
            txtbxC.Text = objStream.ReadLine
            txtbxI.Text = objStream.ReadLine
            txtbxF.Text = objStream.ReadLine
            txtbxA.Text = objStream.ReadLine
            lblOutput.Text = objStream.ReadLine

            objStream.Close()
        End If
    End Sub

    Private Sub txtbxF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxF.TextChanged
        strInputF = txtbxF.Text
        blnInputF = Double.TryParse(strInputF, dblInputF)
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim f As frmReferences
        f = New frmReferences
        f.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim f As frmUnitConversion
        f = New frmUnitConversion
        f.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the boxes fires their handlers, and TryParse fails on empty text. This clears
        ' the flags, so Calculate does nothing until new values are typed.
        txtbxTitle.Text = ""
        txtbxC.Text = ""
        txtbxI.Text = ""
        txtbxF.Text = ""
        txtbxA.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
