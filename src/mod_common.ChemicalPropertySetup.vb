' Prepares the shared chemical-properties area of MainForm for one of seven property calculations,
' and switches the form between that area (GroupBox2) and GroupBox3. critical_constants_setup
' first calls chemical_GRPBOX2_Visible_false to hide every button, name label, answer label and
' input box in GroupBox2. It then resets the input and answer values and turns back on only the
' controls the chosen option uses, setting their captions and the instruction text.
' surface_ten_visible does the reverse, hiding GroupBox2 and showing GroupBox3, while
' frmsolutions_false hides answer labels on frmsolutions. Every routine works on the form object
' returned by DefInstance, so its changes stay in place until another routine changes them. With
' Option Strict Off, the integer assignments such as Visible = 0 or 1 convert to False and True.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Module mod_common

    ''' <summary>
    ''' Accepts chem_opt from 1 to 7. For any other value, the reset steps still run, so GroupBox2
    ''' is shown with every inner control hidden and both instruction labels blank. Its title keeps
    ''' whatever text the previous call set, because only the Select cases change GroupBox2.Text.
    ''' </summary>
    Sub critical_constants_setup(ByVal chem_opt As Byte)
        ' used in the critical_constats procedure to set invis / vis some
        ' of the controls depending on the option selected.

        Dim line_1, line_2, line_3 As String
        Dim line_4 As String

        ' Each case builds its instruction text from up to four of these pieces, and it assigns
        ' every piece it joins. Cases 1, 2, 3, 6 and 7 leave line_4 unused.
        line_1 = " "
        line_2 = " "
        line_3 = " "
        line_4 = " "

        ' The cases below only turn controls on, so everything has to be hidden first. Without
        ' this call, switching from option 1 to option 5 would leave btn_chem_3 to btn_chem_7 and
        ' most answer labels visible.
        Call chemical_GRPBOX2_Visible_false()

        With MainForm.DefInstance


            .lbinstru_1.Text = " "
            ' The Double quotient is converted implicitly to the Integer Width. For example, a
            ' GroupBox2 width of 600 gives 600 / 3.75 = 160, and a width of 375 gives 100.
            .lbinstru_1.Width = .GroupBox2.Width / 3.75


            ' GroupBox2 is the only one of these containers left visible, which is the opposite of
            ' the choice surface_ten_visible makes for GroupBox2 and GroupBox3.
            .panel_units.Visible = 0
            .panel_equations.Visible = 0
            .truss_pa1.Visible = 0
            .pan_heat.Visible = 0
            .GroupBox2.Visible = 1
            .GroupBox3.Visible = 0
            .grpbox_chemical.Visible = 0

            ' lbpedcap starts disabled, hidden and blank. Only cases 5, 6 and 7 enable it and show
            ' it again.
            .lbpedcap.Enabled = 0
            .lbpedcap.Visible = 0
            .lbpedcap.Text = " "

            ' All four inputs and the 21 group counts are reset to "0", including those the chosen
            ' option keeps hidden, so values typed for one calculation are not carried into the next.
            .txt_chem_1.Text = "0"
            .txt_chem_2.Text = "0"
            .txt_chem_3.Text = "0"
            .txt_chem_4.Text = "0"
            ' Each label is looked up by building its name, for example "lab_chem_ans_" & 7. All
            ' 21 labels must be direct children of GroupBox2, because a name that is not found
            ' gives Nothing and the .Text assignment then throws.
            For i As Integer = 1 To 21
                .GroupBox2.Controls("lab_chem_ans_" & i).Text = "0"
            Next

            Select Case chem_opt
                ' Critical constants use all seven structure buttons, all 21 answer labels and
                ' only the first two inputs. txt_chem_3 and txt_chem_4 stay hidden with the value
                ' "0".
                Case 1      'critical constants
                    .GroupBox2.Text = "Critical Constatnts"
                    .btn_chem_1.Visible = 1
                    .btn_chem_1.Text = "Non-ring"
                    .btn_chem_2.Text = "Ring"
                    .btn_chem_3.Text = "Halogen"
                    .btn_chem_4.Text = "Oxygen"
                    .btn_chem_5.Text = "Nitrogen"
                    .btn_chem_6.Text = "Sulphur"
                    .btn_chem_7.Text = "Miscell."
                    .btn_chem_2.Visible = 1
                    .btn_chem_3.Visible = 1
                    .btn_chem_4.Visible = 1
                    .btn_chem_5.Visible = 1
                    .btn_chem_6.Visible = 1
                    .btn_chem_7.Visible = 1
                    .lab_chem_ans_1.Visible = 1
                    .lab_chem_ans_2.Visible = 1
                    .lab_chem_ans_3.Visible = 1
                    .lab_chem_ans_4.Visible = 1
                    .lab_chem_ans_5.Visible = 1
                    .lab_chem_ans_6.Visible = 1
                    .lab_chem_ans_7.Visible = 1
                    .lab_chem_ans_8.Visible = 1
                    .lab_chem_ans_9.Visible = 1
                    .lab_chem_ans_10.Visible = 1
                    .lab_chem_ans_11.Visible = 1
                    .lab_chem_ans_12.Visible = 1
                    .lab_chem_ans_13.Visible = 1
                    .lab_chem_ans_14.Visible = 1
                    .lab_chem_ans_15.Visible = 1
                    .lab_chem_ans_16.Visible = 1
                    .lab_chem_ans_17.Visible = 1
                    .lab_chem_ans_18.Visible = 1
                    .lab_chem_ans_19.Visible = 1
                    .lab_chem_ans_20.Visible = 1
                    .lab_chem_ans_21.Visible = 1

                    .lab_chem_name_1.Visible = 1
                    .lab_chem_name_2.Visible = 1
                    .txt_chem_1.Visible = 1
                    .txt_chem_2.Visible = 1
                    .lab_chem_name_1.Text = "Normal Boiling Point ="
                    .lab_chem_name_2.Text = "Molecular Weight ="
                    line_1 = "METHOD OF USE : 1. Enter the compounds structure information "
                    line_2 = "by selecting the structure buttons. (refer to help for further information)  2. Enter "
                    line_3 = "the compounds boiling and Molecular weight information. Click the Calculate button to calculate the compounds critical values."
                    ' Each piece ends with a space, so the joined sentences do not run together.
                    ' The text replaces the " " placeholder set at the start of the routine.
                    .lbinstru_1.Text = line_1 & line_2 & line_3

                ' Liquid diffusivity shows two structure buttons and two answer labels, and it is
                ' the first case to use all four inputs.
                Case 2      'Liquid Diffusivities
                    .GroupBox2.Text = "Liquid Diffusivities Calculations"
                    .lab_chem_name_1.Visible = 1
                    .lab_chem_name_2.Visible = 1
                    .lab_chem_name_3.Visible = 1
                    .lab_chem_name_4.Visible = 1
                    .lab_chem_name_1.Text = "Association Factor ="
                    .lab_chem_name_2.Text = "Molecular Weight ="
                    .lab_chem_name_3.Text = "Temperature, K ="
                    .lab_chem_name_4.Text = "Viscosity of component ="
                    .btn_chem_1.Visible = 1
                    .btn_chem_2.Visible = 1
                    .btn_chem_1.Text = "Atomic/molecular"
                    .btn_chem_2.Text = "Oxygen/Ring"
                    .lab_chem_ans_1.Visible = 1
                    .lab_chem_ans_2.Visible = 1
                    .txt_chem_1.Visible = 1
                    .txt_chem_2.Visible = 1
                    .txt_chem_3.Visible = 1
                    .txt_chem_4.Visible = 1
                    line_1 = "METHOD OF USE : 1. Enter the compounds structure information "
                    line_2 = "by selecting the structure buttons. (refer to help for further information)  2. Enter "
                    line_3 = "the compounds propertities. Click the Calculate button to calculate the compounds Diffusivity."
                    .lbinstru_1.Text = line_1 & line_2 & line_3

                ' This case has the same layout as case 2, with two buttons, two answer labels and
                ' four inputs. Only the captions and instructions differ, and here the two buttons
                ' refer to compounds A and B rather than to structure types.
                Case 3          ' gases diffusivities
                    .GroupBox2.Text = "Gases Diffusivities Calculations"
                    .lab_chem_name_1.Visible = 1
                    .lab_chem_name_2.Visible = 1
                    .lab_chem_name_3.Visible = 1
                    .lab_chem_name_4.Visible = 1
                    .lab_chem_name_1.Text = "Mol. weight comp A. ="
                    .lab_chem_name_2.Text = "Mol. weight comp. B ="
                    .lab_chem_name_3.Text = "Total Pressure, bar ="
                    .lab_chem_name_4.Text = "Temperature, K ="
                    .btn_chem_1.Visible = 1
                    .btn_chem_2.Visible = 1
                    .btn_chem_1.Text = "Contribution comp. A"
                    .btn_chem_2.Text = "Contribution comp.B"
                    .lab_chem_ans_1.Visible = 1
                    .lab_chem_ans_2.Visible = 1
                    .txt_chem_1.Visible = 1
                    .txt_chem_2.Visible = 1
                    .txt_chem_3.Visible = 1
                    .txt_chem_4.Visible = 1
                    line_1 = "METHOD OF USE : 1. Enter compound A contribution value "
                    line_2 = "by selecting the Contribution comp. A button, do the same for Compound B, "
                    line_3 = "by selecting the Contribution comp. B button. Refer to Help for more informationd."
                    .lbinstru_1.Text = line_1 & line_2 & line_3

                ' Liquid heat capacity shows six structure buttons and six matching answer labels.
                ' btn_chem_7 and labels 7 to 21 stay hidden, and the instruction text is built
                ' from all four pieces.
                Case 4          ' liquid heate capacity
                    .GroupBox2.Text = "PRED. LIQUID HEAT CAP. CALCULATIONS"
                    .lab_chem_name_1.Visible = 1
                    .lab_chem_name_2.Visible = 1
                    .lab_chem_name_1.Text = "Molecular Weight of compound ="
                    .lab_chem_name_2.Text = "Extra Contribution, see help file. ="
                    .btn_chem_1.Visible = 1
                    .btn_chem_2.Visible = 1
                    .btn_chem_3.Visible = 1
                    .btn_chem_4.Visible = 1
                    .btn_chem_5.Visible = 1
                    .btn_chem_6.Visible = 1
                    .btn_chem_1.Text = "Alkane/Olefin/Alkyne"
                    .btn_chem_2.Text = "In a Ring"
                    .btn_chem_3.Text = "Oxygen"
                    .btn_chem_4.Text = "Halogen"
                    .btn_chem_5.Text = "nitrogen"
                    .btn_chem_6.Text = "Sulphur/Hydrogen"
                    .lab_chem_ans_1.Visible = 1
                    .lab_chem_ans_2.Visible = 1
                    .lab_chem_ans_3.Visible = 1
                    .lab_chem_ans_4.Visible = 1
                    .lab_chem_ans_5.Visible = 1
                    .lab_chem_ans_6.Visible = 1
                    .txt_chem_1.Visible = 1
                    .txt_chem_2.Visible = 1


                    line_1 = "METHOD : Determine the structure of the compound. Enter structure information of the compound by "
                    line_2 = "selecting the structure buttons. The contributions will be calculated and displayed for the compound, "
                    line_3 = "extra contribution maybe required, see the help file for further information. Enter the molecular weight of the "
                    line_4 = "compound. Click the Calculate button., the specfic heat capacity will be calculated and displayed for the compound. "
                    .lbinstru_1.Text = line_1 & line_2 & line_3 & line_4

                ' Viscosity shows two buttons, a single answer label and two inputs. It also uses
                ' lbpedcap, so its instructions are split across two labels.
                Case 5          ' VISEOCITY
                    .GroupBox2.Text = "Viscosity Calculations"
                    .lab_chem_name_1.Visible = 1
                    .lab_chem_name_2.Visible = 1
                    .lab_chem_name_1.Text = "Molecular weight ="
                    .lab_chem_name_2.Text = "Density, at the required temperature ="
                    .btn_chem_1.Visible = 1
                    .btn_chem_2.Visible = 1
                    .btn_chem_1.Text = "Viscosity Data"
                    .btn_chem_2.Text = "Binary Mixtures"
                    .lab_chem_ans_1.Visible = 1
                    .txt_chem_1.Visible = 1
                    .txt_chem_2.Visible = 1
                    .lbpedcap.Enabled = 1
                    .lbpedcap.Visible = 1
                    line_1 = "METHOD OF USE : 1. Click the Viscosity Data button and enter the required values for the "
                    line_2 = "compound structure. REfer to Help for the correct entry information.   "
                    line_3 = "For Binary Mixtures. Click the Binary Mixtures button and enter the information in the displayed "
                    line_4 = "interface. Refer to Help for further information."
                    .lbinstru_1.Text = line_1 & line_2 & line_3 & line_4

                    ' lbpedcap carries the numbered step 2, which follows step 1 in lbinstru_1.
                    .lbpedcap.Text = "2. Click the calculate button to calculate the compounds Viscosity Value. The result will be display."

                ' Thermal conductivity of liquids shows no structure buttons and no answer labels,
                ' only three name labels and three inputs.
                Case 6
                    .GroupBox2.Text = "Thermal Conductivity Liquids"
                    .lab_chem_name_1.Visible = 1
                    .lab_chem_name_2.Visible = 1
                    .lab_chem_name_3.Visible = 1
                    .lab_chem_name_1.Text = "Molecular Weight ="
                    .lab_chem_name_2.Text = "Density , kg/m^3 ="
                    .lab_chem_name_3.Text = "Specific heat capacity, kJ/kgC ="
                    .txt_chem_1.Visible = 1
                    .txt_chem_2.Visible = 1
                    .txt_chem_3.Visible = 1
                    .lbpedcap.Enabled = 1
                    .lbpedcap.Visible = 1
                    line_1 = "METHOD OF USE : Enter the required information for the liquid compound "
                    line_2 = "and click the calculate button to calculate the Thermal Conductivity of the liquid."
                    ' In cases 6 and 7 the instructions go to lbpedcap, so lbinstru_1 keeps the
                    ' blank text set at the top of the routine.
                    .lbpedcap.Text = line_1 & line_2
                ' This case has the same layout as case 6, with three inputs and lbpedcap
                ' instructions, but the captions are for a gas.
                Case 7
                    .GroupBox2.Text = "Thermodynamics Conductivity Gases"
                    .lab_chem_name_1.Visible = 1
                    .lab_chem_name_2.Visible = 1
                    .lab_chem_name_3.Visible = 1
                    .lab_chem_name_1.Text = "Viscosity, mNs/m^2 ="
                    .lab_chem_name_2.Text = "Specific heat capacity, kJ/kgC ="
                    .lab_chem_name_3.Text = "Molecular Weight ="
                    .txt_chem_1.Visible = 1
                    .txt_chem_2.Visible = 1
                    .txt_chem_3.Visible = 1
                    .lbpedcap.Enabled = 1
                    .lbpedcap.Visible = 1

                    line_1 = "METHOD OF USE : Enter the required information for the gas "
                    line_2 = "and click the calculate button to calculate the Thermal Conductivity of the gas."
                    .lbpedcap.Text = line_1 & line_2

            End Select

        End With


    End Sub

    ''' <summary>
    ''' Hides seven lab_ans labels and lab_ans_prs_7 to lab_ans_prs_13 on frmsolutions without
    ''' clearing their text, so showing them again brings back their previous contents.
    ''' </summary>
    Sub frmsolutions_false()

        With frmsolutions.DefInstance

            .lab_ans_1.Visible = 0
            .lab_ans_2.Visible = 0
            .lab_ans_3.Visible = 0
            .lab_ans_4.Visible = 0
            .lab_ans_5.Visible = 0
            .lab_ans_6.Visible = 0
            .lab_ans_7.Visible = 0
            .lab_ans_prs_7.Visible = 0
            .lab_ans_prs_8.Visible = 0
            .lab_ans_prs_9.Visible = 0
            .lab_ans_prs_10.Visible = 0
            .lab_ans_prs_11.Visible = 0
            .lab_ans_prs_12.Visible = 0
            .lab_ans_prs_13.Visible = 0

        End With

    End Sub

    ''' <summary>
    ''' Hides every control that critical_constants_setup can show inside GroupBox2: 7 buttons, 4
    ''' name labels, 21 answer labels and 4 inputs. Only Visible is changed. Text, Enabled and the
    ''' GroupBox2 caption are left alone, which is why critical_constants_setup resets values
    ''' separately.
    ''' </summary>
    Sub chemical_GRPBOX2_Visible_false()

        With MainForm.DefInstance

            .btn_chem_1.Visible = 0
            .btn_chem_2.Visible = 0
            .btn_chem_3.Visible = 0
            .btn_chem_4.Visible = 0
            .btn_chem_5.Visible = 0
            .btn_chem_6.Visible = 0
            .btn_chem_7.Visible = 0
            .lab_chem_name_1.Visible = 0
            .lab_chem_name_2.Visible = 0
            .lab_chem_name_3.Visible = 0
            .lab_chem_name_4.Visible = 0
            .lab_chem_ans_1.Visible = 0
            .lab_chem_ans_2.Visible = 0
            .lab_chem_ans_3.Visible = 0
            .lab_chem_ans_4.Visible = 0
            .lab_chem_ans_5.Visible = 0
            .lab_chem_ans_6.Visible = 0
            .lab_chem_ans_7.Visible = 0
            .lab_chem_ans_8.Visible = 0
            .lab_chem_ans_9.Visible = 0
            .lab_chem_ans_10.Visible = 0
            .lab_chem_ans_11.Visible = 0
            .lab_chem_ans_12.Visible = 0
            .lab_chem_ans_13.Visible = 0
            .lab_chem_ans_14.Visible = 0
            .lab_chem_ans_15.Visible = 0
            .lab_chem_ans_16.Visible = 0
            .lab_chem_ans_17.Visible = 0
            .lab_chem_ans_18.Visible = 0
            .lab_chem_ans_19.Visible = 0
            .lab_chem_ans_20.Visible = 0
            .lab_chem_ans_21.Visible = 0
            .txt_chem_1.Visible = 0
            .txt_chem_2.Visible = 0
            .txt_chem_3.Visible = 0
            .txt_chem_4.Visible = 0


        End With

    End Sub

    ''' <summary>
    ''' Reverses the choice critical_constants_setup makes, leaving GroupBox3 as the only one of
    ''' these containers that is visible. It also hides grpbox_chemical and the four other panels.
    ''' </summary>
    Sub surface_ten_visible()
        ' This procedure sets the visibility of the
        ' main form controls

        With MainForm.DefInstance

            .panel_units.Visible = 0
            .panel_equations.Visible = 0
            .truss_pa1.Visible = 0
            .pan_heat.Visible = 0

            .GroupBox2.Visible = 0
            .grpbox_chemical.Visible = 0

            ' Make the chemical Propertities Form Visible
            .GroupBox3.Visible = 1
            ' GroupBox3 is made visible before this call, so any further work
            ' chemical_group_box3_visible does happens on a container that is already shown.
            Call chemical_group_box3_visible()

        End With

    End Sub


End Module
