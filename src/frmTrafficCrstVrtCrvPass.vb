' Computes a crest vertical curve length LC from two grades and a sight distance S, and also
' saves, loads, prints and clears the form. Each TextChanged handler parses its box into a Double
' and a success flag held in class fields. The Calculate button reads only those fields, so every
' box must hold parseable text before a result appears. Files hold seven lines in a fixed order
' that the load and save handlers share.
Imports Microsoft.VisualBasic.PowerPacks.Printing
Public Class frmTrafficCrstVrtCrvPass

    'Global variable declarations
    Dim strInputG1 As String
    ''' <summary>
    ''' Each flag is True only while its box parses as a Double; after a failed parse the matching
    ''' Double holds 0.
    ''' </summary>
    Dim blnInputG1 As Boolean
    Dim dblInputG1 As Double
    Dim strInputG2 As String
    Dim blnInputG2 As Boolean
    Dim dblInputG2 As Double
    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double

    ''' <summary>
    ''' These are the lengths for the LC &gt; S and LC &lt; S cases. Both are computed on each
    ''' click, and the comparisons with S pick which one is shown.
    ''' </summary>
    Dim dblOutputLC1 As Double
    Dim dblOutputLC2 As Double

    Dim strMetric As String
    'button and text boxe functions
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Unless all three flags are set, nothing changes, so the labels keep their last text.
        If blnInputG1 = True And blnInputG2 = True And blnInputS = True Then
            Dim dblS As Double = dblInputS 'working copy of S, in feet
            Dim dblLCUnit As Double = 1 'feet per shown unit of LC
            If cbxMetric.Checked = True Then
                ' The formulas work in feet, so S = 300 m becomes about 984.25 ft; the shown LC is
                ' scaled back to metres by 0.3048.
                dblS *= 3.280839895 'convert to feet
                dblLCUnit = 0.3048 'LC is shown in metres
            End If
            ' With G1 = 2, G2 = -2 and S = 1000 ft, LC1 = 4 × 1,000,000 / 3093 ≈ 1293.24, which
            ' exceeds S. LC2 = 2000 - 773.25 = 1226.75 is not at or below S, so 1293.24 is shown.
            dblOutputLC1 = (dblInputG1 - dblInputG2) * dblS ^ 2 / 3093
            dblOutputLC2 = 2 * dblS - 3093 / (dblInputG1 - dblInputG2)
            If dblOutputLC1 > dblS Then
                lblOutputLC.Text = "LC > S"
                lblOutput.Text = FormatNumber((dblOutputLC1 * dblLCUnit).ToString, 2)
            End If
            ' With the same grades and S = 500, LC1 ≈ 323.31 fails the first test and LC2 = 226.75
            ' passes this one. This test runs after the first, so if both held, this case's text
            ' would be the one left.
            If dblOutputLC2 <= dblS Then
                lblOutputLC.Text = "LC < S"
                lblOutput.Text = FormatNumber((dblOutputLC2 * dblLCUnit).ToString, 2)
            End If
        End If
    End Sub

    Private Sub txtbxG1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxG1.TextChanged
        ' This also runs when the load or clear handlers set the text, so those paths refresh the
        ' flag that Calculate checks.
        strInputG1 = txtbxG1.Text
        blnInputG1 = Double.TryParse(strInputG1, dblInputG1)
    End Sub

    Private Sub txtbxG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxG2.TextChanged
        strInputG2 = txtbxG2.Text
        blnInputG2 = Double.TryParse(strInputG2, dblInputG2)
    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim dlgResult As DialogResult
        dlgResult = dlgOpen.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then

            Dim srmReader As New System.IO.StreamReader(dlgOpen.FileName)

            ' Lines are read in the order the save handler writes them. Any second line other than
            ' "Metric" leaves the box unchecked. The two result lines are shown as stored, not
            ' recalculated.
            txtbxTitle.Text = srmReader.ReadLine
            strMetric = srmReader.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxG1.Text = srmReader.ReadLine
            txtbxG2.Text = srmReader.ReadLine
            txtbxS.Text = srmReader.ReadLine
            lblOutputLC.Text = srmReader.ReadLine
            lblOutput.Text = srmReader.ReadLine

            srmReader.Close()
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim dlgResult As DialogResult
        dlgResult = dlgSave.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            ' False overwrites an existing file, and the Finally block closes the writer even if a
            ' write throws.
            Dim srmWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                srmWriter.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    srmWriter.WriteLine("Metric")
                Else
                    srmWriter.WriteLine("English")
                End If

                srmWriter.WriteLine(txtbxG1.Text)
                srmWriter.WriteLine(txtbxG2.Text)
                srmWriter.WriteLine(txtbxS.Text)
                srmWriter.WriteLine(lblOutputLC.Text)
                srmWriter.WriteLine(lblOutput.Text)

            Finally
                srmWriter.Close()
            End Try
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReferences As New frmReferences
        frmReferences.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmUnitConversion As New frmUnitConversion
        frmUnitConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Emptying the boxes fires their TextChanged handlers, so the flags turn False and
        ' Calculate does nothing until new values are typed.
        txtbxTitle.Text = ""
        txtbxG1.Text = ""
        txtbxG2.Text = ""
        txtbxS.Text = ""
        lblOutputLC.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
