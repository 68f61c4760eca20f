Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the first of four option buttons whose captions are swapped per quantity. Most
    ''' captions pass the typed amount and a single factor to units_solutions. Year, Degree and
    ''' Kelvin instead choose by ComboBox_units. A caption or combo value with no case converts
    ''' nothing but is still labelled.
    ''' </summary>
    Private Sub radioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton1.CheckedChanged
        ' Runs on both passes of a click: once when the button is checked, and again when the
        ' clear at the end re-enters the handler.
        units_check()
        Select Case radioButton1.Text
            Case "mm^2"
                ' 1E-6 m^2 per mm^2, 0.001 m squared; 500 typed gives 0.0005 m^2.
                units_solutions(CDbl(txtunitinput.Text), 0.000001)
            Case "g/m^3"
                ' 0.001 kg/m^3 per g/m^3. mg/l on radioButton2 passes the same 0.001, since 1 mg
                ' per litre is 1 g per m^3.
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "ft pdl"
                ' 0.04214 is shared with ft pdl/s below: J per ft pdl here, W per ft pdl/s there.
                units_solutions(CDbl(txtunitinput.Text), 0.04214)
            Case "dyne"
                units_solutions(CDbl(txtunitinput.Text), 0.00001)
            Case "Angstrom"
                units_solutions(CDbl(txtunitinput.Text), 0.0000000001)
            Case "carat"
                units_solutions(CDbl(txtunitinput.Text), 0.0002)
            Case "ft pdl/s"
                units_solutions(CDbl(txtunitinput.Text), 0.04214)
            Case "pdl/ft^2"
                units_solutions(CDbl(txtunitinput.Text), 1.4882)
            Case "ft/h"
                ' 0.000084667 m/s per ft/h is 0.3048 m over 3600 s.
                units_solutions(CDbl(txtunitinput.Text), 0.000084667)
            Case "mm^3"
                units_solutions(CDbl(txtunitinput.Text), 0.000000001)
            Case "kcal/m^3"
                units_solutions(CDbl(txtunitinput.Text), 4186.8)
            Case "kJ/kg"
                units_solutions(CDbl(txtunitinput.Text), 1000)
            Case "l/h"
                ' 0.00000027778 m^3/s per l/h is 0.001 m^3 over 3600 s.
                units_solutions(CDbl(txtunitinput.Text), 0.00000027778)
            Case "W/m^2"
                ' Captions already in the base unit, such as W/m^2 and the J and W cases below,
                ' pass 1, so the typed value comes through unchanged.
                units_solutions(CDbl(txtunitinput.Text), 1)
            Case "W/m^2 C"
                units_solutions(CDbl(txtunitinput.Text), 1)
            Case "ton/day(short)"
                ' 0.0105 kg/s per short ton/day: about 907.18 kg over 86,400 s.
                units_solutions(CDbl(txtunitinput.Text), 0.0105)
            Case "kg/h m^2"
                ' 0.00027778 is 1/3600, the per-hour to per-second step; kg/m h below uses it too.
                units_solutions(CDbl(txtunitinput.Text), 0.00027778)
            Case "cm^3/g"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "J/k C"
                units_solutions(CDbl(txtunitinput.Text), 1)
            Case "W/m C"
                units_solutions(CDbl(txtunitinput.Text), 1)
            Case "kg/m h"
                units_solutions(CDbl(txtunitinput.Text), 0.00027778)
            Case "ft^2/h"
                units_solutions(CDbl(txtunitinput.Text), 0.000025806)
            Case "lb/h ft"
                units_solutions(CDbl(txtunitinput.Text), 0.00041338)
            Case "kg/h m^2 atm"
                units_solutions(CDbl(txtunitinput.Text), 0.0000000027414)
            Case "Year"
                ' Factors here are years per combo unit. Day is 1/365.25 = 0.0027379, Hour is that
                ' over 24 = 0.00011408, and so on down to Second. The combo is read through
                ' MainForm.DefInstance rather than Me.
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Year"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Day"
                        units_solutions(CDbl(txtunitinput.Text), 0.0027379)
                    Case "Hour"
                        units_solutions(CDbl(txtunitinput.Text), 0.00011408)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 0.0000019013)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 0.000000031688)
                End Select
            Case "Degree"
                ' Degrees per combo unit: Minute 1/60, Second 1/3600, Radian about 180/π = 57.296
                ' and Revolution 360.
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Degree"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 0.016667)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 0.00027778)
                    Case "Radian"
                        units_solutions(CDbl(txtunitinput.Text), 57.296)
                    Case "Revolution"
                        units_solutions(CDbl(txtunitinput.Text), 360)
                End Select
            ' These cases write label3 and Label4 themselves because an offset is involved.
            ' Example: 32 Fahrenheit gives 5/9 × 0 + 273.15 = 273.15, and 491.67 Rankine gives 5/9
            ' × 491.67 ≈ 273.15.
            Case "Kelvin"
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Kelvin"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Rankine"
                        ' VB's / always divides as Double, so 5 / 9 is about 0.5556 and not 0; 900
                        ' Rankine gives 500.
                        label3.Text = CStr((5 / 9) * CDbl(txtunitinput.Text))
                        ' Label4 shows the formula as plain text with X standing for the typed
                        ' value; it is not evaluated.
                        Label4.Text = "5/9 * X"
                    Case "Celsius"
                        label3.Text = CStr(CDbl(txtunitinput.Text) + 273.15)
                        Label4.Text = "X + 273.15"
                    Case "Fahrenheit"
                        label3.Text = CStr((5 / 9) * (CDbl(txtunitinput.Text) - 32) + 273.15)
                        Label4.Text = "5/9 * (X - 32) + 273.15"
                End Select
            Case "N m/kg"
                units_solutions(CDbl(txtunitinput.Text), 1)
        End Select
        ' The nested pass raised by this clear finds the button already False. Its own clear
        ' therefore raises nothing, and the recursion stops after one level.
        radioButton1.Checked = False
        ' Reached twice per click, first by the nested pass and then by this one, with the same
        ' caption both times.
        units_label(radioButton1.Text)
    End Sub

    ''' <summary>
    ''' Same shape as radioButton1. Day, the angle Minute and Rankine take their factor or formula
    ''' from ComboBox_units.
    ''' </summary>
    Private Sub radioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton2.CheckedChanged
        units_check()
        Select Case radioButton2.Text
            Case "km^2"
                ' 1E+06 m^2 per km^2, 1000 m squared.
                units_solutions(CDbl(txtunitinput.Text), 1000000)
            Case "mg/l"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "erg"
                ' 1E-7 J per erg; erg/s on radioButton14 uses the same number in W.
                units_solutions(CDbl(txtunitinput.Text), 0.0000001)
            Case "mN"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "cm"
                units_solutions(CDbl(txtunitinput.Text), 0.01)
            Case "dram"
                units_solutions(CDbl(txtunitinput.Text), 0.0017718)
            Case "Btu/hr"
                ' 0.29307 W per Btu/hr: about 1055.1 J over 3600 s.
                units_solutions(CDbl(txtunitinput.Text), 0.29307)
            Case "kgf/m^2"
                ' 9.8067 Pa per kgf/m^2: the 9.8067 N of one kgf, as on radioButton4, over 1 m^2.
                units_solutions(CDbl(txtunitinput.Text), 9.8067)
            Case "mm/s"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "cm^3"
                units_solutions(CDbl(txtunitinput.Text), 0.000001)
            Case "Btu/ft^3"
                units_solutions(CDbl(txtunitinput.Text), 37259)
            Case "Btu/lb"
                ' 2326 J/kg per Btu/lb: about 1055.06 J over 0.45359 kg.
                units_solutions(CDbl(txtunitinput.Text), 2326)
            Case "US gal/h"
                ' 0.0000010515 m^3/s per US gal/h: 0.0037853 m^3, the US gal of radioButton11,
                ' over 3600 s.
                units_solutions(CDbl(txtunitinput.Text), 0.0000010515)
            Case "kcal/h ft^2"
                units_solutions(CDbl(txtunitinput.Text), 12.518)
            Case "J/sm^2k"
                units_solutions(CDbl(txtunitinput.Text), 1)
            Case "tonne/day"
                ' 0.011574 kg/s per tonne/day: 1000 kg over 86,400 s. The same digits reappear
                ' below as the day's share of one second.
                units_solutions(CDbl(txtunitinput.Text), 0.011574)
            Case "lb/h ft^2"
                units_solutions(CDbl(txtunitinput.Text), 0.0013562)
            Case "l/kg"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "kJ/k C"
                units_solutions(CDbl(txtunitinput.Text), 1000)
            Case "kcal/h m C"
                units_solutions(CDbl(txtunitinput.Text), 1.163)
            Case "lb/ft h"
                units_solutions(CDbl(txtunitinput.Text), 0.00041338)
            Case "cm^2/s (or stroke)"
                units_solutions(CDbl(txtunitinput.Text), 0.0001)
            Case "kg/h m^2"
                units_solutions(CDbl(txtunitinput.Text), 0.00027778)
            Case "kg/h m^2 bar"
                units_solutions(CDbl(txtunitinput.Text), 0.0000000027778)
            Case "Day"
                ' Days per combo unit: Year 365.25, Hour 1/24 = 0.041667, Minute 1/1440 =
                ' 0.00069444, Second 1/86400 = 0.000011574.
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Year"
                        units_solutions(CDbl(txtunitinput.Text), 365.25)
                    Case "Day"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Hour"
                        units_solutions(CDbl(txtunitinput.Text), 0.041667)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 0.00069444)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 0.000011574)
                End Select
            Case "Minute"
                ' The combo values here are angles, so this Minute is an arc minute. That gives 60
                ' per degree, about 3437.7 per radian (57.296 × 60) and 21600 per revolution (360
                ' × 60).
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Degree"
                        units_solutions(CDbl(txtunitinput.Text), 60)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 0.016667)
                    Case "Radian"
                        units_solutions(CDbl(txtunitinput.Text), 3437.7)
                    Case "Revolution"
                        units_solutions(CDbl(txtunitinput.Text), 21600)
                End Select
            Case "Rankine"
                ' Example: 100 Celsius gives 9/5 × 100 + 491.67 = 671.67, and 0 Fahrenheit gives
                ' 459.67.
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Kelvin"
                        label3.Text = CStr((9 / 5) * CDbl(txtunitinput.Text))
                        Label4.Text = "9/5 * X"
                    Case "Rankine"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Celsius"
                        label3.Text = CStr((9 / 5) * CDbl(txtunitinput.Text) + 491.67)
                        Label4.Text = "9/5 * X + 491.67"
                    Case "Fahrenheit"
                        label3.Text = CStr(CDbl(txtunitinput.Text) + 459.67)
                        Label4.Text = "X + 459.67"
                End Select
            Case "(Nm^2)/(kg/m^3)"
                units_solutions(CDbl(txtunitinput.Text), 1)
        End Select
        radioButton2.Checked = False
        units_label(radioButton2.Text)
    End Sub

    ''' <summary>
    ''' Runs on every CheckedChanged, both when the option is ticked and when it is cleared. Each
    ''' branch reads txtunitinput.Text with CDbl, which throws InvalidCastException on text that is
    ''' not a number. Nothing in this handler catches it.
    ''' </summary>
    Private Sub radioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton3.CheckedChanged
        units_check()
        ' Each Case label is compared with the option's Text, so the Text must match a label
        ' exactly. A Text or ComboBox_units value with no matching label makes no conversion here.
        Select Case radioButton3.Text
            Case "grain/ft^3"
                units_solutions(CDbl(txtunitinput.Text), 0.0022884)
            Case "fl bf"
                units_solutions(CDbl(txtunitinput.Text), 1.3558)
            Case "mile^2"
                ' The # suffix makes the literal a Double; 2.59E+06 m^2 per mile^2.
                units_solutions(CDbl(txtunitinput.Text), 2590000.0#)
            Case "tonnef"
                units_solutions(CDbl(txtunitinput.Text), 9806.7)
            Case "Deci. metre"
                units_solutions(CDbl(txtunitinput.Text), 0.1)
            Case "grain"
                ' 0.0000648 kg per grain. grain/ft^3 above is this mass over 0.028317 m^3:
                ' 0.0000648 / 0.028317 ≈ 0.0022884.
                units_solutions(CDbl(txtunitinput.Text), 0.0000648)
            Case "chu/hr"
                units_solutions(CDbl(txtunitinput.Text), 0.52754)
            Case "lbf/ft^2"
                ' 47.88 Pa per lbf/ft^2: about 4.4482 N over the 0.092903 m^2 of one ft^2.
                units_solutions(CDbl(txtunitinput.Text), 47.88)
            Case "ft/min"
                ' 0.00508 m/s per ft/min is 0.3048 m over 60 s.
                units_solutions(CDbl(txtunitinput.Text), 0.00508)
            Case "in^3"
                ' 0.000016387 m^3 per in^3 is 0.0254 cubed.
                units_solutions(CDbl(txtunitinput.Text), 0.000016387)
            Case "Chu/ft^3"
                units_solutions(CDbl(txtunitinput.Text), 67067)
            Case "Cal/g"
                units_solutions(CDbl(txtunitinput.Text), 4186.8)
            Case "Btu/h ft^2"
                units_solutions(CDbl(txtunitinput.Text), 3.1546)
            Case "W/m^2 k"
                units_solutions(CDbl(txtunitinput.Text), 1)
            Case "lb/hr"
                units_solutions(CDbl(txtunitinput.Text), 0.000126)
            Case "lb/s ft^2"
                units_solutions(CDbl(txtunitinput.Text), 4.8824)
            Case "ft^3/kg"
                ' The per-kg part is unchanged, so ft^3/kg takes the plain 0.028317 m^3 of one
                ' ft^3.
                units_solutions(CDbl(txtunitinput.Text), 0.028317)
            Case "cal/g C"
                units_solutions(CDbl(txtunitinput.Text), 4186.3)
            Case "btu/h ft F"
                units_solutions(CDbl(txtunitinput.Text), 1.7308)
            Case "Uk gal/h"
                units_solutions(CDbl(txtunitinput.Text), 0.000001263)
            Case "mN s/m^2 (cp)"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "m^2/h"
                ' 0.00027778 m^2/s per m^2/h, again 1/3600.
                units_solutions(CDbl(txtunitinput.Text), 0.00027778)
            Case "g/s cm^2"
                ' 10 kg/(s m^2) per g/s cm^2: 0.001 kg over 0.0001 m^2.
                units_solutions(CDbl(txtunitinput.Text), 10)
            Case "kg/h ft^2"
                units_solutions(CDbl(txtunitinput.Text), 0.00299)
            Case "g/s cm^2 atm"
                units_solutions(CDbl(txtunitinput.Text), 0.000098087)
            ' For time and angle options the factor depends on ComboBox_units. It is how many of
            ' this unit make one of the listed unit, e.g. Day gives 1440 because 24 × 60 = 1440
            ' minutes.
            Case "Minute"
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Year"
                        units_solutions(CDbl(txtunitinput.Text), 525900)
                    Case "Day"
                        units_solutions(CDbl(txtunitinput.Text), 1440)
                    Case "Hour"
                        units_solutions(CDbl(txtunitinput.Text), 60)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 0.01667)
                End Select
            ' Here Second is an arc second: one degree is 60 × 60 = 3600, and one revolution is
            ' 360 × 3600 = 1296000.
            Case "Second"
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Degree"
                        units_solutions(CDbl(txtunitinput.Text), 3600)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 60)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Radian"
                        units_solutions(CDbl(txtunitinput.Text), 206300)
                    Case "Revolution"
                        units_solutions(CDbl(txtunitinput.Text), 1296000)
                End Select
            ' Temperature scales differ by an offset as well as a factor, so these cases write the
            ' result to label3 and the formula to Label4 directly instead of calling
            ' units_solutions. Example: 300 Kelvin gives 300 - 273.15 = 26.85.
            Case "Celsius"
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Kelvin"
                        label3.Text = CStr(CDbl(txtunitinput.Text) - 273.15)
                        Label4.Text = "X - 273.15"
                    Case "Rankine"
                        label3.Text = CStr((5 / 9) * ((CDbl(txtunitinput.Text) - 459.67) - 32))
                        Label4.Text = "5/9 * ((X - 459.67) - 32)"
                    Case "Celsius"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Fahrenheit"
                        ' Example: 212 Fahrenheit gives 5/9 × (212 - 32) = 100.
                        label3.Text = CStr((5 / 9) * ((CDbl(txtunitinput.Text) - 32)))
                        Label4.Text = "(5/9)*(X - 32)"
                End Select
            Case "atm/(g/cm^3)"
                ' 101.33 is the 101330 Pa of one atm divided by 1000, the kg/m^3 in one g/cm^3.
                units_solutions(CDbl(txtunitinput.Text), 101.33)
            Case "UK gal/h"
                ' Both this case and the "Uk gal/h" case above pass 0.000001263: about 0.004546
                ' m^3 over 3600 s.
                units_solutions(CDbl(txtunitinput.Text), 0.000001263)
        End Select
        ' Clearing the check lets the same option raise CheckedChanged again on the next click.
        ' The clear itself also raises CheckedChanged, so this handler runs once more with Checked
        ' False.
        radioButton3.Checked = False
        units_label(radioButton3.Text)
    End Sub


    ''' <summary>
    ''' Same pattern as radioButton3_CheckedChanged, for the second set of unit options.
    ''' </summary>
    Private Sub radioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton4.CheckedChanged
        units_check()
        Select Case radioButton4.Text
            Case "kg/l"
                ' A Double literal again; 1 kg/l is 1000 kg/m^3.
                units_solutions(CDbl(txtunitinput.Text), 1000.0#)
            Case "cal"
                units_solutions(CDbl(txtunitinput.Text), 4.1868)
            Case "kgf"
                units_solutions(CDbl(txtunitinput.Text), 9.8067)
            Case "yd^2"
                ' 0.83613 m^2 per yd^2 is 0.9144 squared.
                units_solutions(CDbl(txtunitinput.Text), 0.83613)
            Case "English mile"
                ' 1609 m per mile, so 5 typed gives 8045 m.
                units_solutions(CDbl(txtunitinput.Text), 1609)
            Case "grams"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "kcal/hr"
                units_solutions(CDbl(txtunitinput.Text), 1.163)
            Case "mm water"
                ' 1 mm of water over 1 m^2 is 0.001 m^3, about 1 kg, whose weight is 9.8067 N.
                ' That is why the number matches kgf.
                units_solutions(CDbl(txtunitinput.Text), 9.8067)
            Case "ft/s"
                ' 0.3048 m/s per ft/s, the foot that the other ft factors are built from.
                units_solutions(CDbl(txtunitinput.Text), 0.3048)
            Case "dm^3 or (l)"
                units_solutions(CDbl(txtunitinput.Text), 0.001)
            Case "cal/cm^3"
                ' 4186800 J/m^3 per cal/cm^3: 4.1868 J over 1E-6 m^3.
                units_solutions(CDbl(txtunitinput.Text), 4186800)
            Case "Chu/lb"
                units_solutions(CDbl(txtunitinput.Text), 4186.8)
            Case "kcal/h ft^2"
                units_solutions(CDbl(txtunitinput.Text), 12.51)
            Case "kcal/h m^2 C"
                units_solutions(CDbl(txtunitinput.Text), 1.163)
            Case "ton/day(long)"
                ' 0.01176 kg/s per ton/day(long): about 1016 kg over 86,400 s.
                units_solutions(CDbl(txtunitinput.Text), 0.01176)
            Case "g/s cm^2"
                units_solutions(CDbl(txtunitinput.Text), 10)
            Case "ft^3/lb"
                ' 0.062428 m^3/kg per ft^3/lb: 0.028317 m^3 over 0.45359 kg.
                units_solutions(CDbl(txtunitinput.Text), 0.062428)
            Case "chu/lb C"
                units_solutions(CDbl(txtunitinput.Text), 4186.3)
            Case "chu/h ft C"
                units_solutions(CDbl(txtunitinput.Text), 1.7308)
            Case "barrel/day (petroleum, US)"
                ' 0.00000184 m^3/s per barrel/day: about 0.159 m^3 over 86,400 s.
                units_solutions(CDbl(txtunitinput.Text), 0.00000184)
            Case "g/cm s (or Poise)"
                ' 0.1 Pa s per Poise (g/cm s): 0.001 kg over 0.01 m and 1 s.
                units_solutions(CDbl(txtunitinput.Text), 0.1)
            Case "ft^2/s"
                ' 0.092903 m^2/s per ft^2/s, the ft^2 factor of radioButton11 taken per second.
                units_solutions(CDbl(txtunitinput.Text), 0.092903)
            Case "g/s cm^2"
                units_solutions(CDbl(txtunitinput.Text), 10)
            Case "kg/s m^2 (N/m^2)"
                units_solutions(CDbl(txtunitinput.Text), 1)
            ' Factors are hours per listed unit. Example: Year gives 8766, i.e. 365.25 days × 24
            ' hours.
            Case "Hour"
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Year"
                        units_solutions(CDbl(txtunitinput.Text), 8766)
                    Case "Day"
                        units_solutions(CDbl(txtunitinput.Text), 24)
                    Case "Hour"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 0.01667)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 0.0002778)
                End Select
            ' Factors are radians per listed unit. Example: Degree gives about π/180 = 0.01745,
            ' and Revolution about 2π = 6.283.
            Case "Radian"
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Degree"
                        units_solutions(CDbl(txtunitinput.Text), 0.01745)
                    Case "Minute"
                        units_solutions(CDbl(txtunitinput.Text), 0.0002909)
                    Case "Second"
                        units_solutions(CDbl(txtunitinput.Text), 0.000004848)
                    Case "Radian"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                    Case "Revolution"
                        units_solutions(CDbl(txtunitinput.Text), 6.283)
                End Select
            Case "Fahrenheit"
                Select Case MainForm.DefInstance.ComboBox_units.Text
                    Case "Kelvin"
                        ' Subtracting -32 adds 32, as the formula shown in Label4 states.
                        label3.Text = CStr((9 / 5) * (CDbl(txtunitinput.Text) - 273.15) - (-32))
                        Label4.Text = "9/5 * (X - 273.15) + 32"
                    Case "Rankine"
                        ' Example: 491.67 Rankine gives 32 Fahrenheit.
                        label3.Text = CStr(CDbl(txtunitinput.Text) - 459.67)
                        Label4.Text = "X - 459.67"
                    Case "Celsius"
                        ' Example: 100 Celsius gives 9/5 × 100 + 32 = 212.
                        label3.Text = CStr((9 / 5) * (CDbl(txtunitinput.Text)) - (-32))
                        Label4.Text = "(9/5)*(X) + 32"
                    Case "Fahrenheit"
                        units_solutions(CDbl(txtunitinput.Text), 1)
                End Select
            Case "atm/(kg/ft^3)"
                ' 2869.3 is the 101330 Pa of one atm divided by about 35.315 kg/m^3, which is 1 kg
                ' per the 0.028317 m^3 of one ft^3.
                units_solutions(CDbl(txtunitinput.Text), 2869.3)
            Case "barrel/day (pertroleum, US)"
                units_solutions(CDbl(txtunitinput.Text), 0.00000184)
        End Select
        ' Clearing the check lets the same option fire again on the next click, and re-enters this
        ' handler once with Checked False.
        radioButton4.Checked = False
        units_label(radioButton4.Text)
    End Sub

End Class
