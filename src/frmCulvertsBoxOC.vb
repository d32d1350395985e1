''' <summary>
''' Computes a head value from five numeric inputs (Ke, D, n, Q, L) entered in text boxes, with an
''' optional unit toggle, and shows it to three decimals. Each text box's TextChanged handler parses
''' its text into a value field and a success flag, and the Calc button reads those fields rather
''' than the boxes. Menu items save and reopen all inputs and the displayed result as a plain text
''' file with a fixed line order, print the form's client area, open helper forms, and launch
''' external files. Clearing or loading sets the box texts, and these TextChanged handlers then
''' refresh the parsed fields.
''' </summary>
Public Class frmCulvertsBoxOC

    ''' <summary>
    ''' Each input has three fields: the raw text, whether Double.TryParse succeeded, and the parsed
    ''' value. Values are refreshed only when the box's TextChanged event fires, so an untouched box
    ''' leaves its flag False.
    ''' </summary>
    Dim strInputKe As String
    Dim blnInputKe As Boolean
    Dim dblInputKe As Double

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

    ''' <summary>
    ''' The last computed head, kept after any unit scaling so that it matches the label.
    ''' </summary>
    Dim dblOutputH As Double

    ''' <summary>
    ''' The unit line read from an opened file. Only the exact text "Metric" checks the unit box.
    ''' </summary>
    Dim strMetric As String


    ''' <summary>
    ''' A failed parse sets the flag False, which blocks Calc until the text parses again.
    ''' </summary>
    Private Sub txtbxKe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxKe.TextChanged
        strInputKe = txtbxKe.Text
        blnInputKe = Double.TryParse(strInputKe, dblInputKe)
    End Sub

    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    Private Sub txtbxQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxQ.TextChanged
        strInputQ = txtbxQ.Text
        blnInputQ = Double.TryParse(strInputQ, dblInputQ)
    End Sub

    Private Sub txtbxL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxL.TextChanged
        strInputL = txtbxL.Text
        blnInputL = Double.TryParse(strInputL, dblInputL)
    End Sub


    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' All five flags must be True. Otherwise the click does nothing and the label keeps its
        ' old text.
        If blnInputKe = True And blnInputD = True And blnInputn = True And blnInputQ = True And blnInputL = True Then
            Dim dblD As Double = dblInputD
            Dim dblL As Double = dblInputL
            Dim dblQ As Double = dblInputQ
            ' D, L and Q are scaled into local copies so that the parsed fields stay in the units
            ' the user typed. Ke and n are unitless and are used as entered.
            If cbxMetric.Checked = True Then
                dblD = dblD * 3.280839895
                dblL = dblL * 3.280839895
                dblQ = dblQ * 35.314666213
            End If

            ' The head is computed as (1.555(1+Ke)/D^4 + 287.64·n²·L/D^(16/3))·(Q/10)². For
            ' example, with Ke=0.5, n=0, D=1 and Q=10, the first term is 2.3325, the second is 0
            ' and the factor is 1, so the label shows 2.333.
            dblOutputH = (((1.555 * (1 + dblInputKe)) / (dblD ^ 4)) + ((287.64 * (dblInputn ^ 2) * dblL) / (dblD ^ (16 / 3)))) * ((dblQ / 10) ^ 2)
            ' The result is scaled back so that metric input gives metric output.
            If cbxMetric.Checked = True Then
                dblOutputH = dblOutputH * 0.3048
            End If
            lblOutputH.Text = FormatNumber(dblOutputH.ToString, 3)
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As DialogResult = dlgSave.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            ' The False argument overwrites an existing file. The line order here (title, unit
            ' word, Ke, D, n, L, Q, result) must match the reads in the open handler.
            Dim writer As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                writer.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    writer.WriteLine("Metric")
                Else
                    writer.WriteLine("English")
                End If
                writer.WriteLine(txtbxKe.Text)
                writer.WriteLine(txtbxD.Text)
                writer.WriteLine(txtbxn.Text)
                writer.WriteLine(txtbxL.Text)
                writer.WriteLine(txtbxQ.Text)
                writer.WriteLine(lblOutputH.Text)
            Finally
                ' The Finally block closes the writer even if a write throws.
                writer.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As DialogResult = dlgOpen.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            ' Lines are read back in the same order they were saved. Setting each box's Text fires
            ' its TextChanged handler, so the parsed fields are ready for Calc without retyping.
            Dim reader As New System.IO.StreamReader(dlgOpen.FileName)
            txtbxTitle.Text = reader.ReadLine()
            strMetric = reader.ReadLine()
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            txtbxKe.Text = reader.ReadLine()
            txtbxD.Text = reader.ReadLine()
            txtbxn.Text = reader.ReadLine()
            txtbxL.Text = reader.ReadLine()
            txtbxQ.Text = reader.ReadLine()
            ' The saved result goes straight to the label without being recomputed.
            lblOutputH.Text = reader.ReadLine()
            reader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmRef As New frmReferences
        frmRef.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim UnitConversions As New frmUnitConversion
        UnitConversions.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts an external program or document at a fixed path through the shell.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    ''' <summary>
    ''' An empty string fails TryParse, so clearing a box that had text resets its flag and disables
    ''' Calc until new input arrives.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        txtbxTitle.Text = ""
        txtbxKe.Text = ""
        txtbxD.Text = ""
        txtbxn.Text = ""
        txtbxL.Text = ""
        txtbxQ.Text = ""
        lblOutputH.Text = ""

    End Sub

End Class
