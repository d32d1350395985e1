''' <summary>
''' Computes a headwater value from six numeric inputs, and lets the user save, reload, print and
''' clear them. Each text box parses its text on every change into a cached string, a success flag
''' and a double, and the Calc button reads only those cached fields. Metric input is converted to
''' English units before the formula runs, and the result is converted back to meters. Save and Open
''' share one nine-line layout: the title, a unit flag, the six inputs in A, Q, S, D, c, Y order,
''' then the displayed result.
''' </summary>
Public Class frmCulvertsICSubmerged

    ''' <summary>
    ''' Each row holds one input's raw text, whether Double.TryParse succeeded, and the parsed
    ''' value, which TryParse sets to 0 when parsing fails.
    ''' </summary>
    Dim strInputA As String, blnInputA As Boolean, dblInputA As Double
    Dim strInputQ As String, blnInputQ As Boolean, dblInputQ As Double
    Dim strInputS As String, blnInputS As Boolean, dblInputS As Double
    Dim strInputD As String, blnInputD As Boolean, dblInputD As Double
    Dim strInputc As String, blnInputc As Boolean, dblInputc As Double
    Dim strInputY As String, blnInputY As Boolean, dblInputY As Double
    Dim dblOutputHW As Double

    ''' <summary>
    ''' Unit flag read from the second line of an opened file; only the exact text "Metric" turns
    ''' the metric box on.
    ''' </summary>
    Dim strMetric As String

    Private Sub txtbxA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxA.TextChanged
        strInputA = txtbxA.Text
        ' Setting Text from Open or Clear also raises this event, so the cached value follows
        ' loaded files, and an empty box sets the flag to False.
        blnInputA = Double.TryParse(strInputA, dblInputA)
    End Sub

    Private Sub txtbxQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxQ.TextChanged
        strInputQ = txtbxQ.Text
        blnInputQ = Double.TryParse(strInputQ, dblInputQ)
    End Sub

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub

    Private Sub txtbxc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxc.TextChanged
        strInputc = txtbxc.Text
        blnInputc = Double.TryParse(strInputc, dblInputc)
    End Sub

    Private Sub txtbxY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxY.TextChanged
        strInputY = txtbxY.Text
        blnInputY = Double.TryParse(strInputY, dblInputY)
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        ' Nothing is calculated, and the label keeps its old text, unless all six boxes parsed.
        If blnInputA AndAlso blnInputQ AndAlso blnInputS AndAlso blnInputD AndAlso blnInputc AndAlso blnInputY Then
            Dim dblD As Double = dblInputD
            Dim dblA As Double = dblInputA
            Dim dblQ As Double = dblInputQ
            ' Only D, A and Q are converted, from meters, square meters and cubic meters per
            ' second to feet, square feet and cubic feet per second; c, Y and S are used as
            ' entered.
            If cbxMetric.Checked = True Then
                dblD = dblD * 3.280839895
                dblA = dblA * 10.763910417
                dblQ = dblQ * 35.314666213 ' correct to english units
            End If
            'calculate head loss
            dblOutputHW = dblD * dblInputc * (dblQ / (dblA * (dblD ^ 0.5))) ^ 2 + _
                          dblD * dblInputY - dblD * 0.5 * dblInputS


            ' Example: with D=4, c=0.04, Q=100, A=12.57, Y=0.67 and S=0.01, Q/(A·√D) is about
            ' 3.98, and its square times D·c is about 2.53. Adding D·Y=2.68 and subtracting
            ' 0.5·D·S=0.02 gives HW of about 5.19 feet, which metric mode then multiplies by
            ' 0.3048.
            If cbxMetric.Checked = True Then
                dblOutputHW = dblOutputHW * 0.3048 ' convert feet to meters
            End If
            ' FormatNumber rounds to three decimals, so 5.1946 is shown as 5.195.
            lblOutputHW.Text = FormatNumber(dblOutputHW.ToString, 3)
        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints only the form's client area, without its title bar or border.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As New DialogResult
        result = dlgSave.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file, and the Finally block closes the writer even if
            ' a write throws.
            Dim FileWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                FileWriter.WriteLine(txtbxTitle.Text)

                If cbxMetric.Checked = True Then
                    FileWriter.WriteLine("Metric")
                Else
                    FileWriter.WriteLine("English")
                End If

                FileWriter.WriteLine(txtbxA.Text)
                FileWriter.WriteLine(txtbxQ.Text)
                FileWriter.WriteLine(txtbxS.Text)
                FileWriter.WriteLine(txtbxD.Text)
                FileWriter.WriteLine(txtbxc.Text)
                FileWriter.WriteLine(txtbxY.Text)
                ' The label is saved as displayed text, so it can disagree with the inputs if they
                ' were edited after the last Calc.
                FileWriter.WriteLine(lblOutputHW.Text)


            Finally
                FileWriter.Close()
            End Try


        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As New DialogResult
        result = dlgOpen.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then

            Dim FileReader As New System.IO.StreamReader(dlgOpen.FileName)

            ' Lines are read back in the order Save writes them; ReadLine returns Nothing past the
            ' end of a short file, which leaves the later boxes empty.
            txtbxTitle.Text = FileReader.ReadLine

            strMetric = FileReader.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            txtbxA.Text = FileReader.ReadLine
            txtbxQ.Text = FileReader.ReadLine
            txtbxS.Text = FileReader.ReadLine
            txtbxD.Text = FileReader.ReadLine
            txtbxc.Text = FileReader.ReadLine
            txtbxY.Text = FileReader.ReadLine
            ' The saved result is restored as text, without recalculating.
            lblOutputHW.Text = FileReader.ReadLine


            FileReader.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frm As New frmReferences

        ' Show with an owner opens the form modelessly and keeps it above this one.
        frm.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frm As New frmUnitConversion

        frm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Clearing the boxes fires their TextChanged handlers, which set every parse flag to
        ' False, so Calc does nothing until new values are typed.
        txtbxTitle.Text = ""
        txtbxA.Text = ""
        txtbxQ.Text = ""
        txtbxS.Text = ""
        txtbxD.Text = ""
        txtbxc.Text = ""
        txtbxY.Text = ""
        lblOutputHW.Text = ""
    End Sub
End Class
