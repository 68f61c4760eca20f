''' <summary>Tools > Units: pick a quantity, type a value, check a unit button, read label3/Label4.</summary>
Public Class UnitsTests
    ''' <summary>
    ''' Reselects the quantity, then sets the checkbox, optional combo unit and value before
    ''' checking the unit button, and reads label3 right after, so the conversion must already be
    ''' shown once Checked is set.
    ''' </summary>
    Private Function Convert(ByVal quantity As String, ByVal value As String, ByVal button As RadioButton, Optional ByVal ticked As Boolean = False, Optional ByVal combo As String = Nothing) As String
        ClickMenu("&Units")
        PickNode(quantity)
        Dim f = Main()
        ' Assigned on every call so a tick left by an earlier call cannot carry over; ticked
        ' reverses the direction, turning 2 into 2000 unticked and 0.002 ticked.
        f.checkBox1.Checked = ticked
        If combo IsNot Nothing Then f.ComboBox_units.Text = combo
        f.txtunitinput.Text = value
        button.Checked = True
        Return f.label3.Text
    End Function

    <Fact>
    Public Sub Units_converts_the_typed_value_by_the_checked_unit()
        Dim f = Main()
        Assert.Equal("2000.0000", Convert("Length", "2", f.radioButton8))
        Assert.Equal("1000", f.Label4.Text)
        Assert.Equal(".0020", Convert("Length", "2", f.radioButton8, True))
        ' 300 K gives 300 − 273.15 = 26.85; temperature results are not given four decimals.
        Assert.Equal("26.85", Convert("Temperature", "300", f.radioButton3, combo:="Kelvin"))
    End Sub

    <Fact>
    Public Sub Unitset_sets_the_decimals_shown()
        Dim dialog = frmunitset.DefInstance
        ' The handler clicks OK as soon as the unit-set dialog is shown, with "0.00" chosen
        ' beforehand, so the menu click returns with the dialog hidden.
        Dim ok As EventHandler = Sub() dialog.btnok.PerformClick()
        dialog.cmbunitset.Text = "0.00"
        AddHandler dialog.Shown, ok
        Try
            ClickMenu("&Unitset")
            Assert.False(dialog.Visible)
            Assert.Equal("2000.00", Convert("Length", "2", Main().radioButton8))
        Finally
            RemoveHandler dialog.Shown, ok
            ' strunit_set goes back to four decimals because the other tests expect results such
            ' as "2000.0000".
            strunit_set = ".0000"
        End Try
    End Sub

    <Fact>
    Public Sub Unit_without_a_number_warns_and_converts_one()
        Dim result As String = Nothing
        ' Non-numeric input shows one warning and converts as if 1 was typed, giving 1 × 1000.
        Dim shown = Dialogs(Sub() result = Convert("Length", "abc", Main().radioButton8))
        Assert.Contains("You Must First enter a UNIT value", shown.Single())
        Assert.Equal("1000.0000", result)
    End Sub

    <Fact>
    Public Sub First_two_unit_buttons_convert()
        Dim f = Main()
        ' 1 km² is 1,000,000 m², and the next line converts it back.
        Assert.Equal("1000000.0000", Convert("Area", "1", f.radioButton2))
        Assert.Equal("km^2 selected unit", f.Label5.Text)
        Assert.Equal("1.0000", Convert("Area", "1000000", f.radioButton1))
        Assert.Equal("365.2500", Convert("Time", "1", f.radioButton2, combo:="Year"))
        ' 212 °F is (212 − 32) × 5/9 + 273.15 = 373.15 K, and 212 + 459.67 = 671.67 °R.
        Assert.Equal("373.15", Convert("Temperature", "212", f.radioButton1, combo:="Fahrenheit"))
        Assert.Equal("671.67", Convert("Temperature", "212", f.radioButton2, combo:="Fahrenheit"))
        Assert.Equal("converted to Rankine", f.Label6.Text)
    End Sub

    <Fact>
    Public Sub Captions_and_factors_convert()
        Dim f = Main()
        Assert.Equal("101.3300", Convert("Pressure", "1", f.radioButton19))
        Assert.Equal("1.0000", Convert("Heat Trans", "1", f.radioButton3))
        Assert.Equal("4186.3000", Convert("Spheat", "1", f.radioButton5))
        Assert.Equal("1.7308", Convert("Therm. Con.", "1", f.radioButton3))
        Assert.Equal(New String() {"W/m C", "kcal/h m C", "btu/h ft F", "chu/h ft C", "kcal/h ft C", "cal/s cm C"},
                     {f.radioButton1, f.radioButton2, f.radioButton3, f.radioButton4, f.radioButton5, f.radioButton6}.Select(Function(r) r.Text).ToArray())
        Assert.True(f.radioButton6.Visible And Not f.radioButton7.Visible)
        Assert.Equal("212", Convert("Temperature", "671.67", f.radioButton4, combo:="Rankine"))
        Assert.Equal("1.0000", Convert("Vol. Flow", "1000000", f.radioButton7))
        Assert.Equal(".0364", Convert("Volume", "1", f.radioButton7))
        Assert.Equal("4186.8000", Convert("Spheat", "1", f.radioButton6))
        Assert.Equal("9.1134", Convert("Viscosity(ABS)", "10000", f.radioButton8))
        Assert.Equal(".0229", Convert("Density", "10", f.radioButton3))
        Assert.Equal("200000.0000", Convert("Henry's law", "2", f.radioButton6))
        Assert.Equal("30.0000", Convert("Mass Trans1", "3", f.radioButton3))
        Convert("Energy", "1", f.radioButton6)
        Assert.Equal("J SI unit", f.Label6.Text)
    End Sub
End Class
