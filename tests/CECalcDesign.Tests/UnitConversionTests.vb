''' <summary>
''' Drives frmUnitConversion through its quantity list, unit lists, value box and Convert button,
''' and reads the result label. Convert sets the quantity, then both units, then the value, clicks,
''' and returns the label's text. The tests check the sixteen quantities in order, conversions by
''' factor and by offset, and that a value that does not parse keeps the last result.
''' </summary>
Public Class UnitConversionTests

    Private Function Convert(ByVal form As frmUnitConversion, ByVal quantity As String, ByVal fromUnit As String, ByVal toUnit As String, ByVal value As String) As String
        form.cbxQuantity.SelectedItem = quantity
        form.cbxFrom.SelectedItem = fromUnit
        form.cbxTo.SelectedItem = toUnit
        Type(form.txtbxValue, value)
        form.btnConvert.PerformClick()
        ' Returns whatever the label holds after the click, so a click that converts nothing
        ' returns the previous result.
        Return form.lblOutput.Text
    End Function

    <Fact>
    Sub OffersTheSixteenQuantitiesOfTheMainWindow()
        Dim form = Shown(Of frmUnitConversion)()
        Assert.Equal({"Acceleration", "Angles", "Area", "Density", "Energy", "Flow", "Force", "Light", "Length", "Mass", "Power", "Pressure", "Temperature", "Torque", "Velocity", "Volume"},
                     form.cbxQuantity.Items.Cast(Of String)())
        form.Close()
    End Sub

    <Fact>
    Sub ConvertsByFactorAndTemperatureByOffset()
        Dim form = Shown(Of frmUnitConversion)()
        Assert.Equal("3.05", Convert(form, "Length", "ft", "m", "10"))
        Assert.Equal("2.47", Convert(form, "Area", "hectare", "acre", "1"))
        ' Temperature needs an offset as well as a factor: 212 °F gives 100 °C, and −40 is the
        ' same on both scales.
        Assert.Equal("100.00", Convert(form, "Temperature", "°F", "°C", "212"))
        Assert.Equal("-40.00", Convert(form, "Temperature", "°C", "°F", "-40"))
        form.Close()
    End Sub

    <Fact>
    Sub AValueThatDoesNotParseLeavesTheResult()
        Dim form = Shown(Of frmUnitConversion)()
        Assert.Equal("6.89", Convert(form, "Pressure", "psi", "kPa", "1"))
        ' "one" does not parse, so the label keeps 6.89 from the 1 psi conversion.
        Assert.Equal("6.89", Convert(form, "Pressure", "psi", "kPa", "one"))
        form.Close()
    End Sub

End Class
