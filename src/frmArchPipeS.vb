''' <summary>
''' Computes the slope S an arch pipe needs to carry flow Q by solving Manning's equation, using
''' rise D, span B, roughness n and a flow depth of full, three-fourths or half. Each input box's
''' TextChanged handler parses its text into shared fields, and the Calculate click uses the parse
''' flags as its gate before converting metric input and deriving R and A. The save and open
''' handlers write and read the same eight lines in a fixed order. Other menu handlers print or
''' close the form, or open helper forms and external files.
''' </summary>
Public Class frmArchPipeS

    ''' <summary>
    ''' Each input has three fields: its raw text, whether that text parsed as a Double, and the
    ''' parsed value. Its TextChanged handler refreshes all three.
    ''' </summary>
    Private strInputD As String
    Private blnInputD As Boolean
    Private dblInputD As Double

    Private strInputQ As String
    Private blnInputQ As Boolean
    Private dblInputQ As Double

    Private strInputn As String
    Private blnInputn As Boolean
    Private dblInputn As Double

    Private strInputB As String
    Private blnInputB As Boolean
    Private dblInputB As Double

    ''' <summary>
    ''' Hydraulic radius in feet and flow area in square feet, set by btnCalculate_Click for the
    ''' chosen depth.
    ''' </summary>
    Private dblInputR As Double
    Private dblInputA As Double

    Private dblOutputS As Double

    ''' <summary>
    ''' Set only when a file is loaded.
    ''' </summary>
    Private strMetric As String

    ''' <summary>
    ''' A blank or non-numeric box sets its flag False, which keeps btnCalculate_Click from
    ''' computing.
    ''' </summary>
    Private Sub txtbxD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxD.TextChanged
        strInputD = txtbxD.Text
        blnInputD = Double.TryParse(strInputD, dblInputD)
    End Sub

    Private Sub txtbxQ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxQ.TextChanged
        strInputQ = txtbxQ.Text
        blnInputQ = Double.TryParse(strInputQ, dblInputQ)
    End Sub

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' All four flags must be True. Otherwise the click does nothing and the previous result
        ' stays shown.
        If blnInputD And blnInputB And blnInputn And blnInputQ = True Then

            ' D, B and Q are parsed again because the metric branch scales these fields in place.
            ' Without this reset, each further click would convert values that were already
            ' converted. n is never scaled, so it needs no reset.
            Double.TryParse(strInputD, dblInputD)
            Double.TryParse(strInputB, dblInputB)
            Double.TryParse(strInputQ, dblInputQ)

            '*****CONVERT TO ENGLISH UNITS IF NEED BE*****
            If cbxMetric.Checked = True Then
                ' Metric input is taken as millimetres for D and B and cubic metres per second for
                ' Q. For example, 1219.2 mm becomes 48 in.
                dblInputD *= 0.03937007874
                dblInputB *= 0.03937007874
                dblInputQ *= 35.314666213
            End If

            ' R and A are fixed fractions of rise, and of rise times span, in feet for each flow
            ' depth. Example: D 48 in, B 72 in, full gives R = 0.299×4 = 1.196 ft and A =
            ' 0.788×4×6 = 18.912 sq ft. With Q 50 cfs and n 0.013, S ≈ 0.00042. If no depth option
            ' is checked, nothing is calculated and the previous result stays shown.
            If rbtnFull.Checked = True Then
                dblInputR = 0.299 * (dblInputD / 12)
                dblInputA = 0.788 * ((dblInputD / 12) * (dblInputB / 12))
            ElseIf rbtnThreeFourths.Checked = True Then
                dblInputR = 0.364 * (dblInputD / 12)
                dblInputA = 0.662 * ((dblInputD / 12) * (dblInputB / 12))
            ElseIf rbtnHalf.Checked = True Then
                dblInputR = 0.312 * (dblInputD / 12)
                dblInputA = 0.451 * ((dblInputD / 12) * (dblInputB / 12))
            Else
                ' Leaving here also skips the Manning's step S = (nQ / (1.486 A R^(2/3)))^2 and
                ' the display of S to four decimals.
                Exit Sub
            End If

            '*****CALCULATE VARIABLE*****
            dblOutputS = ((dblInputn * dblInputQ) / (1.486 * dblInputA * (dblInputR ^ (2 / 3)))) ^ 2

            '*****OUTPUT RESULT*****
            lblOutputS.Text = FormatNumber(dblOutputS.ToString, 4)
        End If
    End Sub

    Private Sub txtbxB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxB.TextChanged
        strInputB = txtbxB.Text
        blnInputB = Double.TryParse(strInputB, dblInputB)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the whole window through the PowerPacks PrintForm component.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim strmWrite As System.IO.StreamWriter
        ' Cancelling the dialog writes nothing.
        Dim dlgResults As DialogResult = dlgSave.ShowDialog()
        If dlgResults = Windows.Forms.DialogResult.OK Then
            ' False overwrites any existing file. The boxes are saved as typed, not as converted
            ' values.
            strmWrite = New System.IO.StreamWriter(dlgSave.FileName, False)
            Try
                strmWrite.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    strmWrite.WriteLine("Metric")
                Else
                    strmWrite.WriteLine("English")
                End If
                If rbtnFull.Checked = True Then
                    strmWrite.WriteLine("Full")
                ElseIf rbtnThreeFourths.Checked = True Then
                    strmWrite.WriteLine("ThreeFourths")
                ElseIf rbtnHalf.Checked = True Then
                    strmWrite.WriteLine("Half")
                Else
                    strmWrite.WriteLine("") 'no option chosen: the line stays, empty
                End If
                strmWrite.WriteLine(txtbxD.Text)
                strmWrite.WriteLine(txtbxB.Text)
                strmWrite.WriteLine(txtbxQ.Text)
                strmWrite.WriteLine(txtbxn.Text)
                strmWrite.WriteLine(lblOutputS.Text)

            Finally
                ' Runs even if a write throws, so the file is not left open.
                strmWrite.Close()
            End Try

        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim strmRead As System.IO.StreamReader
        Dim strFlowPart As String
        Dim dlgResults As DialogResult = dlgOpen.ShowDialog()
        If dlgResults = Windows.Forms.DialogResult.OK Then
            strmRead = New System.IO.StreamReader(dlgOpen.FileName)
            ' Lines are read in the order the save handler writes them. Assigning each box's text
            ' fires its TextChanged handler, so the parse flags are refreshed and Calculate works
            ' without retyping.
            txtbxTitle.Text = strmRead.ReadLine
            strMetric = strmRead.ReadLine
            ' Any other line, including an empty one, clears the metric box.
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else : cbxMetric.Checked = False
            End If
            strFlowPart = strmRead.ReadLine
            ' An empty or unrecognised depth line leaves the current option selection as it is.
            If strFlowPart = "Full" Then
                rbtnFull.Checked = True
            ElseIf strFlowPart = "ThreeFourths" Then
                rbtnThreeFourths.Checked = True
            ElseIf strFlowPart = "Half" Then
                rbtnHalf.Checked = True
            End If
            txtbxD.Text = strmRead.ReadLine
            txtbxB.Text = strmRead.ReadLine
            txtbxQ.Text = strmRead.ReadLine
            txtbxn.Text = strmRead.ReadLine
            ' The result is restored as saved text, not recomputed.
            lblOutputS.Text = strmRead.ReadLine
            strmRead.Close()
        End If
    End Sub

    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        Dim frmReference As New frmReferences
        frmReference.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frmConversions As New frmUnitConversion
        frmConversions.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Starts the program at this fixed path.
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        ' Process.Start opens the document with whatever application the system associates with
        ' it.
        Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Blanking the four input boxes fires their handlers and sets every flag False. With no
        ' depth option checked, Calculate then does nothing until inputs are entered again. The
        ' metric box keeps its state.
        txtbxTitle.Text = ""
        rbtnFull.Checked = False
        rbtnThreeFourths.Checked = False
        rbtnHalf.Checked = False
        txtbxD.Text = ""
        txtbxB.Text = ""
        txtbxQ.Text = ""
        txtbxn.Text = ""
        lblOutputS.Text = ""
    End Sub
End Class
