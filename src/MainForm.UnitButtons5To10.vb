Option Strict Off
Option Explicit On


Imports VB = Microsoft.VisualBasic

Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Every option handler follows the same order: units_check, then the conversion, then clearing
	''' the option, then units_label, which receives the option's text.
	''' </summary>
	Private Sub radioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton5.CheckedChanged
		' CheckedChanged fires whenever Checked flips in either direction, and nothing here tests
		' Checked, so the handler also runs when this option is unchecked, whether by another
		' option in its group or by its own reset below.
		Call units_check()
		' Each case needs an exact, case-sensitive match with the option text. If nothing matches,
		' no conversion runs, but the option is still cleared and relabelled.
		Select Case (radioButton5.Text)
			' Each case passes the parsed input and one fixed factor to units_solutions; for
			' example, input 2 with "foot" selected passes 2 and 0.3048, and input 2 with "kN"
			' passes 2 and 1000.
			Case "lb/ft^3(liquid)"
				' CDbl throws on empty or non-numeric input, so the option stays checked and the
				' labels keep their old text.
				Call units_solutions(CDbl(txtunitinput.Text), 16.01) 'units of ft^3(liquid)
			Case "kgf m"
				Call units_solutions(CDbl(txtunitinput.Text), 9.8067) 'kgf m
			Case "kN"
				Call units_solutions(CDbl(txtunitinput.Text), 1000)
			Case "foot"
				Call units_solutions(CDbl(txtunitinput.Text), 0.3048)
			' 0.0001 is 0.01 * 0.01, a centimetre being 0.01 m.
			Case "cm^2"
				Call units_solutions(CDbl(txtunitinput.Text), 0.0001)
			Case "mg"
				Call units_solutions(CDbl(txtunitinput.Text), 0.000001)
			Case "ft lbf/s"
				Call units_solutions(CDbl(txtunitinput.Text), 1.3558)
			Case "cm water"
				Call units_solutions(CDbl(txtunitinput.Text), 98.067)
			Case "cm/s"
				Call units_solutions(CDbl(txtunitinput.Text), 0.01)
			Case "ft^3"
				Call units_solutions(CDbl(txtunitinput.Text), 0.028317)
			Case "therm/ft^3"
				' Having no decimal point and exceeding Integer range, 3726000000 is typed as a
				' Long literal rather than an Integer.
				Call units_solutions(CDbl(txtunitinput.Text), 3726000000)
			Case "kcal/kg"
				Call units_solutions(CDbl(txtunitinput.Text), 4186.8)
			Case "kW/m^2"
				Call units_solutions(CDbl(txtunitinput.Text), 1000)
			Case "Btu/h ft^2 C"
				Call units_solutions(CDbl(txtunitinput.Text), 5.6784)
			Case "kg/h ft^2"
				' 0.00299 * 1 is just 0.00299; the multiplication by 1 leaves the factor
				' unchanged.
				Call units_solutions(CDbl(txtunitinput.Text), 0.00299 * 1)
			Case "m^3/kg"
				Call units_solutions(CDbl(txtunitinput.Text), 1)
			Case "kcal/kg C"
				' 4.1863 * 1000 = 4186.3.
				Call units_solutions(CDbl(txtunitinput.Text), 4.1863 * 1000)
			Case "kcal/h ft C"
				Call units_solutions(CDbl(txtunitinput.Text), 3.8156)
			Case "ft^3/h"
				Call units_solutions(CDbl(txtunitinput.Text), 0.000007866)
			Case "Ns/m^2"
				Call units_solutions(CDbl(txtunitinput.Text), 1)
			Case "kg/s m^2"
				Call units_solutions(CDbl(txtunitinput.Text), 1)
			Case "Second"
				' Time factors depend on the source unit picked in ComboBox_units. If the combo
				' text matches none of these, no conversion runs.
				With DefInstance
					' The combo is read from the form that DefInstance returns, while txtunitinput
					' is read from this instance, so the two values come from the same form only
					' when this instance is the default one.
					Select Case (.ComboBox_units.Text)
						Case "Year"
							' 31560000 is 365.25 * 86400 = 31557600 rounded to four significant
							' figures.
							Call units_solutions(CDbl(txtunitinput.Text), 31560000)
						Case "Day"
							' 24 * 3600 = 86400 seconds per day.
							Call units_solutions(CDbl(txtunitinput.Text), 24 * 3600)
						Case "Hour"
							Call units_solutions(CDbl(txtunitinput.Text), 3600)
						Case "Minute"
							' Example: 5 minutes passes 5 and 60, 300 seconds' worth.
							Call units_solutions(CDbl(txtunitinput.Text), 60)
						Case "Second"
							' With Second as the source, factor 1 passes the input on at its own
							' size.
							Call units_solutions(CDbl(txtunitinput.Text), 1)
					End Select
				End With
			Case "Revolution"
				' Angle factors depend on the source unit in ComboBox_units. If the combo text
				' matches none of these, no conversion runs.
				With DefInstance
					' As above, the combo comes from the DefInstance form, not necessarily this
					' one.
					Select Case (.ComboBox_units.Text)
						Case "Degree"
							' 0.002778 is about 1/360, since a revolution has 360 degrees.
							Call units_solutions(CDbl(txtunitinput.Text), 0.002778)
						Case "Minute"
							' 0.0000463 is about 0.002778 / 60, a minute of arc being a sixtieth
							' of a degree.
							Call units_solutions(CDbl(txtunitinput.Text), 0.0000463)
						Case "Second"
							' 0.000000772 is about 0.0000463 / 60, a second being a sixtieth of a
							' minute.
							Call units_solutions(CDbl(txtunitinput.Text), 0.000000772)
						Case "Radian"
							' 0.1592 is about 1/(2 * pi), since a revolution has 2 * pi radians.
							Call units_solutions(CDbl(txtunitinput.Text), 0.1592)
						Case "Revolution"
							' Revolution to Revolution passes factor 1.
							Call units_solutions(CDbl(txtunitinput.Text), 1)
					End Select
				End With
			Case "atm/(lb/ft^3)"
				Call units_solutions(CDbl(txtunitinput.Text), 6325.8)
			Case "ft^3/h"
				Call units_solutions(CDbl(txtunitinput.Text), 0.000007866)
		End Select
		' Clearing the option lets the same unit be chosen again, because clicking a radio button
		' that is already checked raises no change.
		radioButton5.Checked = False
		' By now the reset above has raised CheckedChanged again and rerun this whole handler,
		' conversion and units_label included, with the option unchecked; each click therefore
		' converts and labels twice.
		Call units_label(radioButton5.Text)
	End Sub
	
	''' <summary>
	''' radioButton6 to radioButton10 keep radioButton5's order, each with its own case list, and
	''' none of their cases reads ComboBox_units.
	''' </summary>
	Private Sub radioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton6.CheckedChanged
		' units_check still runs first, so whatever it does happens even when CDbl then throws and
		' the rest of the handler is skipped.
		Call units_check()
		Select Case (radioButton6.Text)
			Case "lb/ft^3(solid)"
				Call units_solutions(CDbl(txtunitinput.Text), 16.018)
			Case "KJ"
				' 1000.0 equals 1000; the .0 only makes the literal a Double.
				Call units_solutions(CDbl(txtunitinput.Text), 1000.0)
			Case "tonf"
				Call units_solutions(CDbl(txtunitinput.Text), 9964)
			Case "geographical mile"
				Call units_solutions(CDbl(txtunitinput.Text), 7420)
			Case "pounds"
				' 45359.237 / 100000 = 0.45359237.
				Call units_solutions(CDbl(txtunitinput.Text), 45359.237 / 100000)
			Case "in^2"
				' 6.4516 * 0.0001 = 0.00064516.
				Call units_solutions(CDbl(txtunitinput.Text), 6.4516 * 0.0001)
			Case "cal/s"
				Call units_solutions(CDbl(txtunitinput.Text), 4.1868)
			Case "m water"
				' 9.8067 * 1000 = 9806.7.
				Call units_solutions(CDbl(txtunitinput.Text), 9.8067 * 1000)
			Case "mile/h"
				' 0.44704 is 1609.344 / 3600, a mile of 1609.344 m spread over an hour's 3600 s.
				Call units_solutions(CDbl(txtunitinput.Text), 0.44704)
			Case "US bushel (dry)"
				Call units_solutions(CDbl(txtunitinput.Text), 0.035239)
			Case "MJ/m^3"
				Call units_solutions(CDbl(txtunitinput.Text), 1000000)
			Case "Cal/s cm^2"
				Call units_solutions(CDbl(txtunitinput.Text), 41868)
			Case "kcal/h ft^2 C"
				Call units_solutions(CDbl(txtunitinput.Text), 12.518)
			Case "l/g"
				' 1 * 1 = 1, so the input is passed with factor 1.
				Call units_solutions(CDbl(txtunitinput.Text), 1 * 1)
			Case "btu/lb F"
				Call units_solutions(CDbl(txtunitinput.Text), 4186.8)
			Case "cal/s cm C"
				' 4.1868 * 1000 * 1000 / 10000 = 418.68.
				Call units_solutions(CDbl(txtunitinput.Text), 4.1868 * 1000 * 1000 / 10000)
			Case "m^3/day"
				' 0.000011574 is about 1 / 86400, 86400 being the seconds in a day.
				Call units_solutions(CDbl(txtunitinput.Text), 0.000011574)
			Case "kg/m s"
				Call units_solutions(CDbl(txtunitinput.Text), 1)
			Case "bar/(kg/m^3)"
				Call units_solutions(CDbl(txtunitinput.Text), 100000)
			Case "m^3/day"
				Call units_solutions(CDbl(txtunitinput.Text), 0.000011574)
		End Select
		' As in radioButton5, this reset reruns the handler once, unchecked, before units_label
		' below.
		radioButton6.Checked = False
		Call units_label(radioButton6.Text)
	End Sub
	
	Private Sub radioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton7.CheckedChanged
		Call units_check()
		Select Case (radioButton7.Text)
			Case "g/cm^3"
				' Example: 2 g/cm^3 passes 2 and 1000.
				Call units_solutions(CDbl(txtunitinput.Text), 1000)
			Case "MJ"
				Call units_solutions(CDbl(txtunitinput.Text), 1000000.0)
			Case "pdl"
				Call units_solutions(CDbl(txtunitinput.Text), 0.13825)
			Case "inches"
				' 2.54 / 100 = 0.0254.
				Call units_solutions(CDbl(txtunitinput.Text), 2.54 / 100)
			Case "tonne"
				Call units_solutions(CDbl(txtunitinput.Text), 1000)
			Case "hp(British)"
				' 0.7457 * 1000 = 745.7.
				Call units_solutions(CDbl(txtunitinput.Text), 0.7457 * 1000)
			Case "ft^2"
				' 0.092903 is 0.3048 * 0.3048 = 0.09290304 rounded, squaring the "foot" factor on
				' radioButton5.
				Call units_solutions(CDbl(txtunitinput.Text), 0.092903)
			Case "in water"
				Call units_solutions(CDbl(txtunitinput.Text), 249.09)
			Case "Uk bushel (dry)"
				Call units_solutions(CDbl(txtunitinput.Text), 0.036369)
			Case "Chu/h ft^2"
				Call units_solutions(CDbl(txtunitinput.Text), 5.6784)
			Case "Chu/ft^2 C"
				Call units_solutions(CDbl(txtunitinput.Text), 5.6784)
			Case "btu/lb R"
				' 4.1863 * 1000 = 4186.3, the same factor as "kcal/kg C" on radioButton5.
				Call units_solutions(CDbl(txtunitinput.Text), 4.1863 * 1000)
			Case "cm^3/s"
				Call units_solutions(CDbl(txtunitinput.Text), 0.000001)
			Case "lb/ft s"
				Call units_solutions(CDbl(txtunitinput.Text), 1.4882)
			Case "atm/(kg/m^3)"
				Call units_solutions(CDbl(txtunitinput.Text), 101330)
			Case "cm^3/s"
				Call units_solutions(CDbl(txtunitinput.Text), 0.000001)
		End Select
		' This reset reruns the handler once more with the option unchecked.
		radioButton7.Checked = False
		Call units_label(radioButton7.Text)
	End Sub
	
	Private Sub radioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton8.CheckedChanged
		Call units_check()
		Select Case (radioButton8.Text)
			Case "lb/UK gal"
				Call units_solutions(CDbl(txtunitinput.Text), 99.779)
			Case "kwh"
				' 3.6 * 1000000 = 3600000.
				Call units_solutions(CDbl(txtunitinput.Text), 3.6 * 1000000)
			Case "lbf"
				Call units_solutions(CDbl(txtunitinput.Text), 4.4482)
			Case "km"
				' 1 * 1000 = 1000.
				Call units_solutions(CDbl(txtunitinput.Text), 1 * 1000)
			Case "ton(long)"
				' 1016 * 1 = 1016.
				Call units_solutions(CDbl(txtunitinput.Text), 1016 * 1)
			Case "tonne-cal/hr"
				' 1.63 * 1000 = 1630.
				Call units_solutions(CDbl(txtunitinput.Text), 1.63 * 1000)
			Case "ft water"
				' 2989.0 is a Double literal equal to 2989.
				Call units_solutions(CDbl(txtunitinput.Text), 2989.0)
			Case "acre"
				Call units_solutions(CDbl(txtunitinput.Text), 4046.9)
			Case "barrel (petroleum US)"
				' 1.5898 * 1000 / 10000 = 0.15898.
				Call units_solutions(CDbl(txtunitinput.Text), 1.5898 * 1000 / 10000)
			Case "Cal/s cm^2 C"
				Call units_solutions(CDbl(txtunitinput.Text), 41868)
			Case "kg/ft h"
				Call units_solutions(CDbl(txtunitinput.Text), 0.00091134)
			Case "dm^2"
				Call units_solutions(CDbl(txtunitinput.Text), 0.01)
		End Select
		' Again the reset triggers one nested run of this handler before units_label.
		radioButton8.Checked = False
		Call units_label(radioButton8.Text)
	End Sub
	
	Private Sub radioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton9.CheckedChanged
		Call units_check()
		Select Case (radioButton9.Text)
			Case "lb/ft^3 (gas)"
				Call units_solutions(CDbl(txtunitinput.Text), 16.018)
			Case "therm"
				' 1.0551 * 1000 * 1000 * 100 = 105510000.
				Call units_solutions(CDbl(txtunitinput.Text), 1.0551 * 1000 * 1000 * 100)
			Case "MegaNewton"
				' 1000000.0 equals 1000000, written as a Double literal.
				Call units_solutions(CDbl(txtunitinput.Text), 1000000.0)
			Case "mile"
				' 1609.3 rounds the 1609.344 m that underlies the 0.44704 "mile/h" factor on
				' radioButton6.
				Call units_solutions(CDbl(txtunitinput.Text), 1609.3)
			Case "ton(short)"
				' 9071.4 / 10 = 907.14.
				Call units_solutions(CDbl(txtunitinput.Text), 9071.4 / 10)
			Case "ton refrigeration"
				Call units_solutions(CDbl(txtunitinput.Text), 3516.9)
			Case "pdl/in^2"
				Call units_solutions(CDbl(txtunitinput.Text), 214.29)
			Case "yd^3"
				Call units_solutions(CDbl(txtunitinput.Text), 0.76455)
			Case "ha"
				' 10000.0 is 100 * 100, the area of a 100 m square.
				Call units_solutions(CDbl(txtunitinput.Text), 10000.0)
			Case "um^2"
				' 0.00000001 * 0.0001 = 1E-12.
				Call units_solutions(CDbl(txtunitinput.Text), 0.00000001 * 0.0001)
			Case "dm^2"
				Call units_solutions(CDbl(txtunitinput.Text), 0.01)
		End Select
		' The reset reruns the handler with the option unchecked, so the conversion runs twice per
		' click.
		radioButton9.Checked = False
		Call units_label(radioButton9.Text)
	End Sub
	
	Private Sub radioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton10.CheckedChanged
		Call units_check()
		Select Case (radioButton10.Text)
			Case "lb/US gal"
				' Example: 3 lb/US gal passes 3 and 119.83.
				Call units_solutions(CDbl(txtunitinput.Text), 119.83)
			Case "chu"
				Call units_solutions(CDbl(txtunitinput.Text), 1899.1)
			Case "micro. metre" ' = 0.001mm
				' 0.001 * 0.001 = 1E-6.
				Call units_solutions(CDbl(txtunitinput.Text), 0.001 * 0.001)
			Case "yd^2"
				' 0.83613 is 0.9144 * 0.9144 = 0.83612736 rounded.
				Call units_solutions(CDbl(txtunitinput.Text), 0.83613)
			Case "oz"
				Call units_solutions(CDbl(txtunitinput.Text), 0.02832)
			Case "hp(metric)"
				Call units_solutions(CDbl(txtunitinput.Text), 735.48)
			Case "in Hg"
				Call units_solutions(CDbl(txtunitinput.Text), 3386.6)
			Case "Uk gal"
				Call units_solutions(CDbl(txtunitinput.Text), 0.004546)
			Case "ha"
				Call units_solutions(CDbl(txtunitinput.Text), 10000.0)
			Case "um^2"
				' 0.00000001 * 0.0001 = 1E-12, matching the "um^2" factor on radioButton9.
				Call units_solutions(CDbl(txtunitinput.Text), 0.00000001 * 0.0001)
			Case "dm^2"
				Call units_solutions(CDbl(txtunitinput.Text), 0.01)
		End Select
		' As in the other handlers, this reset triggers a nested unchecked run before the final
		' units_label.
		radioButton10.Checked = False
		Call units_label(radioButton10.Text)
	End Sub
End Class
