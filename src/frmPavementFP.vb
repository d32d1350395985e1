''' <summary>
''' Estimates frost penetration from a design freezing index typed by the user, using one of several
''' piecewise-linear curves chosen by radio button, and shows the result in inches or, when the
''' metric box is checked, in millimetres. The text box handler parses the index into shared fields
''' on every edit. The Calculate handler reads those fields rather than the text box, so that parse
''' must have run first. Save and Open write and read a five-line text file in the same order, and
''' the stored result is shown as saved rather than recomputed. Other menu items close, print, or
''' open helper windows and the Windows calculator.
''' </summary>
Public Class frmPavementFP

    ''' <summary>
    ''' Holds the code of the checked curve, shared by Save, which builds it, and Open, which
    ''' matches it back to a radio button.
    ''' </summary>
    Dim strInputrbtn As String

    Dim strInputDFI As String
    ''' <summary>
    ''' Set by txtbxDFI_TextChanged and true only when the text parsed as a number; Calculate skips
    ''' every curve when it is false.
    ''' </summary>
    Dim blnInputDFI As Boolean
    ''' <summary>
    ''' Set by the same handler; on a failed parse it is 0.
    ''' </summary>
    Dim dblInputDFI As Double

    ''' <summary>
    ''' Result in inches until the metric step scales it, then formatted into lblOutputFP.
    ''' </summary>
    Dim dblOutputFP As Double

    Dim strMetric As String

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        'Per: TM 1110-3-138 (Aug 1990) - Heavy Construction Dewatering: Design. Appendix B: Frost Penetration - Sandy Gravels and Sands w/ Freeze Index.pdf

        dblOutputFP = 0

        ' If the index did not parse, no curve runs and the label shows 0.00.
        If blnInputDFI = True Then

            If rbtn5per100.Checked = True Then

                ' Each curve is a chain of straight segments whose bases match where they join,
                ' e.g. at 200 the first band gives (200-100)*0.01+18 = 19, the base of the next.
                ' For DFI 300 this curve gives (300-200)*0.035+19 = 22.5.
                If dblInputDFI >= 100 And dblInputDFI <= 200 Then

                    dblOutputFP = ((dblInputDFI - 100) * 0.01) + 18

                ElseIf dblInputDFI > 200 And dblInputDFI <= 400 Then

                    dblOutputFP = ((dblInputDFI - 200) * 0.035) + 19

                ElseIf dblInputDFI > 400 And dblInputDFI <= 1000 Then

                    dblOutputFP = ((dblInputDFI - 400) * 0.031667) + 26

                ElseIf dblInputDFI > 1000 And dblInputDFI <= 2000 Then

                    dblOutputFP = ((dblInputDFI - 1000) * 0.026) + 45

                ElseIf dblInputDFI > 2000 And dblInputDFI <= 3000 Then

                    dblOutputFP = ((dblInputDFI - 2000) * 0.024) + 71

                ElseIf dblInputDFI > 3000 And dblInputDFI <= 4600 Then

                    dblOutputFP = ((dblInputDFI - 3000) * 0.020667) + 95

                End If

            End If

            ' The curve blocks are separate If statements, not ElseIf, so the last checked block
            ' to match sets the value; with no curve checked, or an index below 100 or above a
            ' curve's top band, the result stays 0.
            If rbtn20per100.Checked = True Then

                ' Example: DFI 1500 falls in the fourth band, (1500-1000)*0.023+40 = 51.5.
                If dblInputDFI >= 100 And dblInputDFI <= 200 Then

                    dblOutputFP = ((dblInputDFI - 100) * 0.01) + 15

                ElseIf dblInputDFI > 200 And dblInputDFI <= 400 Then

                    dblOutputFP = ((dblInputDFI - 200) * 0.03) + 16

                ElseIf dblInputDFI > 400 And dblInputDFI <= 1000 Then

                    dblOutputFP = ((dblInputDFI - 400) * 0.03) + 22

                ElseIf dblInputDFI > 1000 And dblInputDFI <= 2000 Then

                    dblOutputFP = ((dblInputDFI - 1000) * 0.023) + 40

                ElseIf dblInputDFI > 2000 And dblInputDFI <= 3000 Then

                    dblOutputFP = ((dblInputDFI - 2000) * 0.019) + 63

                ElseIf dblInputDFI > 3000 And dblInputDFI <= 4600 Then

                    dblOutputFP = ((dblInputDFI - 3000) * 0.015) + 82

                End If
            End If

            If rbtn5per115.Checked = True Then

                ' This curve's first band spans 100 to 400 in one slope: at 400, 300*0.04+18 = 30,
                ' the next base.
                If dblInputDFI >= 100 And dblInputDFI <= 400 Then

                    dblOutputFP = ((dblInputDFI - 100) * 0.04) + 18

                ElseIf dblInputDFI > 400 And dblInputDFI <= 1000 Then

                    dblOutputFP = ((dblInputDFI - 400) * 0.035) + 30

                ElseIf dblInputDFI > 1000 And dblInputDFI <= 2000 Then

                    dblOutputFP = ((dblInputDFI - 1000) * 0.029) + 51

                ElseIf dblInputDFI > 2000 And dblInputDFI <= 3500 Then

                    dblOutputFP = ((dblInputDFI - 2000) * 0.02533) + 80

                ElseIf dblInputDFI > 3500 And dblInputDFI <= 4300 Then

                    ' The top band ends at 4300, lower than the 4600 used by the first two curves.
                    dblOutputFP = ((dblInputDFI - 3500) * 0.0275) + 118

                End If
            End If

            If rbtn15per115.Checked = True Then

                ' The top band reaches 5400, the widest range of all the curves.
                If dblInputDFI >= 100 And dblInputDFI <= 400 Then

                    dblOutputFP = ((dblInputDFI - 100) * 0.04) + 16

                ElseIf dblInputDFI > 400 And dblInputDFI <= 1000 Then

                    dblOutputFP = ((dblInputDFI - 400) * 0.02667) + 28

                ElseIf dblInputDFI > 1000 And dblInputDFI <= 2000 Then

                    dblOutputFP = ((dblInputDFI - 1000) * 0.026) + 44

                ElseIf dblInputDFI > 2000 And dblInputDFI <= 3500 Then

                    dblOutputFP = ((dblInputDFI - 2000) * 0.022667) + 70

                ElseIf dblInputDFI > 3500 And dblInputDFI <= 5400 Then

                    dblOutputFP = ((dblInputDFI - 3500) * 0.018947) + 104

                End If
            End If

            ' Two radio buttons share this single curve.
            If rbtn2per135.Checked = True Or rbtn5per150.Checked = True Then

                If dblInputDFI >= 100 And dblInputDFI <= 400 Then

                    dblOutputFP = ((dblInputDFI - 100) * 0.06) + 18

                ElseIf dblInputDFI > 400 And dblInputDFI <= 700 Then

                    ' Example: DFI 550 gives (550-400)*0.04+36 = 42.
                    dblOutputFP = ((dblInputDFI - 400) * 0.04) + 36

                ElseIf dblInputDFI > 700 And dblInputDFI <= 1000 Then

                    dblOutputFP = ((dblInputDFI - 700) * 0.04) + 48

                ElseIf dblInputDFI > 1000 And dblInputDFI <= 2000 Then

                    dblOutputFP = ((dblInputDFI - 1000) * 0.042) + 60

                ElseIf dblInputDFI > 2000 And dblInputDFI <= 4400 Then

                    dblOutputFP = ((dblInputDFI - 2000) * 0.040833) + 102

                End If
            End If


            ' Bands join smoothly here too, e.g. at 2000 the fourth band gives 1000*0.04+52 = 92,
            ' the last band's base.
            If rbtn7per135.Checked = True Then

                If dblInputDFI >= 100 And dblInputDFI <= 400 Then

                    dblOutputFP = ((dblInputDFI - 100) * 0.05) + 16

                ElseIf dblInputDFI > 400 And dblInputDFI <= 700 Then

                    dblOutputFP = ((dblInputDFI - 400) * 0.036667) + 31

                ElseIf dblInputDFI > 700 And dblInputDFI <= 1000 Then

                    dblOutputFP = ((dblInputDFI - 700) * 0.033333) + 42

                ElseIf dblInputDFI > 1000 And dblInputDFI <= 2000 Then

                    dblOutputFP = ((dblInputDFI - 1000) * 0.04) + 52

                ElseIf dblInputDFI > 2000 And dblInputDFI <= 4400 Then

                    dblOutputFP = ((dblInputDFI - 2000) * 0.031667) + 92

                End If
            End If

            If rbtn2per150.Checked = True Then

                If dblInputDFI >= 100 And dblInputDFI <= 400 Then

                    ' Example: at 400 this band gives 300*0.07+19 = 40, matching the next base.
                    dblOutputFP = ((dblInputDFI - 100) * 0.07) + 19

                ElseIf dblInputDFI > 400 And dblInputDFI <= 700 Then

                    dblOutputFP = ((dblInputDFI - 400) * 0.053333) + 40

                ElseIf dblInputDFI > 700 And dblInputDFI <= 1000 Then

                    dblOutputFP = ((dblInputDFI - 700) * 0.046667) + 56

                ElseIf dblInputDFI > 1000 And dblInputDFI <= 2000 Then

                    dblOutputFP = ((dblInputDFI - 1000) * 0.048) + 70

                ElseIf dblInputDFI > 2000 And dblInputDFI <= 4400 Then

                    dblOutputFP = ((dblInputDFI - 2000) * 0.046667) + 118

                End If
            End If


        End If


        ' Scales inches to millimetres after the curve, so 22.5 becomes 571.5; a 0 result stays 0.
        If cbxMetric.Checked = True Then

            dblOutputFP = dblOutputFP * 25.4

        End If

        ' FormatNumber converts the string back to a number and shows two decimals.
        lblOutputFP.Text = FormatNumber(dblOutputFP.ToString, 2)


    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click

        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click

        ' Prints only the form's client area, without the title bar and border.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click


        ' The file is written only when the dialog returns OK.
        Dim drSave As DialogResult = dlgSave.ShowDialog()
        If drSave = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file, and Finally closes it even if a write throws.
            Dim objWriter As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try

                ' Line order here (title, unit, curve code, index text, result text) must match
                ' the reads in the Open handler.
                objWriter.WriteLine(txtbxTitle.Text)

                If cbxMetric.Checked = True Then
                    objWriter.WriteLine("Metric")
                Else
                    objWriter.WriteLine("English")
                End If

                ' Reset so that an empty line is written when no curve is checked.
                strInputrbtn = ""
                If rbtn5per100.Checked = True Then
                    strInputrbtn = "5per100"
                End If
                If rbtn20per100.Checked = True Then
                    strInputrbtn = "20per100"
                End If
                If rbtn5per115.Checked = True Then
                    strInputrbtn = "5per115"
                End If
                If rbtn15per115.Checked = True Then
                    strInputrbtn = "15per115"
                End If
                If rbtn2per135.Checked = True Then
                    strInputrbtn = "2per135"
                End If
                If rbtn7per135.Checked = True Then
                    strInputrbtn = "7per135"
                End If
                If rbtn2per150.Checked = True Then
                    strInputrbtn = "2per150"
                End If
                If rbtn5per150.Checked = True Then
                    strInputrbtn = "5per150"
                End If

                objWriter.WriteLine(strInputrbtn)


                ' The raw text is saved, not the parsed value, so unparsable input round-trips
                ' unchanged.
                objWriter.WriteLine(txtbxDFI.Text)
                objWriter.WriteLine(lblOutputFP.Text)


            Finally
                objWriter.Close()
            End Try

        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click


        Dim dgropen As DialogResult = dlgOpen.ShowDialog()
        If dgropen = Windows.Forms.DialogResult.OK Then

            Dim objReader As New System.IO.StreamReader(dlgOpen.FileName)

            ' Reads back the five lines in the order the Save handler wrote them.
            txtbxTitle.Text = objReader.ReadLine

            strMetric = objReader.ReadLine

            ' Any text other than exactly "Metric", including a missing line, unchecks the box.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            strInputrbtn = objReader.ReadLine

            ' An unknown or empty code checks nothing and leaves the current radio selection as it
            ' was.
            If strInputrbtn = "5per100" Then
                rbtn5per100.Checked = True
            End If
            If strInputrbtn = "20per100" Then
                rbtn20per100.Checked = True
            End If
            If strInputrbtn = "5per115" Then
                rbtn5per115.Checked = True
            End If
            If strInputrbtn = "15per115" Then
                rbtn15per115.Checked = True
            End If
            If strInputrbtn = "2per135" Then
                rbtn2per135.Checked = True
            End If
            If strInputrbtn = "7per135" Then
                rbtn7per135.Checked = True
            End If
            If strInputrbtn = "2per150" Then
                rbtn2per150.Checked = True
            End If
            If strInputrbtn = "5per150" Then
                rbtn5per150.Checked = True
            End If

            ' Setting the text raises TextChanged, so the parsed index fields are refreshed for
            ' the next calculation.
            txtbxDFI.Text = objReader.ReadLine
            ' The saved result is displayed directly and is not recalculated from the loaded
            ' inputs.
            lblOutputFP.Text = objReader.ReadLine

            objReader.Close()

        End If
    End Sub


    Private Sub txtbxDFI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxDFI.TextChanged
        strInputDFI = txtbxDFI.Text
        ' TryParse uses the current culture and sets dblInputDFI to 0 when parsing fails.
        blnInputDFI = Double.TryParse(strInputDFI, dblInputDFI)
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click

        Dim frmRef As New frmReferences()
        ' Passing Me makes the form the owner of the non-modal reference window.
        frmRef.Show(Me)

    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click

        Dim frmConv As New frmUnitConversion()
        frmConv.Show(Me)

    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click

        ' Starts the calculator from a fixed system path.
        Process.Start("C:\Windows\System32\Calc.exe")

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        txtbxTitle.Text = ""

        rbtn5per100.Checked = False
        rbtn20per100.Checked = False
        rbtn5per115.Checked = False
        rbtn15per115.Checked = False
        rbtn2per135.Checked = False
        rbtn7per135.Checked = False
        rbtn2per150.Checked = False
        rbtn5per150.Checked = False

        ' Emptying the text raises TextChanged, which sets blnInputDFI to false, so Calculate then
        ' shows 0. The metric check box is left unchanged.
        txtbxDFI.Text = ""

        lblOutputFP.Text = ""

    End Sub
End Class
