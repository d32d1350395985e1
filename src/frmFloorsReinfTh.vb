Public Class frmFloorsReinfTh
    'Percentage of steel reinforcement for slabs on grade without reinforcement
    'ACI 360R-92 Figure 5-4

    'Option for one and two way reinforcement

    'Declarations for enumeration of h, thickness of slab
    Dim strInputh As String
    ''' <summary>
    ''' This is only set by txtbxh_TextChanged, so Calculate does nothing while the box is empty or
    ''' not a number.
    ''' </summary>
    Dim blnInputh As Boolean
    Dim dblInputh As Double

    Dim dblOutputS As Double

    Dim strMetric As String   'For use in printing or saving to a file

    Private Sub btnCalculate_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Formulas come from Figure 5-4 of ACI Report 360R, Pg. 19
        If blnInputh = True Then
            Dim dblh As Double = dblInputh
            'Convert thickness to inches if necessary
            If cbxMetric.Checked = True Then
                ' Millimetres are converted to inches because the formulas below use inches, e.g.
                ' 254 mm × 0.03937 = 10 in.
                dblh = dblh * 0.03937007874
            End If
            'Normal range for residential
            If dblh >= 7 And dblh <= 13 Then
                'One way reinforcement

                If btnOne.Checked = True Then
                    ' For a 10 in slab: (10 - 7) × 0.1 + 0.08 = 0.38 %.
                    dblOutputS = (dblh - 7) * 0.1 + 0.08
                    lblOutput.Text = FormatNumber(dblOutputS.ToString, 2)
                End If
            End If

            'Two way reinforcement equation is only good for thicknesses 8 through 13
            If dblh >= 8 And dblh <= 13 Then
                'Two way reinforcement
                If btnTwo.Checked = True Then
                    ' For a 10 in slab: (13 - 10) × 0.2 + 0.13 = 0.73 %.
                    dblOutputS = (13 - dblh) * 0.2 + 0.13
                    lblOutput.Text = FormatNumber(dblOutputS.ToString, 2)
                End If
            End If

            'Trap for out of range thicknesses
            If dblh > 13 Or dblh < 7 Or (btnTwo.Checked = True And dblh < 8) Then
                ' This check runs last, so it replaces any result for thicknesses outside 7 to 13
                ' inches whichever button is chosen.
                lblOutput.Text = "h value out of range"
            End If


        End If
    End Sub

    'Enter and check value of h, thickness of slab
    Private Sub txtbxh_TextChanged(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles txtbxh.TextChanged
        'The strInputh = textbox value
        'The blnInputh = whether strInputh is a number
        strInputh = txtbxh.Text
        'Convert string to double
        blnInputh = Double.TryParse(strInputh, dblInputh)
    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' ClientAreaOnly prints the form's contents without its title bar and borders.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Saves .txt file
        Dim dr As DialogResult
        dr = dlgSave.ShowDialog()

        If dr = Windows.Forms.DialogResult.OK Then
            ' False overwrites an existing file. Open reads the lines back in this order: title,
            ' units, button, h, result.
            Dim strmWrite As New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                strmWrite.WriteLine(txtbxTitle.Text)

                'Boolean: True = checked
                If cbxMetric.Checked = True Then
                    strmWrite.WriteLine("Metric")
                Else 'If box not checked
                    strmWrite.WriteLine("English")
                End If

                'Saving radio buttons
                If btnOne.Checked = True Then
                    strmWrite.WriteLine("One")
                ElseIf btnTwo.Checked = True Then
                    strmWrite.WriteLine("Two")
                Else
                    strmWrite.WriteLine("") 'no option chosen: the line stays, empty
                End If


                strmWrite.WriteLine(txtbxh.Text)
                strmWrite.WriteLine(lblOutput.Text)

            Finally
                strmWrite.Close()
            End Try

        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Opens .txt file
        Dim dr As DialogResult
        Dim strRead As String

        dr = dlgOpen.ShowDialog()

        If dr = Windows.Forms.DialogResult.OK Then
            Dim strmRead As New System.IO.StreamReader(dlgOpen.FileName)

            txtbxTitle.Text = strmRead.ReadLine
            strMetric = strmRead.ReadLine
            If strMetric = "Metric" Then
                ' Any line other than "Metric" is read as English units.
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If

            'Input radio buttons
            strRead = strmRead.ReadLine
            ' If the line is neither "One" nor "Two", the buttons keep their current state.
            If strRead = "One" Then
                btnOne.Checked = True
            ElseIf strRead = "Two" Then
                btnTwo.Checked = True
            End If


            ' Setting the text raises TextChanged, which parses h again, so Calculate works on the
            ' reopened value without retyping it.
            txtbxh.Text = strmRead.ReadLine
            ' The saved result is shown as stored, not recalculated from the inputs.
            lblOutput.Text = strmRead.ReadLine
            strmRead.Close()

        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                 ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReference As New frmReferences
        frmReference.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                   ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmConversion As New frmUnitConversion
        frmConversion.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, _
                                                  ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub


    Private Sub btnClear_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear input fields
        txtbxTitle.Text = ""
        btnOne.Checked = False
        btnTwo.Checked = False
        ' This raises TextChanged, which sets blnInputh to False until a new number is entered.
        txtbxh.Text = ""

        'Clear output
        lblOutput.Text = ""
    End Sub

End Class
