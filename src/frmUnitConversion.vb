''' <summary>
''' Converts a typed value between units of one quantity. Each unit is held as the factor that
''' takes it to the quantity's SI unit; temperatures also carry the offset added before the factor.
''' </summary>
Public Class frmUnitConversion
    Dim strInputValue As String
    ''' <summary>
    ''' True only while txtbxValue holds text that Double.TryParse accepts. A failed parse also sets
    ''' dblInputValue to 0, so Convert tests this flag, not the value.
    ''' </summary>
    Dim blnInputValue As Boolean
    Dim dblInputValue As Double
    Dim dblOutput As Double

    ' Exact defining values: the international foot and pound, and the pound-force.
    Const Ft As Double = 0.3048
    Const Lb As Double = 0.45359237
    ''' <summary>
    ''' Equals Lb times standard gravity: 0.45359237 × 9.80665 = 4.4482216152605.
    ''' </summary>
    Const Lbf As Double = 4.4482216152605
    ''' <summary>
    ''' The US gallon is 231 in³, so 231 × 0.000016387064 = 0.003785411784 m³.
    ''' </summary>
    Const Gal As Double = 0.003785411784
    ''' <summary>
    ''' The International Table Btu in joules. The Btu/h row divides it by 3600.
    ''' </summary>
    Const Btu As Double = 1055.05585262

    ' Quantity, unit, factor to the SI unit, offset added before the factor.
    Private ReadOnly unitTable As Object(,) = {
        {"Acceleration", "m/s²", 1.0, 0.0}, {"Acceleration", "cm/s² (gal)", 0.01, 0.0},
        {"Acceleration", "ft/s²", Ft, 0.0}, {"Acceleration", "in/s²", 0.0254, 0.0},
        {"Acceleration", "standard gravity (g)", 9.80665, 0.0},
        {"Angles", "degree", Math.PI / 180, 0.0}, {"Angles", "radian", 1.0, 0.0},
        {"Angles", "minute", Math.PI / 10800, 0.0}, {"Angles", "second", Math.PI / 648000, 0.0},
        {"Angles", "gradian", Math.PI / 200, 0.0}, {"Angles", "revolution", 2 * Math.PI, 0.0},
        {"Area", "m²", 1.0, 0.0}, {"Area", "cm²", 0.0001, 0.0}, {"Area", "km²", 1000000.0, 0.0},
        {"Area", "hectare", 10000.0, 0.0}, {"Area", "in²", 0.00064516, 0.0}, {"Area", "ft²", Ft * Ft, 0.0},
        {"Area", "yd²", 9 * Ft * Ft, 0.0}, {"Area", "acre", 43560 * Ft * Ft, 0.0},
        {"Area", "mi²", 27878400 * Ft * Ft, 0.0},
        {"Density", "kg/m³", 1.0, 0.0}, {"Density", "g/cm³", 1000.0, 0.0},
        {"Density", "lb/ft³", Lb / (Ft * Ft * Ft), 0.0}, {"Density", "lb/in³", Lb / 0.000016387064, 0.0},
        {"Density", "lb/gal (US)", Lb / Gal, 0.0},
        {"Energy", "J", 1.0, 0.0}, {"Energy", "kJ", 1000.0, 0.0}, {"Energy", "kWh", 3600000.0, 0.0},
        {"Energy", "cal", 4.184, 0.0}, {"Energy", "kcal", 4184.0, 0.0}, {"Energy", "Btu", Btu, 0.0},
        {"Energy", "ft·lbf", Ft * Lbf, 0.0},
        {"Flow", "m³/s", 1.0, 0.0}, {"Flow", "m³/h", 1 / 3600, 0.0}, {"Flow", "L/s", 0.001, 0.0},
        {"Flow", "ft³/s", Ft * Ft * Ft, 0.0}, {"Flow", "gal/min (US)", Gal / 60, 0.0},
        {"Flow", "million gal/day (US)", Gal * 1000000 / 86400, 0.0},
        {"Force", "N", 1.0, 0.0}, {"Force", "kN", 1000.0, 0.0}, {"Force", "dyne", 0.00001, 0.0},
        {"Force", "kgf", 9.80665, 0.0}, {"Force", "lbf", Lbf, 0.0}, {"Force", "kip", 1000 * Lbf, 0.0},
        {"Light", "lux", 1.0, 0.0}, {"Light", "foot-candle", 1 / (Ft * Ft), 0.0}, {"Light", "phot", 10000.0, 0.0},
        {"Length", "m", 1.0, 0.0}, {"Length", "mm", 0.001, 0.0}, {"Length", "cm", 0.01, 0.0},
        {"Length", "km", 1000.0, 0.0}, {"Length", "in", 0.0254, 0.0}, {"Length", "ft", Ft, 0.0},
        {"Length", "US survey ft", 1200 / 3937, 0.0}, {"Length", "yd", 3 * Ft, 0.0},
        {"Length", "chain", 66 * Ft, 0.0}, {"Length", "mi", 5280 * Ft, 0.0},
        {"Mass", "kg", 1.0, 0.0}, {"Mass", "g", 0.001, 0.0}, {"Mass", "tonne", 1000.0, 0.0},
        {"Mass", "oz", Lb / 16, 0.0}, {"Mass", "lb", Lb, 0.0}, {"Mass", "slug", Lbf / Ft, 0.0},
        {"Mass", "short ton", 2000 * Lb, 0.0},
        {"Power", "W", 1.0, 0.0}, {"Power", "kW", 1000.0, 0.0}, {"Power", "hp", 550 * Ft * Lbf, 0.0},
        {"Power", "Btu/h", Btu / 3600, 0.0}, {"Power", "ft·lbf/s", Ft * Lbf, 0.0},
        {"Pressure", "Pa", 1.0, 0.0}, {"Pressure", "kPa", 1000.0, 0.0}, {"Pressure", "MPa", 1000000.0, 0.0},
        {"Pressure", "bar", 100000.0, 0.0}, {"Pressure", "atm", 101325.0, 0.0},
        {"Pressure", "mm Hg", 133.322387415, 0.0}, {"Pressure", "psf", Lbf / (Ft * Ft), 0.0},
        {"Pressure", "psi", Lbf / 0.00064516, 0.0}, {"Pressure", "ksi", 1000 * Lbf / 0.00064516, 0.0},
        {"Temperature", "°C", 1.0, 273.15}, {"Temperature", "°F", 5 / 9, 459.67},
        {"Temperature", "K", 1.0, 0.0}, {"Temperature", "°R", 5 / 9, 0.0},
        {"Torque", "N·m", 1.0, 0.0}, {"Torque", "kN·m", 1000.0, 0.0}, {"Torque", "lbf·in", 0.0254 * Lbf, 0.0},
        {"Torque", "lbf·ft", Ft * Lbf, 0.0}, {"Torque", "kip·ft", 1000 * Ft * Lbf, 0.0},
        {"Velocity", "m/s", 1.0, 0.0}, {"Velocity", "km/h", 1 / 3.6, 0.0}, {"Velocity", "ft/s", Ft, 0.0},
        {"Velocity", "mph", 5280 * Ft / 3600, 0.0}, {"Velocity", "knot", 1852 / 3600, 0.0},
        {"Volume", "m³", 1.0, 0.0}, {"Volume", "L", 0.001, 0.0}, {"Volume", "mL", 0.000001, 0.0},
        {"Volume", "in³", 0.000016387064, 0.0}, {"Volume", "ft³", Ft * Ft * Ft, 0.0},
        {"Volume", "yd³", 27 * Ft * Ft * Ft, 0.0}, {"Volume", "gal (US)", Gal, 0.0},
        {"Volume", "acre-ft", 43560 * Ft * Ft * Ft, 0.0}}

    Private Sub frmUnitConversion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For row As Integer = 0 To unitTable.GetUpperBound(0)
            ' Adds each quantity name once, in the order it first appears in the table. Contains
            ' compares the strings by value, so repeated rows add nothing.
            If Not cbxQuantity.Items.Contains(unitTable(row, 0)) Then cbxQuantity.Items.Add(unitTable(row, 0))
        Next
        ' Selecting the first quantity (Acceleration) raises SelectedIndexChanged, which fills
        ' both unit lists before the window is first shown.
        cbxQuantity.SelectedIndex = 0
    End Sub

    Private Sub cbxQuantity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxQuantity.SelectedIndexChanged
        cbxFrom.Items.Clear()
        cbxTo.Items.Clear()
        For row As Integer = 0 To unitTable.GetUpperBound(0)
            ' Both unit lists are rebuilt from scratch, so they hold only the chosen quantity's
            ' rows, in table order.
            If unitTable(row, 0) = cbxQuantity.Text Then
                cbxFrom.Items.Add(unitTable(row, 1))
                cbxTo.Items.Add(unitTable(row, 1))
            End If
        Next
        cbxFrom.SelectedIndex = 0
        ' Every quantity in the table has at least three units (Light has the fewest), so index 1
        ' always exists. From starts on the first unit and To on the second, e.g. m/s² to cm/s²
        ' (gal).
        cbxTo.SelectedIndex = 1
        ' A result left from another quantity no longer matches the listed units, so it is
        ' blanked.
        lblOutput.Text = ""
    End Sub

    Private Sub txtbxValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtbxValue.TextChanged
        strInputValue = txtbxValue.Text
        blnInputValue = Double.TryParse(strInputValue, dblInputValue)
    End Sub

    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click
        ' A value that does not parse leaves the previous result shown.
        If blnInputValue Then
            ' Rows are found by quantity and unit name together, so a unit name only has to be
            ' unique within its quantity.
            Dim fromRow As Integer = UnitRow(cbxFrom.Text)
            Dim toRow As Integer = UnitRow(cbxTo.Text)
            ' To the SI unit: (value + offset) x factor; back out: SI / factor - offset.
            dblOutput = (dblInputValue + unitTable(fromRow, 3)) * unitTable(fromRow, 2) / unitTable(toRow, 2) - unitTable(toRow, 3)
            ' Rounding to two places can hide small results: 1 mm in km is 0.000001 and shows as
            ' 0.00.
            lblOutput.Text = FormatNumber(dblOutput.ToString, 2)
        End If
    End Sub

    ''' <summary>
    ''' Scans the table for the current quantity's row with this unit name and returns the first
    ''' such index, or −1 when none matches.
    ''' </summary>
    Private Function UnitRow(ByVal unit As String) As Integer
        For row As Integer = 0 To unitTable.GetUpperBound(0)
            If unitTable(row, 0) = cbxQuantity.Text And unitTable(row, 1) = unit Then Return row
        Next
        Return -1
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
