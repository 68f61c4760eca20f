' Sets up the unit-choice controls on the shared main form for one quantity name passed in as a
' string. The routine may first call two helpers, then blanks four labels, then uses a Select Case
' on the name. Each branch writes the base SI unit caption into Label6, shows a run of numbered
' radio buttons and captions them, and for Time, Plane Angle and Temperature it also fills a combo
' box. After the Select, Label6 is copied into lab_siunit, and that text goes on into Label5 when
' checkBox1 is ticked. Because of that chain, Label6 must be set before the closing block runs.
' All state it changes lives on the form; the routine keeps none of its own.
Partial Module mod_common

    ''' <summary>
    ''' selunit has no As clause, so it is an Object and every comparison with a string literal
    ''' below is resolved at run time. Matching is an exact string comparison with no trimming. A
    ''' name spelled differently from every Case label matches nothing, so it leaves only the
    ''' cleared labels, checkBox1 shown, and the generic SI caption built at the end.
    ''' </summary>
    Public Sub setup_units_options(ByVal selunit)

        ' Not binds more loosely than =, so each test reads as Not (selunit = ...). The helpers
        ' run for every name except these three group names. For those three, the rest of the
        ' routine still runs, and since no Case below matches them, Label6 stays empty.
        If Not selunit = "Plane/Time/Temp" And Not selunit = "Heat/Mass Transfer" And Not selunit = "Common SI Units" Then

            ' units_visible is called before units_options_false, and both run before anything
            ' below, so the Select branch has the last word on any control they also set.
            units_visible()
            units_options_false()

        End If

        ' Every member reference that starts with a dot inside this block goes to this one shared
        ' form instance. Nothing is built or passed around; the form itself carries the whole
        ' result.
        With MainForm.DefInstance
            ' checkBox1 is shown for every quantity at the start. Only the Time, Plane Angle and
            ' Temperature branches hide and untick it again, and that also stops the SI caption
            ' being copied into Label5 at the end.
            .checkBox1.Visible = True
            ' The four labels are blanked before the Select so that text from the previous
            ' quantity does not survive. Label6 has to start empty because it feeds lab_siunit
            ' after the Select, and a name with no matching Case leaves it empty.
            .Label5.Text = ""
            .Label6.Text = ""
            .label3.Text = ""
            .Label4.Text = ""
            ' Each branch sets Label6 to the SI base unit, then makes radio buttons visible from
            ' radioButton1 upward and captions them in the same numbered order. Nothing in this
            ' routine sets a radio button invisible, so a button shown earlier keeps its last
            ' visibility and caption unless something else changes it. To add a unit to a
            ' quantity, make the next numbered button visible and give it text in the same branch.
            Select Case selunit
                ' Area shows eleven buttons. Label6 here ends with a trailing space, so lab_siunit
                ' later reads m^2 followed by two spaces and then SI unit.
                Case "Area"
                    .Label6.Text = "m^2 "
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton1.Text = "mm^2"
                    .radioButton2.Text = "km^2"
                    .radioButton3.Text = "mile^2"
                    .radioButton4.Text = "yd^2"
                    .radioButton5.Text = "cm^2"
                    .radioButton6.Text = "in^2"
                    .radioButton7.Text = "ft^2"
                    .radioButton8.Text = "acre"
                    .radioButton9.Text = "ha"
                    .radioButton10.Text = "um^2"
                    .radioButton11.Text = "dm^2"
                ' Density shows ten buttons against kg/m^3. The three lb/ft^3 entries differ only
                ' in their parenthesised suffix, and that suffix is all the user sees to tell them
                ' apart.
                Case "Density"
                    .Label6.Text = "kg/m^3"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton1.Text = "g/m^3"
                    .radioButton2.Text = "mg/l"
                    .radioButton3.Text = "grain/ft^3"
                    .radioButton4.Text = "kg/l"
                    .radioButton5.Text = "lb/ft^3(liquid)"
                    .radioButton6.Text = "lb/ft^3(solid)"
                    .radioButton7.Text = "g/cm^3"
                    .radioButton8.Text = "lb/UK gal"
                    .radioButton9.Text = "lb/ft^3 (gas)"
                    .radioButton10.Text = "lb/US gal"

                ' Energy fills radioButton1 through radioButton13 against a base unit of J.
                Case "Energy"
                    .Label6.Text = "J"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton1.Text = "ft pdl"
                    .radioButton2.Text = "erg"
                    .radioButton3.Text = "fl bf"
                    .radioButton4.Text = "cal"
                    .radioButton5.Text = "kgf m"
                    .radioButton6.Text = "KJ"
                    .radioButton7.Text = "MJ"
                    .radioButton8.Text = "kwh"
                    .radioButton9.Text = "therm"
                    .radioButton10.Text = "chu"
                    .radioButton11.Text = "hp-hr(British)"
                    .radioButton12.Text = "hp-hr(metric)"
                    .radioButton13.Text = "Btu"
                ' Force shows nine buttons with N as the base, so lab_siunit becomes N, a space,
                ' and SI unit.
                Case "Force"
                    .Label6.Text = "N"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton1.Text = "dyne"
                    .radioButton2.Text = "mN"
                    .radioButton3.Text = "tonnef"
                    .radioButton4.Text = "kgf"
                    .radioButton5.Text = "kN"
                    .radioButton6.Text = "tonf"
                    .radioButton7.Text = "pdl"
                    .radioButton8.Text = "lbf"
                    .radioButton9.Text = "MegaNewton"
                ' Length shows fifteen buttons with m as the base. Several captions are spelled
                ' out as words rather than symbols, which affects only what is displayed.
                Case "Length"
                    .Label6.Text = "m"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton14.Visible = True
                    .radioButton15.Visible = True
                    .radioButton1.Text = "Angstrom"
                    .radioButton2.Text = "cm"
                    .radioButton3.Text = "Deci. metre"
                    .radioButton4.Text = "English mile"
                    .radioButton5.Text = "foot"
                    .radioButton6.Text = "geographical mile"
                    .radioButton7.Text = "inches"
                    .radioButton8.Text = "km"
                    .radioButton9.Text = "mile"
                    .radioButton10.Text = "micro. metre"
                    .radioButton11.Text = "mm"
                    .radioButton12.Text = "Nano metre"
                    .radioButton13.Text = "Nautical mile"
                    .radioButton14.Text = "pico. metre"
                    .radioButton15.Text = "yard"
                ' Mass shows ten buttons, and its base caption is written Kg.
                Case "Mass"
                    .Label6.Text = "Kg"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton1.Text = "carat"
                    .radioButton2.Text = "dram"
                    .radioButton3.Text = "grain"
                    .radioButton4.Text = "grams"
                    .radioButton5.Text = "mg"
                    .radioButton6.Text = "pounds"
                    .radioButton7.Text = "tonne"
                    .radioButton8.Text = "ton(long)"
                    .radioButton9.Text = "ton(short)"
                    .radioButton10.Text = "oz"
                ' Power shows sixteen buttons with J/s as the base, one more than Length.
                Case "Power"
                    .Label6.Text = "J/s"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton14.Visible = True
                    .radioButton15.Visible = True
                    .radioButton16.Visible = True
                    .radioButton1.Text = "ft pdl/s"
                    .radioButton2.Text = "Btu/hr"
                    .radioButton3.Text = "chu/hr"
                    .radioButton4.Text = "kcal/hr"
                    .radioButton5.Text = "ft lbf/s"
                    .radioButton6.Text = "cal/s"
                    .radioButton7.Text = "hp(British)"
                    .radioButton8.Text = "tonne-cal/hr"
                    .radioButton9.Text = "ton refrigeration"
                    .radioButton10.Text = "hp(metric)"
                    .radioButton11.Text = "therm/hr"
                    .radioButton12.Text = "btu/s"
                    .radioButton13.Text = "kcal/s"
                    .radioButton14.Text = "erg/s"
                    .radioButton15.Text = "(m^3) atm/hr"
                    .radioButton16.Text = "ft lbf/min"
                ' Pressure is the largest branch, making radioButton1 through radioButton21
                ' visible. The form therefore has to declare at least twenty-one numbered radio
                ' buttons for this routine to compile against it.
                Case "Pressure"
                    .Label6.Text = "N/m^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton13.Visible = True
                    .radioButton14.Visible = True
                    .radioButton15.Visible = True
                    .radioButton16.Visible = True
                    .radioButton17.Visible = True
                    .radioButton18.Visible = True
                    .radioButton19.Visible = True
                    .radioButton20.Visible = True
                    .radioButton21.Visible = True
                    .radioButton1.Text = "pdl/ft^2"
                    .radioButton2.Text = "kgf/m^2"
                    .radioButton3.Text = "lbf/ft^2"
                    .radioButton4.Text = "mm water"
                    .radioButton5.Text = "cm water"
                    .radioButton6.Text = "m water"
                    .radioButton7.Text = "in water"
                    .radioButton8.Text = "ft water"
                    .radioButton9.Text = "pdl/in^2"
                    .radioButton10.Text = "in Hg"
                    .radioButton11.Text = "torr (or mmHg)"
                    .radioButton12.Text = "N/mm^2"
                    .radioButton13.Text = "bar"
                    .radioButton14.Text = "mbar"
                    .radioButton15.Text = "psi"
                    .radioButton16.Text = "in Hg"
                    .radioButton17.Text = "at"
                    .radioButton18.Text = "atm"
                    .radioButton19.Text = "matm"
                    .radioButton20.Text = "dyn/cm^2"
                    .radioButton21.Text = "tonf/in^2"
                ' Velocity needs only six buttons against m/s. Buttons seven and up are not
                ' touched by this branch.
                Case "Velocity"
                    .Label6.Text = "m/s"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton1.Text = "ft/h"
                    .radioButton2.Text = "mm/s"
                    .radioButton3.Text = "ft/min"
                    .radioButton4.Text = "ft/s"
                    .radioButton5.Text = "cm/s"
                    .radioButton6.Text = "mile/h"
                ' Volume shows twelve buttons with m^3 as the base.
                Case "Volume"
                    .Label6.Text = "m^3"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton9.Visible = True
                    .radioButton10.Visible = True
                    .radioButton11.Visible = True
                    .radioButton12.Visible = True
                    .radioButton1.Text = "mm^3"
                    .radioButton2.Text = "cm^3"
                    .radioButton3.Text = "in^3"
                    .radioButton4.Text = "dm^3 or (l)"
                    .radioButton5.Text = "ft^3"
                    .radioButton6.Text = "US bushel (dry)"
                    .radioButton7.Text = "Uk bushel (dry)"
                    .radioButton8.Text = "barrel (petroleum US)"
                    .radioButton9.Text = "yd^3"
                    .radioButton10.Text = "Uk gal"
                    .radioButton11.Text = "US gal"
                    .radioButton12.Text = "lube oil barrel"
                ' The Cal. Value branch shows six buttons against J/m^3.
                Case "Cal. Value"
                    .Label6.Text = "J/m^3"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton1.Text = "kcal/m^3"
                    .radioButton2.Text = "Btu/ft^3"
                    .radioButton3.Text = "Chu/ft^3"
                    .radioButton4.Text = "cal/cm^3"
                    .radioButton5.Text = "therm/ft^3"
                    .radioButton6.Text = "MJ/m^3"
                ' Enthalpy shows five buttons against J/kg.
                Case "Enthalpy"
                    .Label6.Text = "J/kg"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = "kJ/kg"
                    .radioButton2.Text = "Btu/lb"
                    .radioButton3.Text = "Cal/g"
                    .radioButton4.Text = "Chu/lb"
                    .radioButton5.Text = "kcal/kg"
                ' The Vol. Flow branch shows seven buttons against m^3/s.
                Case "Vol. Flow"
                    .Label6.Text = "m^3/s"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = "l/h"
                    .radioButton2.Text = "US gal/h"
                    .radioButton3.Text = "UK gal/h"
                    .radioButton4.Text = "barrel/day (petroleum, US)"
                    .radioButton5.Text = "ft^3/h"
                    .radioButton6.Text = "m^3/day"
                    .radioButton7.Text = "cm^3/s"

                ' Heat Flux and Heat Trans share the base caption J/sm^2, so lab_siunit reads the
                ' same for both. They differ in button count: seven here and eight in Heat Trans.
                Case "Heat Flux"
                    .Label6.Text = "J/sm^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = "W/m^2"
                    .radioButton2.Text = "kcal/h ft^2"
                    .radioButton3.Text = "Btu/h ft^2"
                    .radioButton4.Text = "kcal/h ft^2"
                    .radioButton5.Text = "kW/m^2"
                    .radioButton6.Text = "Cal/s cm^2"
                    .radioButton7.Text = "Chu/h ft^2"
                Case "Heat Trans"
                    .Label6.Text = "J/sm^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton1.Text = "W/m^2 C"
                    .radioButton2.Text = "J/sm^2k"
                    .radioButton3.Text = "W/m^2 k"
                    .radioButton4.Text = "kcal/h m^2 C"
                    .radioButton5.Text = "Btu/h ft^2 C"
                    .radioButton6.Text = "kcal/h ft^2 C"
                    .radioButton7.Text = "Chu/ft^2 C"
                    .radioButton8.Text = "Cal/s cm^2 C"
                ' Mflow shows four buttons against Kg/s.
                Case "Mflow"
                    .Label6.Text = "Kg/s"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = "ton/day(short)"
                    .radioButton2.Text = "tonne/day"
                    .radioButton3.Text = "lb/hr"
                    .radioButton4.Text = "ton/day(long)"
                ' Mflux shows five buttons against Kg/sm^2.
                Case "Mflux"
                    .Label6.Text = "Kg/sm^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = "kg/h m^2"
                    .radioButton2.Text = "lb/h ft^2"
                    .radioButton3.Text = "lb/s ft^2"
                    .radioButton4.Text = "g/s cm^2"
                    .radioButton5.Text = "kg/h ft^2"
                ' Spvolume shows six buttons against m^3/Kg.
                Case "Spvolume"
                    .Label6.Text = "m^3/Kg"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton1.Text = "cm^3/g"
                    .radioButton2.Text = "l/kg"
                    .radioButton3.Text = "ft^3/kg"
                    .radioButton4.Text = "ft^3/lb"
                    .radioButton5.Text = "m^3/kg"
                    .radioButton6.Text = "l/g"
                ' Spheat shows seven buttons against J/kg k.
                Case "Spheat"
                    .Label6.Text = "J/kg k"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = "J/k C"
                    .radioButton2.Text = "kJ/k C"
                    .radioButton3.Text = "cal/g C"
                    .radioButton4.Text = "chu/lb C"
                    .radioButton5.Text = "kcal/kg C"
                    .radioButton6.Text = "btu/lb F"
                    .radioButton7.Text = "btu/lb R"
                ' The Therm. Con. branch shows six buttons against J/s m k.
                Case "Therm. Con."
                    .Label6.Text = "J/s m k"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton1.Text = "W/m C"
                    .radioButton2.Text = "kcal/h m C"
                    .radioButton3.Text = "btu/h ft F"
                    .radioButton4.Text = "chu/h ft C"
                    .radioButton5.Text = "kcal/h ft C"
                    .radioButton6.Text = "cal/s cm C"

                ' The Viscosity(ABS) branch shows eight buttons against Ns/m^2.
                Case "Viscosity(ABS)"
                    .Label6.Text = "Ns/m^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton8.Visible = True
                    .radioButton1.Text = "kg/m h"
                    .radioButton2.Text = "lb/ft h"
                    .radioButton3.Text = "mN s/m^2 (cp)"
                    .radioButton4.Text = "g/cm s (or Poise)"
                    .radioButton5.Text = "Ns/m^2"
                    .radioButton6.Text = "kg/m s"
                    .radioButton7.Text = "lb/ft s"
                    .radioButton8.Text = "kg/ft h"
                ' The Viscosity(KIN) branch shows four buttons against m^2/s.
                Case "Viscosity(KIN)"
                    .Label6.Text = "m^2/s"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = "ft^2/h"
                    .radioButton2.Text = "cm^2/s (or stroke)"
                    .radioButton3.Text = "m^2/h"
                    .radioButton4.Text = "ft^2/s"
                ' The three Mass Trans branches share the base caption kgs/m^2 but show three,
                ' five and four buttons respectively.
                Case "Mass Trans1"
                    .Label6.Text = "kgs/m^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton1.Text = "lb/h ft"
                    .radioButton2.Text = "kg/h m^2"
                    .radioButton3.Text = "g/s cm^2"
                Case "Mass Trans2"
                    .Label6.Text = "kgs/m^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = "kg/h m^2"
                    .radioButton2.Text = "lb/h ft^2"
                    .radioButton3.Text = "kg/h ft^2"
                    .radioButton4.Text = "g/s cm^2"
                    .radioButton5.Text = "kg/s m^2"
                Case "Mass Trans3"
                    .Label6.Text = "kgs/m^2"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = "kg/h m^2 atm"
                    .radioButton2.Text = "kg/h m^2 bar"
                    .radioButton3.Text = "g/s cm^2 atm"
                    .radioButton4.Text = "kg/s m^2 (N/m^2)"
                ' Time, Plane Angle and Temperature fill ComboBox_units with the same unit names,
                ' in the same order, as the radio buttons they caption. They set no Label6 text,
                ' and the block after the Select overwrites Label6 for exactly these three names
                ' anyway.
                Case "Time"
                    ' Hiding and unticking checkBox1 here makes the final Checked test fail, so
                    ' Label5 stays blank for this quantity.
                    .checkBox1.Visible = False
                    .checkBox1.Checked = False
                    .ComboBox_units.Visible = True
                    ' Clearing first stops the list from growing by five entries each time this
                    ' routine runs for Time again. For example, without it a second call would
                    ' leave ten items.
                    .ComboBox_units.Items.Clear()
                    .ComboBox_units.Items.Add("Year")
                    .ComboBox_units.Items.Add("Day")
                    .ComboBox_units.Items.Add("Minute")
                    .ComboBox_units.Items.Add("Hour")
                    .ComboBox_units.Items.Add("Second")
                    ' Setting Text to the first item's string makes the combo box start on Year,
                    ' which matches the caption of radioButton1.
                    .ComboBox_units.Text = "Year"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = "Year"
                    .radioButton2.Text = "Day"
                    .radioButton3.Text = "Minute"
                    .radioButton4.Text = "Hour"
                    .radioButton5.Text = "Second"
                ' Plane Angle follows the Time pattern with five names, starting on Degree.
                Case "Plane Angle"
                    .checkBox1.Visible = False
                    .checkBox1.Checked = False
                    .ComboBox_units.Visible = True
                    .ComboBox_units.Items.Clear()
                    .ComboBox_units.Items.Add("Degree")
                    .ComboBox_units.Items.Add("Minute")
                    .ComboBox_units.Items.Add("Second")
                    .ComboBox_units.Items.Add("Radian")
                    .ComboBox_units.Items.Add("Revolution")
                    .ComboBox_units.Text = "Degree"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton1.Text = "Degree"
                    .radioButton2.Text = "Minute"
                    .radioButton3.Text = "Second"
                    .radioButton4.Text = "Radian"
                    .radioButton5.Text = "Revolution"
                ' Temperature follows the same pattern but with four names and four buttons,
                ' starting on Kelvin.
                Case "Temperature"
                    .checkBox1.Visible = False
                    .checkBox1.Checked = False
                    .ComboBox_units.Visible = True
                    .ComboBox_units.Items.Clear()
                    .ComboBox_units.Items.Add("Kelvin")
                    .ComboBox_units.Items.Add("Rankine")
                    .ComboBox_units.Items.Add("Celsius")
                    .ComboBox_units.Items.Add("Fahrenheit")
                    ' Kelvin is both the first list item and the radioButton1 caption, so the
                    ' combo box and the buttons begin on the same unit.
                    .ComboBox_units.Text = "Kelvin"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton1.Text = "Kelvin"
                    .radioButton2.Text = "Rankine"
                    .radioButton3.Text = "Celsius"
                    .radioButton4.Text = "Fahrenheit"
                ' Henry's law shows seven buttons against Nm/kg. Its first caption, N m/kg,
                ' differs from the base text only by a space.
                Case "Henry's law"
                    .Label6.Text = "Nm/kg"
                    .radioButton1.Visible = True
                    .radioButton2.Visible = True
                    .radioButton3.Visible = True
                    .radioButton4.Visible = True
                    .radioButton5.Visible = True
                    .radioButton6.Visible = True
                    .radioButton7.Visible = True
                    .radioButton1.Text = "N m/kg"
                    .radioButton2.Text = "(Nm^2)/(kg/m^3)"
                    .radioButton3.Text = "atm/(g/cm^3)"
                    .radioButton4.Text = "atm/(kg/ft^3)"
                    .radioButton5.Text = "atm/(lb/ft^3)"
                    .radioButton6.Text = "bar/(kg/m^3)"
                    .radioButton7.Text = "atm/(kg/m^3)"

            End Select

            ' Or here does not short-circuit, so all three comparisons are evaluated. Only these
            ' three names take this path. It shows lab_timetemp and leaves lab_siunit holding
            ' whatever text an earlier call gave it.
            If selunit = "Temperature" Or selunit = "Plane Angle" Or selunit = "Time" Then
                .lab_timetemp.Visible = True
                ' ResetText clears Label6, and the next line sets it to a single space, so after
                ' this block Label6 is never empty for these three quantities.
                .Label6.ResetText()
                .Label6.Text = " "
            Else
                ' The SI caption is built from Label6 as the Select left it. For Force it becomes
                ' N, a space, and SI unit. For a name with no Case, such as Plane/Time/Temp,
                ' Label6 is still empty, so the caption is a single leading space followed by SI
                ' unit.
                .lab_siunit.Text = .Label6.Text & " " & "SI unit"
            End If

            ' Label5 mirrors the SI caption only when checkBox1 is ticked. Time, Plane Angle and
            ' Temperature untick it, so Label5 keeps the blank set at the top for them. For other
            ' quantities, this routine never changes Checked, so a tick left from before this call
            ' is still honoured.
            If .checkBox1.Checked = True Then
                .Label5.Text = .lab_siunit.Text
            End If

        End With


    End Sub


End Module
