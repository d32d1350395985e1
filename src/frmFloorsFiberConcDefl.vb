''' <summary>
''' Form that looks up slab deflection from fixed tables keyed by thickness T in inches, subgrade
''' modulus k in pci and axle load in kips. Metric input is converted to these units before the
''' lookup, and the result is converted back to millimetres after it. All working values live in
''' form fields, so they carry over between clicks.
''' </summary>
Public Class frmFloorsFiberConcDefl
    ''' <summary>
    ''' Copy of the T box text, assigned only in txtbxT_TextChanged; btnCalculate_Click reads
    ''' txtbxT.Text directly rather than this copy.
    ''' </summary>
    Dim strInputT As String 'input string for slab thickness
    ''' <summary>
    ''' Written both by txtbxT_TextChanged and at the start of btnCalculate_Click. Only the value
    ''' set by the click's own TryParse decides whether a lookup runs.
    ''' </summary>
    Dim blnInputT As Boolean 'boolean variable for input string
    ''' <summary>
    ''' Shared by the parse in txtbxT_TextChanged and by the calculation. A metric click scales it
    ''' in place to inches, so after such a click it holds inches until the next edit or click
    ''' parses the raw text again.
    ''' </summary>
    Dim dblInputT As Double 'real number variable that is used to compute
    ''' <summary>
    ''' Copy of the k box text, assigned only in txtbxk_TextChanged; the calculation reads
    ''' txtbxk.Text itself.
    ''' </summary>
    Dim strInputk As String 'input string for modulus
    ''' <summary>
    ''' Same pattern as blnInputT: set by txtbxk_TextChanged and again by btnCalculate_Click, and
    ''' the click's value is the one that gates the lookup.
    ''' </summary>
    Dim blnInputk As Boolean 'boolean variable for input string
    ''' <summary>
    ''' Holds pci after a metric click scales it in place. Any edit of txtbxk, or the next click,
    ''' replaces it with the raw parsed number.
    ''' </summary>
    Dim dblInputk As Double 'real number variable that is used to compute
    ''' <summary>
    ''' Set only by the load radio buttons in btnCalculate_Click. With none checked it keeps the
    ''' value from the previous click, or 0 before the first.
    ''' </summary>
    Dim IntInputL As Integer 'whole number variable that is used to compute
    ''' <summary>
    ''' Not reset on each click, so when no table entry is assigned, the previous result is what
    ''' gets shown.
    ''' </summary>
    Dim dblOutput As Double 'real number variable that holds the value we want to output
    ''' <summary>
    ''' Holds the second line of an opened file. Only the exact text "Metric" checks the metric box.
    ''' A missing line gives Nothing, which VB compares as an empty string, so the box is unchecked.
    ''' </summary>
    Dim strMetric As String 'String value for metric.
    ''' <summary>
    ''' Holds the fifth line of an opened file, which is matched against the five load tokens the
    ''' save handler writes.
    ''' </summary>
    Dim strbutton As String 'String value for axle load.
    ''' <summary>
    ''' The result comes from a three-level lookup. T picks a half-inch band, k picks one of seven
    ''' rows (25 to 50, 50 to 100, 100 to 200, 200 to 300, 300 to 400, 400 to 500, and exactly 500),
    ''' and the load picks one of five columns. For example, metric 170 mm, 30 MPa/m and 120 kips
    ''' convert to 6.693 in and 111.1 pci. These select the 6.5 to 7 band and the 100 to 200 row,
    ''' give 0.068 in, and are shown as 1.727 mm.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Contains calculations to determine the fiber concrete deflection.
        'Contains metric conversions (if desired)
        blnInputT = Double.TryParse(txtbxT.Text, dblInputT)
        ' Double.TryParse reads with the current culture's number format. On failure the value
        ' becomes 0 and the flag False.
        blnInputk = Double.TryParse(txtbxk.Text, dblInputk)
        ' Empty or non-numeric text in either box skips everything below, and lblOutput keeps
        ' whatever it showed before.
        If blnInputT = True And blnInputk = True Then 'If input is a number
            'Conversions:
            If cbxMetric.Checked = True Then
                ' This must run before the range checks and the tables, which all work in inches
                ' and pci. The factor is 1/25.4, so 150 mm gives 5.906 in.
                dblInputT = dblInputT * 0.03937007874 'Converts mm to in*********
                ' The tables use pci, so metric k is scaled up here; 40 MPa/m gives 148.1 pci.
                ' Because this runs before the range check, the accepted metric range is about
                ' 6.75 to 135 MPa/m.
                dblInputk = dblInputk * 3.7037 ' Converts MPa/m to psi/in***********
            End If
            ' The load is read from the radio buttons as one of five exact values, and these must
            ' match the values tested in the tables below.
            If rbtn25.Checked = True Then
                ' rbtn25 is tested first, so if more than one of these buttons reported Checked,
                ' the first one in this order would set the load.
                IntInputL = 25
            ElseIf rbtn50.Checked = True Then
                IntInputL = 50
            ElseIf rbtn75.Checked = True Then
                ' Each load value set here has a matching column in every k row below, so any
                ' checked button always finds a table entry once T and k pass the range tests.
                IntInputL = 75
            ElseIf rbtn100.Checked = True Then
                IntInputL = 100
            ElseIf rbtn120.Checked = True Then
                ' 120 is the heaviest column. A load is only ever one of these five exact numbers,
                ' so results are taken straight from the tables and never interpolated between
                ' columns.
                IntInputL = 120
            End If
            ' T is checked before k, so when both are out of range only "Invalid T" is shown. The
            ' limits are inclusive, so 5 and 10 in are accepted; in metric this is 127 to 254 mm.
            If dblInputT > 10 Or dblInputT < 5 Then
                ' With metric checked, this tests the converted inches. For example, 300 mm
                ' becomes 11.81 in and shows "Invalid T".
                lblOutput.Text = "Invalid T"
            ElseIf dblInputk > 500 Or dblInputk < 25 Then
                ' Reached only when T is in range. For example, metric 5 MPa/m becomes 18.5 pci
                ' and is rejected here.
                lblOutput.Text = "Invalid k"
            ElseIf dblInputT >= 5 And dblInputT < 5.5 Then
                ' Rows are tested top to bottom and the first whose condition holds wins. Each row
                ' takes k down to its band: this one covers 25 up to 50, the next 50 up to 100,
                ' and so on, and the last k = 500 exactly.
                If dblInputk >= 25 And dblInputk < 50 Then
                    ' Loads are matched by exact value. An IntInputL outside the five load values
                    ' matches no branch and leaves dblOutput unchanged.
                    If IntInputL = 25 Then
                        ' Table values are deflections in inches; they are turned into millimetres
                        ' only after the lookup.
                        dblOutput = 0.045
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.09
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.135
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.18
                    ElseIf IntInputL = 120 Then
                        ' This entry, 0.21 in, is the largest in the tables: thinnest band,
                        ' softest k row and heaviest load. With metric checked it is shown as
                        ' 5.334 mm.
                        dblOutput = 0.21
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    ' This row covers k from 50 up to 100 pci, which metric input reaches from
                    ' about 13.5 to 27 MPa/m.
                    If IntInputL = 25 Then
                        dblOutput = 0.0325
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0625
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0925
                    ElseIf IntInputL = 100 Then
                        ' Example: metric 135 mm and 20 MPa/m convert to 5.315 in and 74.07 pci.
                        ' With 100 kips they land here, giving 0.125 in, which is displayed as
                        ' 3.175 mm.
                        dblOutput = 0.125
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.145
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    ' This row covers 100 up to 200 pci, about 27 to 54 MPa/m for metric input.
                    If IntInputL = 25 Then
                        dblOutput = 0.021
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0425
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0625
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.085
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.1
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    ' This row covers 200 up to 300 pci, about 54 to 81 MPa/m for metric input.
                    If IntInputL = 25 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.03
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0425
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.0575
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.07
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    ' This row covers 300 up to 400 pci, about 81 to 108 MPa/m for metric input.
                    If IntInputL = 25 Then
                        dblOutput = 0.0125
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0225
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.035
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.045
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.055
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    ' This row covers 400 up to 500 pci, about 108 to 135 MPa/m. Metric 135 MPa/m
                    ' converts to 499.9995 pci and so still lands in this row rather than the k =
                    ' 500 row.
                    If IntInputL = 25 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.02
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.03
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.04
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.045
                    End If
                ElseIf dblInputk >= 500 Then
                    ' Reached only at k = 500 exactly, the upper limit accepted above.
                    If IntInputL = 25 Then
                        ' Metric input reaches this row only when k times 3.7037 comes out at
                        ' exactly 500. 135 MPa/m gives 499.9995, and 135.0001 gives 500.00037,
                        ' which the range test rejects.
                        dblOutput = 0.006
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.025
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.035
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.04
                    End If
                End If
            ElseIf dblInputT >= 5.5 And dblInputT < 6 Then
                ' Band 5.5 up to 6 in, about 139.7 to 152.4 mm for metric input. The lower bound
                ' is inclusive, so T = 5.5 exactly is looked up here and not in the band below.
                ' The k rows repeat the same bounds as the first band.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        ' For the same k row and load, this band gives 0.04 in against 0.045 in
                        ' the 5 to 5.5 band.
                        dblOutput = 0.04
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0775
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.1175
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.156
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.185
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0275
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.054
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.08
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.1075
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.1275
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0375
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.055
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.0725
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.0875
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0125
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.025
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0375
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.05
                    ElseIf IntInputL = 120 Then
                        ' Example: T = 5.75 in, k = 250 pci and 120 kips select this entry, 0.06
                        ' in. With metric input the display would be 1.524 mm.
                        dblOutput = 0.06
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.03
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.04
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.0475
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.008
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.025
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.035
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.04
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0225
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.03
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.035
                    End If
                End If
            ElseIf dblInputT >= 6 And dblInputT < 6.5 Then
                ' Band 6 up to 6.5 in, about 152.4 to 165.1 mm for metric input. T = 6 exactly
                ' starts here because the band below stops just short of 6.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.035
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0675
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.1025
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.1375
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.16
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0225
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0475
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.07
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.095
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.1125
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0325
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0475
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.065
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.0775
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 50 Then
                        ' Example: T = 6 in, k = 250 pci and a 50 kip load fall in the 6 to 6.5
                        ' band and the row from 200 up to 300 pci, giving 0.0225 in.
                        dblOutput = 0.0225
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0325
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.045
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.0525
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.009
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.026
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.035
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.0425
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0075
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.014
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.022
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.029
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.036
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.006
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.019
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.026
                    ElseIf IntInputL = 120 Then
                        ' At the k = 500 row, 120 kips gives 0.03 in in this band against 0.035 in
                        ' the 5.5 to 6 band.
                        dblOutput = 0.03
                    End If
                End If
            ElseIf dblInputT >= 6.5 And dblInputT < 7 Then
                ' Band 6.5 up to 7 in, about 165.1 to 177.8 mm for metric input. The trace on
                ' btnCalculate_Click (170 mm, 30 MPa/m, 120 kips) ends at this band's 0.068 entry
                ' in the 100 to 200 row.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.031
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.061
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.091
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.122
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.145
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.021
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.042
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0625
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.085
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.1
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.029
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0425
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.0575
                    ElseIf IntInputL = 120 Then
                        ' The 0.068 entry reached by the 170 mm, 30 MPa/m, 120 kip trace.
                        ' Multiplied by 25.4 it is 1.7272, shown as 1.727.
                        dblOutput = 0.068
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.009
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.019
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.03
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.04
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.0475
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.008
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.016
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.024
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.032
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.038
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.006
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.013
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.019
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.027
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.032
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.023
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.028
                    End If
                End If
            ElseIf dblInputT >= 7 And dblInputT < 7.5 Then
                ' Band 7 up to 7.5 in, about 177.8 to 190.5 mm for metric input.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.029
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.056
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.084
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.112
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.132
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.037
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.055
                    ElseIf IntInputL = 100 Then
                        ' Example: T = 7.2 in, k = 60 pci and 100 kips give 0.074 in. In metric
                        ' that is 1.8796 mm, shown as 1.880.
                        dblOutput = 0.074
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.088
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0125
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.027
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.04
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.052
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.062
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.009
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.028
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.036
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.042
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.014
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.021
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.027
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.033
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.006
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.013
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.023
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.029
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.02
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.025
                    End If
                End If
            ElseIf dblInputT >= 7.5 And dblInputT < 8 Then
                ' Band 7.5 up to 8 in, about 190.5 to 203.2 mm for metric input.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.025
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.05
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.075
                    ElseIf IntInputL = 100 Then
                        ' 0.1 in here becomes 2.54 mm, and FormatNumber pads it to three decimals
                        ' as 2.540.
                        dblOutput = 0.1
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.117
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.034
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.053
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.07
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.082
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.023
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.035
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.048
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.056
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.008
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.016
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.024
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.034
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.04
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.014
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.021
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.028
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.033
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.006
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.011
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.017
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.023
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.029
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.02
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.025
                    End If
                End If
            ElseIf dblInputT >= 8 And dblInputT < 8.5 Then
                ' Band 8 up to 8.5 in, about 203.2 to 215.9 mm for metric input. English T = 8
                ' exactly is looked up here, not in the 7.5 to 8 band.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.022
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.045
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.067
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.09
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.106
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.017
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.032
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.048
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.064
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.076
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.021
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.031
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.042
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.05
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.023
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.03
                    ElseIf IntInputL = 120 Then
                        ' Example: T = 8.2 in, k = 220 pci and 120 kips give 0.035 in, or 0.889 mm
                        ' with metric checked.
                        dblOutput = 0.035
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.011
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.024
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.029
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.004
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.02
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.025
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.003
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.008
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.014
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.017
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.02
                    End If
                End If
            ElseIf dblInputT >= 8.5 And dblInputT < 9 Then
                ' Band 8.5 up to 9 in, about 215.9 to 228.6 mm for metric input.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.021
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.041
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.061
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.081
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.097
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.014
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.028
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.043
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.058
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.069
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.03
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.038
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.048
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.022
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.028
                    ElseIf IntInputL = 120 Then
                        ' Example: T = 8.75 in, k = 250 pci and 120 kips give 0.034 in. Multiplied
                        ' by 25.4 this is 0.8636, shown as 0.864 mm.
                        dblOutput = 0.034
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.006
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.024
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.028
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.02
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.023
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.004
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.013
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.02
                    End If
                End If
            ElseIf dblInputT >= 9 And dblInputT < 9.5 Then
                ' Band 9 up to 9.5 in, about 228.6 to 241.3 mm for metric input.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.019
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.038
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.058
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.078
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.088
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0125
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.027
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.04
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.0525
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.0625
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.009
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.028
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.038
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.045
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0075
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0225
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.028
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.034
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.006
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.011
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.024
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.028
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.004
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.009
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.019
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.023
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.003
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0075
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.011
                    ElseIf IntInputL = 100 Then
                        ' 0.016 in for 100 kips at k = 500 shows as 0.406 mm in metric, since
                        ' 0.016 times 25.4 is 0.4064.
                        dblOutput = 0.016
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.019
                    End If
                End If
            ElseIf dblInputT >= 9.5 And dblInputT < 10 Then
                ' Band 9.5 up to 10 in, about 241.3 to 254 mm for metric input. Metric 254 mm
                ' converts to 9.99999999996 in, so it is looked up here rather than in the band
                ' for 10 in.
                If dblInputk >= 25 And dblInputk < 50 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.018
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.034
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.051
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.068
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.082
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0125
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.025
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0375
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.049
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.059
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.009
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.026
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.035
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.042
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.0175
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.024
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.028
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.004
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.016
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.02
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.025
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.003
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.008
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.013
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.017
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.021
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.0025
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.011
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.014
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.018
                    End If
                End If
            ElseIf dblInputT >= 10 And dblInputT < 10.5 Then
                ' This band is reached only at T = 10 exactly, because larger T is rejected by the
                ' first test.
                If dblInputk >= 25 And dblInputk < 50 Then
                    ' English input of exactly 10 in reaches this band. For example, T = 10, k =
                    ' 25 pci and 25 kips give 0.017 in.
                    If IntInputL = 25 Then
                        dblOutput = 0.017
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.033
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.048
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.065
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.078
                    End If
                ElseIf dblInputk >= 50 And dblInputk < 100 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.023
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.034
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.045
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.055
                    End If
                ElseIf dblInputk >= 100 And dblInputk < 200 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.022
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.029
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.036
                    End If
                ElseIf dblInputk >= 200 And dblInputk < 300 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.015
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.02
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.025
                    End If
                ElseIf dblInputk >= 300 And dblInputk < 400 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.003
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.0075
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.016
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.019
                    End If
                ElseIf dblInputk >= 400 And dblInputk < 500 Then
                    If IntInputL = 25 Then
                        dblOutput = 0.002
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.005
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.008
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.012
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.016
                    End If
                ElseIf dblInputk >= 500 Then
                    If IntInputL = 25 Then
                        ' 0.0015 in is the smallest entry in the tables. With metric checked it
                        ' becomes 0.0381 mm, shown as 0.038.
                        dblOutput = 0.0015
                    ElseIf IntInputL = 50 Then
                        dblOutput = 0.004
                    ElseIf IntInputL = 75 Then
                        dblOutput = 0.007
                    ElseIf IntInputL = 100 Then
                        dblOutput = 0.01
                    ElseIf IntInputL = 120 Then
                        dblOutput = 0.014
                    End If
                End If
            End If
            ' These are the same limits as the first tests, repeated so that an "Invalid" message
            ' is not overwritten by a dblOutput left from an earlier click. They must stay in step
            ' with those tests.
            If Not (dblInputT > 10 Or dblInputT < 5 Or dblInputk > 500 Or dblInputk < 25) Then 'Keeps the "Invalid" message
                ' The checkbox is read again at display time. Nothing else runs during this click,
                ' so it is in the same state that decided the input conversion above.
                If cbxMetric.Checked = True Then 'If metric units are selected
                    ' 25.4 mm per inch, so a table value of 0.045 in is shown as 1.143 mm.
                    ' FormatNumber rounds to three decimals and groups digits by the current culture.
                    lblOutput.Text = FormatNumber((dblOutput * 25.4).ToString, 3) 'Shows output in mm
                Else
                    ' English results are shown in inches with three decimals. For example, the
                    ' 0.068 entry shows as 0.068.
                    lblOutput.Text = FormatNumber(dblOutput.ToString, 3)
                End If
            End If
        End If 'End if statement that checks if the input is a number
    End Sub
    ''' <summary>
    ''' Closing this form also closes any reference or conversion windows opened from it, because
    ''' those are shown with this form as owner.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        'Closes the form when the "Close" button is clicked. 
        Close()
    End Sub
    ''' <summary>
    ''' The capture shows the controls as they are on screen, so the printout holds whatever
    ''' lblOutput currently displays, including an "Invalid" message or an empty label.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Prints only the client area, and the PrintAction set in the designer sends it straight
        ' to the printer without a preview.
        PrintForm1.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.ClientAreaOnly)
        'Prints the screen when the print button is clicked.
    End Sub
    ''' <summary>
    ''' Writes six lines in a fixed order: title, "Metric" or "English", T text, k text, load token,
    ''' output text. ToolStripMenuItem1_Click reads the same order, so both must change together.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        'Saves the file with the input information when "Save" button is clicked.
        Dim NewFile As IO.StreamWriter
        Dim result As DialogResult
        ' Any result other than OK, such as a cancelled dialog, skips the save and leaves any
        ' existing file untouched.
        result = dlgSave.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            ' False overwrites an existing file instead of appending to it.
            NewFile = New IO.StreamWriter(dlgSave.FileName, False)
            ' The Finally block closes the writer, which flushes the written lines, even if a
            ' WriteLine throws. The exception itself still leaves the handler.
            Try
                ' Line one is the title as typed, restored into txtbxTitle by the open handler.
                NewFile.WriteLine(Me.txtbxTitle.Text)
                If Me.cbxMetric.Checked = True Then
                    ' Only this exact spelling turns the metric box on when the file is opened.
                    ' "English" is simply any other text.
                    NewFile.WriteLine("Metric")
                Else
                    NewFile.WriteLine("English")
                End If
                ' T and k are saved as typed, in the units named by the unit line, not as converted
                ' values.
                NewFile.WriteLine(Me.txtbxT.Text)
                ' k is written as the raw box text, in the units named on line two.
                NewFile.WriteLine(Me.txtbxk.Text)
                ' Load tokens mix digits and words, and Open compares them exactly, case included, so
                ' any change here must be matched there.
                If Me.rbtn25.Checked = True Then
                    ' 25 and 100 are saved as digits, while the other three loads are saved as
                    ' words.
                    NewFile.WriteLine("25")
                ElseIf Me.rbtn50.Checked = True Then
                    NewFile.WriteLine("Fifty")
                ElseIf Me.rbtn75.Checked = True Then
                    NewFile.WriteLine("SevenFive")
                ElseIf Me.rbtn100.Checked = True Then
                    NewFile.WriteLine("100")
                ElseIf Me.rbtn120.Checked = True Then
                    ' "onetwenty" is all lower case, unlike "Fifty" and "SevenFive". The open
                    ' handler compares it in exactly this form.
                    NewFile.WriteLine("onetwenty")
                Else
                    NewFile.WriteLine("") 'no option chosen: the line stays, empty
                End If
                ' The displayed text is saved as it is, including "Invalid T", "Invalid k" or an empty
                ' string.
                NewFile.WriteLine(Me.lblOutput.Text) 'Saves the output value to the file
            Finally
                NewFile.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Reads the lines in the order written by ToolStripMenuItem3_Click. ReadLine returns Nothing
    ''' once the end of the file is reached.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'Opens the file when the "Open" button is clicked.
        Dim reader As IO.StreamReader
        Dim result As DialogResult
        ' Any result other than OK leaves every field and control as it was.
        result = dlgOpen.ShowDialog
        If result = Windows.Forms.DialogResult.OK Then
            ' Each ReadLine below consumes one line, in the order the save handler writes them.
            reader = New IO.StreamReader(dlgOpen.FileName)
            ' If the file has fewer lines than expected, ReadLine returns Nothing, and setting a
            ' Text property to Nothing leaves the box empty.
            Me.txtbxTitle.Text = reader.ReadLine()
            strMetric = reader.ReadLine()
            ' Any unit line other than exactly "Metric" unchecks the box.
            If strMetric = "Metric" Then
                Me.cbxMetric.Checked = True
            Else
                Me.cbxMetric.Checked = False
            End If
            ' Setting Text raises txtbxT_TextChanged, which parses the loaded text into the T
            ' fields. The next line does the same for k.
            Me.txtbxT.Text = reader.ReadLine()
            Me.txtbxk.Text = reader.ReadLine()
            ' A token that matches none of the five leaves the load buttons as they are.
            strbutton = reader.ReadLine()
            If strbutton = "25" Then
                ' Only the control is set here. IntInputL takes the matching load at the next
                ' Calculate.
                Me.rbtn25.Checked = True
            ElseIf strbutton = "Fifty" Then
                Me.rbtn50.Checked = True
            ElseIf strbutton = "SevenFive" Then
                Me.rbtn75.Checked = True
            ElseIf strbutton = "100" Then
                Me.rbtn100.Checked = True
            ElseIf strbutton = "onetwenty" Then
                Me.rbtn120.Checked = True
            End If
            ' The saved result is shown as read and is not recomputed from the loaded inputs, so
            ' it reflects the tables at the time of saving.
            Me.lblOutput.Text = reader.ReadLine() 'Opens the output value
            reader.Close()
        End If
    End Sub
    ''' <summary>
    ''' btnCalculate_Click parses both boxes again before any value is used.
    ''' </summary>
    Private Sub txtbxT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxT.TextChanged
        'Checks if input is valid number
        strInputT = txtbxT.Text
        ' Empty text, as after Clear, makes TryParse set dblInputT to 0 and blnInputT to False.
        blnInputT = Double.TryParse(strInputT, dblInputT)
    End Sub
    Private Sub txtbxk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbxk.TextChanged
        'Checks if input is valid number
        strInputk = txtbxk.Text
        ' Also raised when the open handler or Clear sets the box text, so the k fields follow
        ' whatever text was loaded or cleared.
        blnInputk = Double.TryParse(strInputk, dblInputk)
    End Sub
    Private Sub ReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenceToolStripMenuItem.Click
        'Opens reference sheet.
        Dim frmReferences As New frmReferences
        ' Show(Me) makes this form the owner, so the new window stays above it and closes with it.
        ' Each click opens another instance.
        frmReferences.Show(Me)
    End Sub
    Private Sub ConversionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConversionsToolStripMenuItem.Click
        'Opens conversions sheet.
        Dim frmUnitConversion As New frmUnitConversion
        ' Same ownership as the reference window: owned by this form, with a new window for each
        ' click.
        frmUnitConversion.Show(Me)
    End Sub
    ''' <summary>
    ''' Starts the program at this fixed path as a separate process and returns without waiting for
    ''' it to exit.
    ''' </summary>
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        'Opens Windows calculator
        Process.Start("C:\Windows\System32\Calc.exe")
    End Sub
    ''' <summary>
    ''' cbxMetric is left unchanged, so the unit choice survives Clear.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clears inputs from the screen.
        txtbxTitle.Text = ""
        ' Clearing the text raises the TextChanged handlers, which reset the parsed T and k values
        ' to 0 and their flags to False.
        txtbxT.Text = ""
        txtbxk.Text = ""
        ' With all load buttons unchecked, the next Calculate reuses the previous load held in
        ' IntInputL.
        rbtn25.Checked = False
        rbtn50.Checked = False
        rbtn75.Checked = False
        rbtn100.Checked = False
        rbtn120.Checked = False
        ' Only the label is emptied. dblOutput keeps the last table value, and that value would
        ' appear only if a later valid click assigned no entry.
        lblOutput.Text = ""
    End Sub
End Class
