Imports QlmLicenseLib
Public Class frmArchPipeQ
    'User selects metric or english units (default if not selected = English)

    'User enters the design height of the arch in inches (if metric selected - user enters value in millimeters and it is converted to inches)
    Dim strInputD As String
    Dim blnInputD As Boolean
    Dim dblInputD As Double 'in

    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        Me.strInputD = txtbxD.Text
        ' Runs on every keystroke. Empty or non-numeric text clears the flag and sets the value to
        ' 0.
        Me.blnInputD = Double.TryParse(Me.strInputD, Me.dblInputD)
    End Sub

    'User enters the slope of the pipe in ft/ft (if metric selected - user enters value m/m)
    Dim strInputS As String
    Dim blnInputS As Boolean
    Dim dblInputS As Double 'ft/ft or m/m

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        Me.strInputS = txtbxS.Text
        Me.blnInputS = Double.TryParse(Me.strInputS, Me.dblInputS)
    End Sub

    'User enters Manning's roughness coefficient n (n values may be found in the References menu)
    Dim strInputn As String
    Dim blnInputn As Boolean
    Dim dblInputn As Double

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        Me.strInputn = txtbxn.Text
        Me.blnInputn = Double.TryParse(Me.strInputn, Me.dblInputn)
    End Sub

    ''' <summary>
    ''' Does nothing unless D, B, S and n all parse and a flow state is selected, so earlier output stays on screen.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'If input variables are numbers, proceed with the calculations
        If Me.blnInputD And Me.blnInputB And Me.blnInputn And Me.blnInputS Then
            ' Re-parse the raw text because a metric run converts D and B in place. Without this,
            ' each extra click would shrink them by 0.0394 again. S and n are never converted, so
            ' they need no re-parse.
            Double.TryParse(Me.strInputD, Me.dblInputD)
            Double.TryParse(Me.strInputB, Me.dblInputB)
            'If units are metric, convert variables to english units then calculate
            If cbxMetric.Checked = True Then
                ' 0.03937007874 in per mm, so 1000 mm becomes 39.37 in.
                dblInputD = dblInputD * (0.03937007874)
                dblInputB = dblInputB * (0.03937007874)
            End If

            'Calculate area A and Hydraulic Radius R
            If rbtnFull.Checked = True Then  'Flowing Full
                ' Dividing by 12 turns inches into feet. R is a fraction of the rise D, and A is a
                ' fraction of D × B. For example, flowing full with D = 24 in and B = 36 in gives
                ' R = 0.299 × 2 = 0.598 ft and A = 0.788 × 2 × 3 = 4.728 ft².
                dblInputR = 0.299 * (Me.dblInputD / 12)
                dblInputA = 0.788 * ((Me.dblInputD / 12) * (Me.dblInputB / 12))
            ElseIf rbtnThreeFourths.Checked = True Then  'Flowing 3/4 Full
                dblInputR = 0.364 * (Me.dblInputD / 12)
                dblInputA = 0.662 * ((Me.dblInputD / 12) * (Me.dblInputB / 12))
            ElseIf rbtnHalf.Checked = True Then  'Flowing 1/2 Full
                dblInputR = 0.312 * (Me.dblInputD / 12)
                dblInputA = 0.451 * ((Me.dblInputD / 12) * (Me.dblInputB / 12))
            Else
                Exit Sub
            End If

            'Output flow Q
            dblOutputQ = 1.486 * Me.dblInputA / Me.dblInputn * ((Me.dblInputR) ^ (2 / 3)) * ((Me.dblInputS) ^ (1 / 2))
            ' Q is always computed with the English 1.486 factor, and metric results are converted
            ' afterwards. 1 cfs = 448.83 gpm.
            dblOutputQgpm = dblOutputQ * 448.8311753

            'Convert to metric as needed
            If cbxMetric.Checked = True Then
                ' 0.028316847 m³ per ft³, so 10 cfs becomes 0.283 cms.
                dblOutputQ = dblOutputQ * 0.028316847
                ' 0.0630902 L/s per gpm, times 60, gives L/min. So 1 gpm becomes 3.785 lpm.
                dblOutputQgpm = dblOutputQgpm * 0.0630902 * 60
            End If

            lblOutputCFS.Text = FormatNumber(dblOutputQ.ToString, 3)
            lblOutputGPM.Text = FormatNumber(dblOutputQgpm.ToString, 3)
        End If

    End Sub

    'User inputs the span or width of the arch in inches (if metric selected, convert value from mm to inches)
    Dim strInputB As String
    Dim blnInputB As Boolean
    Dim dblInputB As Double

    Dim dblInputR As Double
    Dim dblInputA As Double
    Dim dblOutputQ As Double
    Dim dblOutputQgpm As Double
    Dim strMetric As String

    Private Sub txtbxB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxB.TextChanged
        Me.strInputB = txtbxB.Text
        Me.blnInputB = Double.TryParse(Me.strInputB, Me.dblInputB)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the whole window, menu and picture included, not just the client area.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeFullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim myStream As System.IO.StreamWriter
        Dim Result As DialogResult = dlgSave.ShowDialog()

        If Result = Windows.Forms.DialogResult.OK Then
            'save all data and output

            myStream = New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                ' Open reads these lines back in this exact order, so any change must be made in both
                ' places.
                myStream.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    myStream.WriteLine("Metric")
                Else
                    myStream.WriteLine("English")
                End If
                If rbtnFull.Checked = True Then
                    myStream.WriteLine("Full")
                ElseIf rbtnThreeFourths.Checked = True Then
                    myStream.WriteLine("ThreeFourths")
                ElseIf rbtnHalf.Checked = True Then
                    myStream.WriteLine("Half")
                Else
                    myStream.WriteLine("") 'no option chosen: the line stays, empty
                End If
                myStream.WriteLine(txtbxD.Text)
                myStream.WriteLine(txtbxB.Text)
                myStream.WriteLine(txtbxS.Text)
                myStream.WriteLine(txtbxn.Text)
                myStream.WriteLine(lblOutputCFS.Text)
                myStream.WriteLine(lblOutputGPM.Text)
            Finally
                myStream.Close()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim myStream As System.IO.StreamReader

        Dim strTypeCircPipe As String

        Dim Result As DialogResult = dlgOpen.ShowDialog()

        If Result = Windows.Forms.DialogResult.OK Then
            'open all data and output

            myStream = New System.IO.StreamReader(dlgOpen.FileName)
            ' Setting each text box fires its TextChanged handler, which refreshes the parsed
            ' values and flags. The outputs are restored as saved text and are not recomputed.
            txtbxTitle.Text = myStream.ReadLine
            strMetric = myStream.ReadLine
            ' Any line other than "Metric", including a missing one, selects English.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            strTypeCircPipe = myStream.ReadLine
            If strTypeCircPipe = "Full" Then
                rbtnFull.Checked = True
            ElseIf strTypeCircPipe = "ThreeFourths" Then
                rbtnThreeFourths.Checked = True
            ElseIf strTypeCircPipe = "Half" Then
                rbtnHalf.Checked = True
            End If
            txtbxD.Text = myStream.ReadLine
            txtbxB.Text = myStream.ReadLine
            txtbxS.Text = myStream.ReadLine
            txtbxn.Text = myStream.ReadLine
            lblOutputCFS.Text = myStream.ReadLine
            lblOutputGPM.Text = myStream.ReadLine
            myStream.Close()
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
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    ''' <summary>
    ''' The units checkbox is left as it is. Blanking the inputs clears their parse flags, so
    ''' Calculate does nothing until new values are entered.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'clear all input and output data
        txtbxTitle.Text = ""
        rbtnFull.Checked = False
        rbtnThreeFourths.Checked = False
        rbtnHalf.Checked = False
        txtbxD.Text = ""
        txtbxB.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""
        lblOutputCFS.Text = ""
        lblOutputGPM.Text = ""
    End Sub
End Class
