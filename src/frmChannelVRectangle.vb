''' <summary>
''' Computes flow velocity in a rectangular open channel by Manning's equation from width, depth,
''' slope and roughness typed into text boxes. Each TextChanged handler parses its box into a Double
''' and a success flag, and Calculate runs only when all four flags are true. Geometry is worked in
''' feet, so metric inputs are converted in and the results converted back before display. Menu
''' handlers save and reload the title, unit choice, inputs and displayed outputs as a fixed-order
''' text file, print the window, and open helper forms or external files.
''' </summary>
Public Class frmChannelVRectangle
    'Event Procedures

    Private strInputd As String
    Private blnInputd As Boolean
    Private dblInputd As Double

    ''' <summary>
    ''' Parsing happens on every keystroke, so blnInputd stays False while the box is empty or
    ''' unparsable, and that blocks the calculation.
    ''' </summary>
    Private Sub txtbxd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxd.TextChanged
        strInputd = txtbxd.Text
        blnInputd = Double.TryParse(strInputd, dblInputd)
    End Sub

    Private strInputS As String
    Private blnInputS As Boolean
    Private dblInputS As Double

    Private Sub txtbxS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxS.TextChanged
        strInputS = txtbxS.Text
        blnInputS = Double.TryParse(strInputS, dblInputS)
    End Sub

    Private strInputn As String
    Private blnInputn As Boolean
    Private dblInputn As Double

    Private Sub txtbxn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxn.TextChanged
        strInputn = txtbxn.Text
        blnInputn = Double.TryParse(strInputn, dblInputn)
    End Sub

    'Outputs
    Private dblInputA As Double
    Private dblInputWp As Double
    Private dblInputR As Double

    Private dblOutputV As Double

    'Controls
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' If any input fails to parse, nothing is computed and the labels keep whatever they
        ' showed before.
        If blnInputw = True And blnInputd = True And blnInputn = True And blnInputS = True Then
            Dim dblW As Double = dblInputw
            Dim dblD As Double = dblInputd
            ' Metric inputs are turned from metres into feet because the 1.486 coefficient of
            ' Manning's equation below applies to feet.
            If cbxMetric.Checked = True Then
                dblW = dblW * 3.280839895
                dblD = dblD * 3.280839895
            End If
            ' Wetted perimeter counts the bottom and both walls, and R = A / P; for example w = 10
            ' and d = 2 give A = 20, P = 14 and R ≈ 1.429.
            dblInputA = dblD * dblW
            dblInputWp = 2 * dblD + dblW
            dblInputR = dblInputA / dblInputWp
            ' V = (1.486 / n) · R^(2/3) · S^(1/2), where 2 / 3 is floating-point division in
            ' Visual Basic; with R ≈ 1.429, n = 0.013 and S = 0.001 this gives about 114.31 ×
            ' 1.269 × 0.0316 ≈ 4.59 ft/s.
            dblOutputV = (1.486 / dblInputn) * (Math.Pow(dblInputR, 2 / 3)) * (Math.Pow(dblInputS, 1 / 2))
            If cbxMetric.Checked = True Then
                ' Area is converted from square feet to square metres, while the lengths and the
                ' velocity are converted from feet to metres.
                dblInputA = dblInputA * 0.09290304
                dblInputWp = dblInputWp * 0.3048
                dblInputR = dblInputR * 0.3048
                dblOutputV = dblOutputV * 0.3048
            End If
            ' Three decimals are shown, and this label text is what the save handler writes out.
            lblOutputA.Text = FormatNumber(dblInputA.ToString, 3)
            lblOutputWp.Text = FormatNumber(dblInputWp.ToString, 3)
            lblOutputR.Text = FormatNumber(dblInputR.ToString, 3)
            lblOutput.Text = FormatNumber(dblOutputV.ToString, 3)
        End If
    End Sub
    Dim strInputw As String
    Dim blnInputw As Boolean
    ''' <summary>
    ''' These width fields are declared after btnCalculate_Click but are shared with it like the
    ''' other inputs.
    ''' </summary>
    Dim dblInputw As Double

    Private Sub txtbxw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxw.TextChanged
        strInputw = txtbxw.Text
        blnInputw = Double.TryParse(strInputw, dblInputw)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints the whole window, including the title bar and borders.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim result As DialogResult = dlgSave.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
            ' The file is rewritten as ten lines in a fixed order: title, "Metric" or "English",
            ' w, d, S and n, then A, Wp, R and V; the open handler depends on this order.
            Dim sw As New System.IO.StreamWriter(dlgSave.FileName, append:=False)
            Try
                'save the title and metric conversion
                sw.WriteLine(txtbxTitle.Text)
                If cbxMetric.Checked = True Then
                    sw.WriteLine("Metric")
                Else
                    sw.WriteLine("English")
                End If
                'Save Inputs
                sw.WriteLine(txtbxw.Text)
                sw.WriteLine(txtbxd.Text)
                sw.WriteLine(txtbxS.Text)
                sw.WriteLine(txtbxn.Text)
                'Save outputs
                sw.WriteLine(lblOutputA.Text)
                sw.WriteLine(lblOutputWp.Text)
                sw.WriteLine(lblOutputR.Text)
                sw.WriteLine(lblOutput.Text)
            Finally
                'Close
                sw.Close()
            End Try
        End If
    End Sub

    Private strMetric As String
    ''' <summary>
    ''' Any second line other than "Metric" leaves the box unchecked. Setting the text boxes fires
    ''' their TextChanged handlers, so the parsed values match the loaded inputs. The outputs are
    ''' restored as saved text and are not recomputed.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Dim result As DialogResult = dlgOpen.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
            Dim sr As New System.IO.StreamReader(dlgOpen.FileName)
            'read the Title and metric conversion
            txtbxTitle.Text = sr.ReadLine
            strMetric = sr.ReadLine
            If strMetric = "Metric" Then
                cbxMetric.Checked = True
            Else
                cbxMetric.Checked = False
            End If
            'Read inputs
            txtbxw.Text = sr.ReadLine
            txtbxd.Text = sr.ReadLine
            txtbxS.Text = sr.ReadLine
            txtbxn.Text = sr.ReadLine
            'Read outputs
            lblOutputA.Text = sr.ReadLine
            lblOutputWp.Text = sr.ReadLine
            lblOutputR.Text = sr.ReadLine
            lblOutput.Text = sr.ReadLine
            'close
            sr.Close()
        End If
    End Sub

    Private Sub ReferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferencesToolStripMenuItem.Click
        Dim frm As New frmReferences

        '2. Show the form 
        frm.Show(Me)
    End Sub

    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        Dim frm As New frmUnitConversion

        '2. Show the form 
        frm.Show(Me)
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Launches the program at a fixed path, so this works only where that file exists.
        System.Diagnostics.Process.Start("C:\Windows\System32\Calc.exe")
    End Sub

    Private Sub TablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TablesToolStripMenuItem.Click
        ' The document is opened by whatever program is registered for its file type.
        System.Diagnostics.Process.Start("C:\Program Files\CE Calc\References\Design Coefficient Tables.pdf")
    End Sub

    ''' <summary>
    ''' Clearing the boxes fires TextChanged, which sets every parse flag False until new values are
    ''' typed.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtbxTitle.Text = ""
        txtbxw.Text = ""
        txtbxd.Text = ""
        txtbxS.Text = ""
        txtbxn.Text = ""
        lblOutputA.Text = ""
        lblOutputWp.Text = ""
        lblOutputR.Text = ""
        lblOutput.Text = ""
    End Sub
End Class
