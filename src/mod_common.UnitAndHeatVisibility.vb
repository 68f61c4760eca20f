' Shows, hides and enables groups of controls on the shared MainForm.DefInstance form: the
' unit-conversion controls and up to ten numbered equation label and text box pairs. Both unit
' routines that hide or show everything touch the same set of controls and so undo each other's
' effects. units_control_visible restores only part of that set. heat_options_true only ever turns
' pairs on, so any hiding of equation fields has to be done by other code before it is called.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Partial Module mod_common
#Region "define form units --Hid/disabled"
	''' <summary>
	''' Sets each child control's own Visible and Enabled flags as well as hiding panel_units, so
	''' showing the panel by itself later will not bring these controls back. lab_timetemp is only
	''' hidden, and its Enabled state is left as it was.
	''' </summary>
	Private Sub units_invisible()
		With MainForm.DefInstance
			.panel_units.Visible = False
			.groupBox1.Visible = False
			.groupBox1.Enabled = False
			.label1.Visible = False
			.label1.Enabled = False
			.label2.Visible = False
			.label2.Enabled = False
			.label3.Visible = False
			.label3.Enabled = False
			.Label4.Visible = False
			.Label4.Enabled = False
			.Label5.Visible = False
			.Label5.Enabled = False
			.Label6.Visible = False
			.Label6.Enabled = False
			.checkBox1.Visible = False
			.checkBox1.Enabled = False
			.ComboBox_units.Visible = False
			.ComboBox_units.Enabled = False
			.labunitresult.Visible = False
			.labunitresult.Enabled = False
			.txtunitinput.Visible = False
			.txtunitinput.Enabled = False
			' lab_timetemp is the one control here whose Enabled flag is never changed by either
			' routine.
			.lab_timetemp.Visible = False
		End With
	End Sub
#End Region
#Region "define unit Visible"
	''' <summary>
	''' Mirror of units_invisible, turning the same controls back on in the same order, so a call to
	''' it fully reverses an earlier units_invisible call.
	''' </summary>
	Private Sub units_visible()
		With MainForm.DefInstance
			.panel_units.Visible = True
			.groupBox1.Visible = True
			.groupBox1.Enabled = True
			.label1.Visible = True
			.label1.Enabled = True
			.label2.Visible = True
			.label2.Enabled = True
			.label3.Visible = True
			.label3.Enabled = True
			.Label4.Visible = True
			.Label4.Enabled = True
			.Label5.Visible = True
			.Label5.Enabled = True
			.Label6.Visible = True
			.Label6.Enabled = True
			.checkBox1.Visible = True
			.checkBox1.Enabled = True
			.ComboBox_units.Visible = True
			.ComboBox_units.Enabled = True
			.labunitresult.Visible = True
			.labunitresult.Enabled = True
			.txtunitinput.Visible = True
			.txtunitinput.Enabled = True
			.lab_timetemp.Visible = True
		End With
	End Sub
#End Region
#Region "define unit Visiblecontrol"
	''' <summary>
	''' Unlike units_visible, leaves panel_units and lab_timetemp untouched, so their visibility
	''' stays whatever it was before the call.
	''' </summary>
	Private Sub units_control_visible()
		With MainForm.DefInstance
			.groupBox1.Visible = True
			.groupBox1.Enabled = True
			.label1.Visible = True
			.label1.Enabled = True
			.label2.Visible = True
			.label2.Enabled = True
			.label3.Visible = True
			.label3.Enabled = True
			.Label4.Visible = True
			.Label4.Enabled = True
			.Label5.Visible = True
			.Label5.Enabled = True
			.Label6.Visible = True
			.Label6.Enabled = True
			.checkBox1.Visible = True
			.checkBox1.Enabled = True
			' ComboBox_units is enabled but its Visible flag is not set, so a combo box hidden by
			' units_invisible stays hidden after this call.
			.ComboBox_units.Enabled = True
			.labunitresult.Visible = True
			.labunitresult.Enabled = True
			.txtunitinput.Visible = True
			.txtunitinput.Enabled = True
		End With
	End Sub
#End Region
#Region "define heat options visible"

	''' <summary>
	''' heattrue is the count of equation pairs to show, counted from pair 1. Each case repeats all
	''' the pairs of the lower cases and adds one more, giving a cumulative result. For example,
	''' heattrue = 3 shows Lab_equs1 to Lab_equs3 and TextBox_equ1 to TextBox_equ3. Nothing is ever
	''' set to False, so calling with 5 and then 2 leaves pairs 3 to 5 still showing.
	''' </summary>
	Public Sub heat_options_true(ByVal heattrue As Integer)
		With MainForm.DefInstance
				' Values outside 1 to 10, such as 0, negatives or 11, match no case and change
				' nothing.
				Select Case heattrue
					Case 1
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True

					Case 2
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True

					Case 3
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True

					Case 4
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True
						.Lab_equs4.Visible = True
						.TextBox_equ4.Visible = True
					Case 5
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True
						.Lab_equs4.Visible = True
						.TextBox_equ4.Visible = True
						.Lab_equs5.Visible = True
						.TextBox_equ5.Visible = True
					Case 6
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True
						.Lab_equs4.Visible = True
						.TextBox_equ4.Visible = True
						.Lab_equs5.Visible = True
						.TextBox_equ5.Visible = True
						.Lab_equs6.Visible = True
					' Case 6 ends with the sixth pair, so pairs 7 to 10 keep whatever visibility
					' they already had.
					.TextBox_equ6.Visible = True

					Case 7
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True
						.Lab_equs4.Visible = True
						.TextBox_equ4.Visible = True
						.Lab_equs5.Visible = True
						.TextBox_equ5.Visible = True
						.Lab_equs6.Visible = True
						.TextBox_equ6.Visible = True
						.Lab_equs7.Visible = True
					.TextBox_equ7.Visible = True

					Case 8
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True
						.Lab_equs4.Visible = True
						.TextBox_equ4.Visible = True
						.Lab_equs5.Visible = True
						.TextBox_equ5.Visible = True
						.Lab_equs6.Visible = True
						.TextBox_equ6.Visible = True
						.Lab_equs7.Visible = True
						.TextBox_equ7.Visible = True
						.Lab_equs8.Visible = True
					.TextBox_equ8.Visible = True

					Case 9
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True
						.Lab_equs4.Visible = True
						.TextBox_equ4.Visible = True
						.Lab_equs5.Visible = True
						.TextBox_equ5.Visible = True
						.Lab_equs6.Visible = True
						.TextBox_equ6.Visible = True
						.Lab_equs7.Visible = True
						.TextBox_equ7.Visible = True
						.Lab_equs8.Visible = True
						.TextBox_equ8.Visible = True
						.Lab_equs9.Visible = True
					.TextBox_equ9.Visible = True

					' Case 10 is the largest count handled and shows all ten pairs; there is no
					' pair beyond TextBox_equ10 for higher values to reach.
					Case 10
						.Lab_equs1.Visible = True
						.TextBox_equ1.Visible = True
						.Lab_equs2.Visible = True
						.TextBox_equ2.Visible = True
						.Lab_equs3.Visible = True
						.TextBox_equ3.Visible = True
						.Lab_equs4.Visible = True
						.TextBox_equ4.Visible = True
						.Lab_equs5.Visible = True
						.TextBox_equ5.Visible = True
						.Lab_equs6.Visible = True
						.TextBox_equ6.Visible = True
						.Lab_equs7.Visible = True
						.TextBox_equ7.Visible = True
						.Lab_equs8.Visible = True
						.TextBox_equ8.Visible = True
						.Lab_equs9.Visible = True
						.TextBox_equ9.Visible = True
						.Lab_equs10.Visible = True

						.TextBox_equ10.Visible = True

				End Select

		End With
	End Sub
#End Region

End Module
