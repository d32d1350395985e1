''' <summary>
''' Converts a typed number between units of one chosen category, using a single factor table.
''' Choosing a category refills both unit lists. Each text edit reparses the value into a flag and a
''' Double. The button looks up the rows of both units, takes the value into the category's first
''' unit, then out to the target unit. Nothing is converted until the button is clicked, and an
''' unparsable value or an unmatched unit leaves the previous result showing.
''' </summary>
Public Class frmUnitConversion

#Region "Declarations"

    'the one factor table: category, unit, factor and offset, so that
    'value in the category's first unit = value * factor + offset
    Dim unitTable(,) As Object = { _
        {"Acceleration", "ft/s^2", 1.0, 0.0}, {"Acceleration", "in/s^2", 0.0833333333, 0.0}, _
        {"Acceleration", "m/s^2", 3.280839895, 0.0}, {"Acceleration", "g", 32.174049, 0.0}, _
        {"Angles", "degrees", 1.0, 0.0}, {"Angles", "radians", 57.29577951, 0.0}, {"Angles", "grads", 0.9, 0.0}, _
        {"Angles", "minutes", 0.0166666667, 0.0}, {"Angles", "seconds", 0.000277777778, 0.0}, _
        {"Area", "sf", 1.0, 0.0}, {"Area", "in^2", 0.00694444444, 0.0}, {"Area", "m^2", 10.763910417, 0.0}, _
        {"Area", "mm^2", 0.000010763910417, 0.0}, {"Area", "acres", 43560.0, 0.0}, {"Area", "hectares", 107639.10417, 0.0}, _
        {"Density", "pcf", 1.0, 0.0}, {"Density", "pci", 1728.0, 0.0}, {"Density", "kg/m^3", 0.06242796, 0.0}, _
        {"Density", "MPa/m", 6365.88, 0.0}, _
        {"Energy", "ft-lb", 1.0, 0.0}, {"Energy", "J", 0.737562149, 0.0}, {"Energy", "BTU", 778.169262, 0.0}, _
        {"Energy", "kWh", 2655223.74, 0.0}, _
        {"Flow", "cfs", 1.0, 0.0}, {"Flow", "m^3/s", 35.31466672, 0.0}, {"Flow", "gpm", 0.00222800926, 0.0}, _
        {"Flow", "lpm", 0.000588577779, 0.0}, {"Flow", "mgd", 1.547228661, 0.0}, _
        {"Force", "lbs", 1.0, 0.0}, {"Force", "kips", 1000.0, 0.0}, {"Force", "N", 0.224808943, 0.0}, _
        {"Force", "kN", 224.808943, 0.0}, _
        {"Light", "lux", 1.0, 0.0}, {"Light", "foot-candles", 10.763910417, 0.0}, _
        {"Length", "ft", 1.0, 0.0}, {"Length", "in", 0.0833333333, 0.0}, {"Length", "yd", 3.0, 0.0}, _
        {"Length", "mi", 5280.0, 0.0}, {"Length", "mm", 0.003280839895, 0.0}, {"Length", "m", 3.280839895, 0.0}, _
        {"Length", "km", 3280.839895, 0.0}, _
        {"Mass", "lb", 1.0, 0.0}, {"Mass", "tons", 2000.0, 0.0}, {"Mass", "kg", 2.204622622, 0.0}, _
        {"Mass", "tonnes", 2204.622622, 0.0}, _
        {"Power", "hp", 1.0, 0.0}, {"Power", "ft-lb/s", 0.00181818182, 0.0}, {"Power", "W", 0.00134102209, 0.0}, _
        {"Power", "kW", 1.34102209, 0.0}, _
        {"Pressure", "psi", 1.0, 0.0}, {"Pressure", "psf", 0.00694444444, 0.0}, {"Pressure", "ft of water", 0.433527, 0.0}, _
        {"Pressure", "kPa", 0.145037738, 0.0}, {"Pressure", "MPa", 145.037738, 0.0}, {"Pressure", "bar", 14.5037738, 0.0}, _
        {"Pressure", "atm", 14.6959488, 0.0}, _
        {"Temperature", "F", 1.0, 0.0}, {"Temperature", "C", 1.8, 32.0}, {"Temperature", "K", 1.8, -459.67}, _
        {"Torque", "ft-lb", 1.0, 0.0}, {"Torque", "in-lb", 0.0833333333, 0.0}, {"Torque", "N-m", 0.737562149, 0.0}, _
        {"Velocity", "ft/s", 1.0, 0.0}, {"Velocity", "mph", 1.466666667, 0.0}, {"Velocity", "m/s", 3.280839895, 0.0}, _
        {"Velocity", "km/h", 0.911344415, 0.0}, {"Velocity", "knots", 1.687809857, 0.0}, _
        {"Volume", "cf", 1.0, 0.0}, {"Volume", "cy", 27.0, 0.0}, {"Volume", "gal", 0.133680556, 0.0}, _
        {"Volume", "acre-ft", 43560.0, 0.0}, {"Volume", "L", 0.0353146667, 0.0}, {"Volume", "m^3", 35.31466672, 0.0}}

    ''' <summary>
    ''' These fields live between events: the TextChanged handler writes them and btnCalculate_Click
    ''' only reads them. Until the box is first edited, blnInputValue keeps its default of False and
    ''' the button does nothing.
    ''' </summary>
    Dim strInputValue As String 'value to convert
    Dim blnInputValue As Boolean 'boolean for checking value entered
    Dim dblInputValue As Double 'double of input

    ''' <summary>
    ''' Only the latest result is kept here; each successful click overwrites it.
    ''' </summary>
    Dim dblOutput As Double 'converted value

#End Region

#Region "Input Procedures"

    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged
        'both unit lists follow the category
        cboFrom.Items.Clear()
        cboTo.Items.Clear()
        ' Rows are scanned in table order, so units appear as listed in the table, e.g. F, C, K
        ' for Temperature. A category with no rows leaves both lists empty.
        For i As Integer = 0 To unitTable.GetUpperBound(0)
            If unitTable(i, 0) = cboCategory.Text Then
                cboFrom.Items.Add(unitTable(i, 1))
                cboTo.Items.Add(unitTable(i, 1))
            End If
        Next
    End Sub

    Private Sub txtbxValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxValue.TextChanged
        strInputValue = txtbxValue.Text 'gets inputed text as string
        ' TryParse sets dblInputValue to 0 and returns False for empty or non-numeric text, so the
        ' flag alone guards the calculation.
        blnInputValue = Double.TryParse(strInputValue, dblInputValue) 'determines if number or not
    End Sub

#End Region

#Region "Calculate"

    ''' <summary>
    ''' Returns the first row matching both the current category and the unit, or -1 when none does.
    ''' That happens with an empty unit box, or after the category changed once units were picked.
    ''' The category must match as well because "ft-lb" names both an Energy row and a Torque row.
    ''' </summary>
    Private Function UnitRow(ByVal strUnit As String) As Integer
        'row of the factor table for a unit of the chosen category
        For i As Integer = 0 To unitTable.GetUpperBound(0)
            If unitTable(i, 0) = cboCategory.Text And unitTable(i, 1) = strUnit Then Return i
        Next
        Return -1
    End Function

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim intFrom As Integer = UnitRow(cboFrom.Text)
        Dim intTo As Integer = UnitRow(cboTo.Text)
        ' All three conditions must hold; otherwise lblOutput keeps whatever it showed before.
        If blnInputValue = True And intFrom >= 0 And intTo >= 0 Then
            ' The row's factor and offset take the value into the category's first unit. For
            ' example, 100 C gives 100 * 1.8 + 32 = 212 F.
            Dim dblBase As Double = dblInputValue * unitTable(intFrom, 2) + unitTable(intFrom, 3) 'value in the category's first unit
            ' This inverts the target row's formula: 212 F to K gives (212 - (-459.67)) / 1.8 =
            ' 373.15. Going to the first unit itself divides by 1 after subtracting 0.
            dblOutput = (dblBase - unitTable(intTo, 3)) / unitTable(intTo, 2)
            ' G6 keeps six significant digits: 1 m to ft shows 3.28084, and 373.15 shows
            ' unchanged.
            lblOutput.Text = dblOutput.ToString("G6")
        End If
    End Sub

#End Region

End Class
