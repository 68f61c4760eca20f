' Builds and solves the worked physics, heat and chemistry problems in one routine,
' setup_heat_options, which runs in one of two modes depending on the control that called it.
' Called from a TreeView, it sets up the input panel for the chosen situation: how many input rows
' are visible, their captions, a picture file name and the instruction text. Called from a Button,
' it checks the input boxes and parses them into the shared fields q0 to q9. It then computes
' results into the shared sum fields and shows them in the modal solutions dialog. The two calls
' meet only through those shared fields and the input boxes: the tree call labels the boxes, and
' the button call always reads them by position, so the first caption describes q0, the second q1,
' and so on.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module mod_common


#Region "Equs"

    ''' <summary>
    ''' selheat is compared against the Case labels below, so it must match a label's text exactly
    ''' for any setup or calculation to happen. sender_type is tested only by its runtime type, for
    ''' TreeView or Button. Any other control just updates the heading (and, in the cross-flow case,
    ''' the picture name) before error_pro runs. A name with no matching Case still updates the
    ''' heading, and on a tree call it loads the default picture and clears the instruction box,
    ''' because strinst is never assigned on that path.
    ''' </summary>
    Public Sub setup_heat_options(ByVal selheat As String, ByVal sender_type As System.Windows.Forms.Control)


        'This code is rather long. It may appear more elegant to simplify the code and put it into a seprate module.
        'However, due to the nature of size and length of the code, the code is hardly in general use but purly in it's own seperate
        'running routine. Therefore, it doesn't matter how long the code is. What is important is it works and in this respect it does.

        Dim strinst As String

        ' what is sender_type.........this was added to allow code control by mouse movement over menu option.
        'If user logs on to specific module 'equs' this is then shown in the text label at the top.  The instructions at top of form
        'are also loaded.

        On Error GoTo herror
        ' On a tree click the picture name is reset to the default first, so a situation whose
        ' Case sets no picture of its own (for example the liquid expansion, gas calorimeter and
        ' abundance cases) loads this one.
        If TypeOf sender_type Is System.Windows.Forms.TreeView Then
            filename = "\picclear.wmf"
            ' The instruction box is made visible on every tree click, before the Case below
            ' decides what text goes in it.
            mainform.DefInstance.RichText_instruct.Visible = True
            ' For these four names the solver panel and its rows are left as they are. For every
            ' other name the panel is shown and all rows are hidden first, so the
            ' heat_options_true call in the matching Case reveals only the rows that situation
            ' uses.
            If selheat <> "Work" And selheat <> "Heat Conduction" And selheat <> "Mass Flow" And selheat <> "Heat" Then
                heat_solvers_visible()
                heat_options_false()
            End If
        End If
        ' The heading is updated for both tree and button calls, so it always names the situation
        ' the routine last handled.
        mainform.DefInstance.lab_equname.Text = "Situation selected to solve : " & selheat

        ' A button press means the user wants answers. The data check runs before any box is
        ' parsed, so the check can stop the routine before CDbl sees the text.
        If TypeOf sender_type Is System.Windows.Forms.Button Then

            'Check data to ensure all numeric data has been entered & is not left blank
            check_data(1)
            ' check_data reports through the shared data_error flag and the dataerror text, which
            ' is appended to the message. The flag is cleared here so the next press starts fresh.
            ' Exit Sub leaves before the calculation, the picture load and error_pro.
            If data_error = True Then
                ' Style 16 shows the message box with the critical-stop icon.
                MsgBox("Incorrect data found. Ensure all required entered fields are completed. " & _
                "Please recheck data and try again. Check Variable data for  " & dataerror, 16, "ChemMaths")
                data_error = False
                Exit Sub
            End If

            ' Zeroing every q field first means that if a CDbl below raises and control jumps to
            ' herror, the fields not yet parsed hold zero rather than numbers left over from an
            ' earlier problem.
            q0 = 0
            q1 = 0
            q2 = 0
            q3 = 0
            q4 = 0
            q5 = 0
            q6 = 0
            q7 = 0
            q8 = 0
            q9 = 0
            q10 = 0


            'Input check numeric values
            q0 = CDbl(mainform.DefInstance.TextBox_equ1.Text)
            ' All ten boxes are parsed no matter how many rows the situation shows. A hidden box
            ' whose text CDbl cannot convert still raises an error, which sends control to herror
            ' and skips the calculation.
            q1 = CDbl(mainform.DefInstance.TextBox_equ2.Text)
            q2 = CDbl(mainform.DefInstance.TextBox_equ3.Text)
            q3 = CDbl(mainform.DefInstance.TextBox_equ4.Text)
            q4 = CDbl(mainform.DefInstance.TextBox_equ5.Text)
            q5 = CDbl(mainform.DefInstance.TextBox_equ6.Text)
            q6 = CDbl(mainform.DefInstance.TextBox_equ7.Text)
            q7 = CDbl(mainform.DefInstance.TextBox_equ8.Text)
            q8 = CDbl(mainform.DefInstance.TextBox_equ9.Text)
            q9 = CDbl(mainform.DefInstance.TextBox_equ10.Text)

            ' This runs once, before the Select, so every Case fills the dialog only after
            ' frmsolutions_invisible has reset it, and its anssol_true(n) call works from that
            ' state.
            frmsolutions_invisible()

        End If
        ' Each Case has the same two branches. The TreeView branch sets up rows, captions, picture
        ' and instructions. The Button branch computes from q0 upward, writes captions to
        ' lab_ans_1 upward and values to lab_ans_prs_7 upward in matching order, formats each
        ' value with the shared strunit_set pattern, then shows the dialog modally. A zero in any
        ' divisor below divides by zero, and the result is shown in the dialog.
        Select Case selheat

            Case "Expansion of Solid Body, Length"

                If TypeOf sender_type Is TreeView Then
                    filename = "\hlength.wmf"
                    ' The argument to heat_options_true matches the number of captions set just
                    ' below, four here. Each Case passes its own count.
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Enter Length at temperature t1, l(mm)"
                    mainform.DefInstance.Lab_equs2.Text = "Enter the coefficient of linear expansion"
                    mainform.DefInstance.Lab_equs3.Text = "Temperature t1, Degrees C"
                    mainform.DefInstance.Lab_equs4.Text = "Temperature t2, Degrees C"
                    strinst = "Situation : Expansion of  an objects length via heat change." & _
                    " Problem solved :  temperature difference, final length of  object.(Enter Objects length at temperature t1(mm)," & _
                    " the materials coefficient of expansion, temperature t1 and t2 both in (Deg. C))."
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Linear expansion: final length = l1 * (1 + alpha * (t2 - t1)). Example: l1 =
                    ' 1000 mm, alpha = 0.000012, t1 = 20, t2 = 120 gives a difference of 100 and a
                    ' final length of 1000 * 1.0012 = 1001.2 mm. A t2 below t1 gives a negative
                    ' difference and a shorter length.
                    sum1 = q0 * (1 + (q1 * (q3 - q2)))
                    sum2 = q3 - q2

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Temperature difference, Degrees C "
                        .lab_ans_2.Text = "Final Length, MM"
                        ' anssol_true receives the number of answer rows filled, two here. The
                        ' captions set above and the values set below pair up row by row.
                        anssol_true(2)
                        ' The temperature difference goes in the first row and the length in the
                        ' second, matching the captions, even though sum1 holds the length.
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        ' ShowDialog blocks until the solutions form is closed, so the code after
                        ' the Select runs only once the user dismisses the answers.
                        .ShowDialog()
                    End With
                End If

            Case "Expansion of Solid Body, Area"

                If TypeOf sender_type Is TreeView Then
                    filename = "\harea.wmf"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Enter Area at temperature t1, A(mm^2)"
                    ' The caption asks for the linear coefficient because the area formula below
                    ' doubles it rather than asking for an area coefficient.
                    mainform.DefInstance.Lab_equs2.Text = "Enter the coefficient of linear expansion"
                    mainform.DefInstance.Lab_equs3.Text = "Temperature t1, Degrees C"
                    mainform.DefInstance.Lab_equs4.Text = "Temperature t2, Degrees C"
                    strinst = "Situation : Expansion of  an objects area via heat change." & _
                    " Problem solved :  temperature difference, final area of  object.(Enter Objects area at temperature t1(mm)," & _
                    " the materials coefficient of expansion, temperature t1 and t2 both in (Deg. C))."
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Area expansion uses twice the linear coefficient, the usual first-order form
                    ' of (1 + alpha * dT)^2. Example: A = 500 mm^2, alpha = 0.00002, dT = 50 gives
                    ' 500 * (1 + 0.002) = 501 mm^2.
                    sum1 = q0 * (1 + (2 * q1 * (q3 - q2)))
                    sum2 = q3 - q2

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Temperature difference, Degrees C "
                        .lab_ans_2.Text = "Final Area, MM^2"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Expansion of Solid Body, Volume"

                If TypeOf sender_type Is TreeView Then
                    filename = "\hvol.wmf"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Enter Volume at temperature t1, V(mm^3)"
                    ' As in the area case, the linear coefficient is asked for, and the formula
                    ' below triples it.
                    mainform.DefInstance.Lab_equs2.Text = "Enter the coefficient of linear expansion"
                    mainform.DefInstance.Lab_equs3.Text = "Temperature t1, Degrees C"
                    mainform.DefInstance.Lab_equs4.Text = "Temperature t2, Degrees C"
                    ' This branch builds strinst but does not write the instruction box itself.
                    ' The copy after the Select fills the box on every tree call, so the text
                    ' still appears.
                    strinst = "Situation : Expansion of  an objects volume via heat change." & _
                    " Problem solved :  temperature difference, final volume of  object.(Enter Objects area at temperature t1(mm)," & _
                    " the materials coefficient of expansion, temperature t1 and t2 both in (Deg. C))."
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Volume expansion uses three times the linear coefficient. Example: V = 1000
                    ' mm^3, alpha = 0.00001, dT = 100 gives 1000 * (1 + 0.003) = 1003 mm^3.
                    sum1 = q0 * (1 + (3 * q1 * (q3 - q2)))
                    sum2 = q3 - q2

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Temperature difference, Degrees C  "
                        .lab_ans_2.Text = "Final Volume, mm^3"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If


            Case "Expansion of Liquid Body, Volume"

                ' No picture name is assigned in this Case, so the tree call loads the default set
                ' at the top of the method.
                If TypeOf sender_type Is TreeView Then
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Enter Volume at temperature t1, V(mm^3)"
                    ' Unlike the solid cases, this caption asks for the volume coefficient itself,
                    ' and the formula below uses it without a multiplier.
                    mainform.DefInstance.Lab_equs2.Text = "Enter the coefficient of Volume expansion"
                    mainform.DefInstance.Lab_equs3.Text = "Temperature t1, Degrees C"
                    mainform.DefInstance.Lab_equs4.Text = "Temperature t2, Degrees C"
                    strinst = "Situation : Expansion of  an objects volume via heat change." & _
                    " Problem solved :  temperature difference, final volume of  object.(Enter Objects area at temperature t1(mm)," & _
                    " the materials coefficient of expansion, temperature t1 and t2 both in (Deg. C))."
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Example: V = 2000 mm^3, beta = 0.0002, dT = 25 gives 2000 * (1 + 0.005) =
                    ' 2010 mm^3, with a difference of 25.
                    sum1 = q0 * (1 + (q1 * (q3 - q2)))
                    sum2 = q3 - q2

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Temperature difference, Degrees C "
                        .lab_ans_2.Text = "Final Volume, mm^3"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If


            Case "Bending due to heat"

                If TypeOf sender_type Is TreeView Then
                    filename = "\hbend.wmf"
                    ' Five rows here, because the bending formula also needs the thickness in q4.
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Enter Length of Metal, l(mm)"
                    mainform.DefInstance.Lab_equs2.Text = "Enter the specific thermal bending"
                    mainform.DefInstance.Lab_equs3.Text = "Temperature t1, Degrees C"
                    mainform.DefInstance.Lab_equs4.Text = "Temperature t2, Degrees C"
                    mainform.DefInstance.Lab_equs5.Text = "Enter thickness of metal, t(mm)"
                    strinst = "Situation : Bending of a object due to heat changes." & _
                    " Problem solved : temperature difference," & _
                    " Bending distance.(Enter Length of metal(mm)," & _
                    " specific thermal bending, Temperature t1 & t2 (Deg C)," & _
                    " thickness of metal (mm))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' The difference is computed first because the bending formula reuses it. X =
                    ' k * l^2 * dT / t. Example: k = 0.00001, l = 100 mm, dT = 50, t = 1 mm gives
                    ' 0.00001 * 10000 * 50 / 1 = 5 mm. A zero thickness divides by zero.
                    sum2 = q3 - q2
                    sum1 = (q1 * (q0 ^ 2) * sum2) / q4
                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Temperature difference, Degrees C "
                        .lab_ans_2.Text = "Bending distance, X, mm"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If
            ' In Visual Basic a Case with no statements does not fall through to the next one. For
            ' this name neither mode does anything here, and the Manometer code is not reached.
            Case "Heat Exchanger"
            Case "Manometer"

                If TypeOf sender_type Is TreeView Then
                    filename = "\mano.wmf"
                    ' Four rows, in the order h, barometric pressure, density, gravity, which the
                    ' formulas read as q0, q1, q2 and q3.
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Enter a value for Height, h (mm)"
                    mainform.DefInstance.Lab_equs2.Text = "Enter a value for Barometric Pressure, P (mm of Mercury)"
                    mainform.DefInstance.Lab_equs3.Text = "Density of Fluid, d (kg/m^3)"
                    mainform.DefInstance.Lab_equs4.Text = "Gravity, g (N/(ms^2))"
                    strinst = "Situation : working manometer used to calculate pressures." & _
                    " Problems solved : Gauge and vacuum pressures(Pa).(Enter a" & _
                    " value for the height(h, mm), barometric pressure(mm of" & _
                    " mercury), density of fluid(kg/m^3), gravity(N/(ms^2))."
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' h is entered in mm, so dividing by 1000 turns d * g * h into Pa with h in
                    ' metres. Example: d = 1000, g = 9.81, h = 100 gives -981 Pa. The sign is
                    ' always the negative of d * g * h. The second row adds the barometric
                    ' pressure, mm of mercury (13600 kg/m^3) turned into Pa.
                    sum1 = (-(q2 * q3 * q0)) / 1000
                    ' Continuing the example with P = 760 mm of mercury and g = 9.81 gives 0.76 *
                    ' 9.81 * 13600 = 101396.16 Pa, so the second row shows 101396.16 - 981 =
                    ' 100415.16 Pa.
                    sum2 = sum1 + ((q1 / 1000) * q3 * 13600)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Gauge Pressure, Pa "

                        .lab_ans_2.Text = "Gauge Vacuum, Pa"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If
            Case "Changing Volume, at constant pressure, W"

                If TypeOf sender_type Is TreeView Then
                    filename = "\balloon.wmf"
                    ' Three rows: pressure, initial volume and final volume, read as q0, q1 and
                    ' q2.
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Enter internal Pressure, P(KPa)"
                    mainform.DefInstance.Lab_equs2.Text = "Enter initial volume, V1(m^3)"
                    mainform.DefInstance.Lab_equs3.Text = "Enter final Volume, V2 (m^3)"
                    strinst = "Situation : The volume(m^3) of an object changes" & _
                    " at constant pressure(Pa). Problem solved the Work(J)" & _
                    " to change the objects volume(m^3)(Enter the objects" & _
                    " internal pressure(kPa),initial volume(m^3) and final volume(m^3))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Work at constant pressure is P * (V2 - V1). Example: P = 200 kPa, V1 = 0.1
                    ' m^3, V2 = 0.3 m^3 gives 40, in kJ, since kPa times m^3 is kJ. A shrinking
                    ' volume gives negative work.
                    sum1 = q0 * (q2 - q1)
                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Work, (kJ)"
                        ' One answer row, so only lab_ans_prs_7 is written below.
                        anssol_true(1)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Piston, changing Volume, at constant pressure"

                If TypeOf sender_type Is TreeView Then
                    filename = "\cpress.wmf"
                    ' Five rows: absolute pressure, bore, stroke, friction force and atmospheric
                    ' pressure, read as q0 to q4.
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Pressure Absolute, P(kPa)"
                    mainform.DefInstance.Lab_equs2.Text = "Bore Dimension, B(mm)"
                    mainform.DefInstance.Lab_equs3.Text = "Piston Movement Distance, x(mm)"
                    mainform.DefInstance.Lab_equs4.Text = "Friction Force, Sliding, Fr(N)"
                    mainform.DefInstance.Lab_equs5.Text = "Atmospheric Pressure, P (kPa)"
                    strinst = "Situation : A Piston moves a certain distance, x(m)." & _
                    " The Pressure(kPa) is constant. Problem solved : Work" & _
                    " done by the gas,Work overcoming friction,work overcoming" & _
                    " air resistance, net work,area of cylinder.(Enter" & _
                    " Pressue Absolute,P(kPa),Bore dimension,B(mm)," & _
                    "Piston movement distance,x(mm), Friction force sliding,Fr(N)," & _
                    " Atmospheric Pressure,P(kPa))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' The bore in mm is halved and divided by 1000 to give the radius in metres,
                    ' so sum1 is the piston face area in m^2. It is computed first because all
                    ' three work terms below use it.
                    sum1 = pi * ((q1 / 1000 / 2) ^ 2)
                    ' Gas work = pressure * area * stroke, with kPa turned into Pa and the stroke
                    ' in mm turned into metres, giving joules. Example: P = 500 kPa, B = 100 mm, x
                    ' = 200 mm gives an area of 0.0078540 m^2 and 500000 * 0.0078540 * 0.2 = 785.4
                    ' J.
                    sum2 = q0 * 1000 * sum1 * (q2 / 1000)
                    ' Friction work is force times distance in metres. Continuing the example, Fr
                    ' = 100 N over 0.2 m gives 20 J.
                    sum3 = q3 * (q2 / 1000)
                    ' Work against the atmosphere uses the same area and stroke as the gas term.
                    ' At 100 kPa: 100000 * 0.0078540 * 0.2 = 157.08 J.
                    sum4 = q4 * 1000 * sum1 * (q2 / 1000)
                    ' Net work is what remains of the gas work after friction and atmosphere:
                    ' 785.4 - 20 - 157.08 = 608.32 J. A negative value means the gas pressure
                    ' cannot do that movement.
                    sum5 = sum2 - sum3 - sum4

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Work Done by Gas, (J)"
                        .lab_ans_2.Text = "Work Overcoming Friction, (J)"
                        .lab_ans_3.Text = "Work overcoming air resistance, (J)"
                        .lab_ans_4.Text = "Net Work,(J)"
                        .lab_ans_5.Text = "Area of Cylinder,(m^2)"
                        anssol_true(5)
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum4, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum5, strunit_set)
                        ' The area is shown in the last row even though it was computed first.
                        .lab_ans_prs_11.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Work, Volume & Pressure Change, W"

                If TypeOf sender_type Is TreeView Then
                    filename = "\Workvpchanges.gif"
                    ' Four rows, read as V1 = q0, P1 = q1, V2 = q2 and P2 = q3 in the formula
                    ' below.
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Initial Volume, V1 m^3"
                    mainform.DefInstance.Lab_equs2.Text = "Initial Pressure, P1 (kPa)"
                    mainform.DefInstance.Lab_equs3.Text = "Final Volume, V2 (kPa)"
                    mainform.DefInstance.Lab_equs4.Text = "Final Pressure, P2 (kPa)"
                    strinst = "Situation : An object is subjected to volume and pressure changes." & _
                    " Problem solved : Work done due to expansion changes." & _
                    "(Enter the objects Initial Volume(m^3), Initial Pressure(kPa)," & _
                    " Final Volume(m^3), Final Pressure(kPa))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' This is the area under a straight line on a pressure-volume plot: a
                    ' rectangle at P2 plus a triangle for the pressure difference, which equals
                    ' the mean pressure times (V2 - V1). Example: V1 = 0.1, P1 = 300, V2 = 0.3, P2
                    ' = 100 gives 100 * 0.2 + 0.5 * 200 * 0.2 = 40 kJ.
                    sum1 = q3 * (q2 - q0) + 0.5 * (q1 - q3) * (q2 - q0)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Work done due to expansion,kJ"
                        anssol_true(1)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Work, Compressor"

                If TypeOf sender_type Is TreeView Then
                    filename = "\compressor.gif"
                    ' Five rows: cylinders, work per cylinder, rpm, cycles per revolution and loss
                    ' percentage, read as q0 to q4.
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Number of Cylinders, Nc"
                    mainform.DefInstance.Lab_equs2.Text = "Net Work per Cylinder, Wc, (kJ)"
                    mainform.DefInstance.Lab_equs3.Text = "Compressor, (rpm)"
                    mainform.DefInstance.Lab_equs4.Text = "Number of Cycles per Revolution of crank, Cr"
                    mainform.DefInstance.Lab_equs5.Text = "Frictional losses of input Power, Fp, (%)"
                    strinst = "Situation : A compressor is operating as per entered conditions. " & _
                    "Problem solved : Time per 1 cycle(s), Fluid power per cycle(kw)," & _
                    " Power required by compressor(kw),torque required by compressor(Nm)." & _
                    " (Enter Number of cylinders,Nc, Net work per cylinder,Wc(kJ), compressor" & _
                    " speed,(rpm),Number of cycles per revolution of crank, Cr, Frictional losses" & _
                    " of input Power,Fp,(%))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Time per cycle is 60 / rpm seconds per revolution, divided by cycles per
                    ' revolution. Example: 600 rpm and 1 cycle per revolution gives 0.1 s. A zero
                    ' speed or cycle count divides by zero.
                    sum1 = (60 / q2) / q3
                    ' Fluid power is the work of all cylinders in kJ delivered once per cycle
                    ' time, in kW. Example: 2 cylinders of 0.5 kJ every 0.1 s gives 10 kW.
                    sum2 = (q0 * q1) / sum1
                    ' The losses are a percentage of input power, so the fluid power is divided by
                    ' the fraction that remains: 10 / 0.9 = 11.111 kW at 10 %. A loss of 100 %
                    ' divides by zero.
                    sum3 = sum2 / (((100 - q4) / 100))
                    ' Torque = power / angular speed, with kW turned into W and omega = pi * rpm /
                    ' 30 rad/s. Example: 11111.1 / (pi * 20) = 176.84 Nm.
                    sum4 = (sum3 * 1000) / (pi * (q2 / 30))

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Time per One Cycle, (s)"
                        .lab_ans_2.Text = "Fluid Power per cycle, (kW)"
                        .lab_ans_3.Text = "Power Required by Compressor, (kW)"
                        .lab_ans_4.Text = "Torque Required by Compressor, (Nm)"
                        anssol_true(4)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum4, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Heat Temperature Rise, Q"

                If TypeOf sender_type Is TreeView Then
                    filename = "\htrise.wmf"
                    ' Nine rows, the most any situation here shows, read in order as q0 to q8 by
                    ' the formulas below.
                    heat_options_true(9)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Vessel, Mc (g)"
                    mainform.DefInstance.Lab_equs2.Text = "Initial Temperature, T1, Degrees C"
                    mainform.DefInstance.Lab_equs3.Text = "Final Temperature, T2, Degrees C"
                    mainform.DefInstance.Lab_equs4.Text = "Heat Capacity of Vessel Material, Mcp, (kJ/kgK)"
                    mainform.DefInstance.Lab_equs5.Text = "Mass of Fliud, Mf, (g)"
                    mainform.DefInstance.Lab_equs6.Text = "Heat Capacity of Fluid, Mc, (kJ/kgK)"
                    mainform.DefInstance.Lab_equs7.Text = "Heat Required to Boil x amount of Fluid, %"
                    mainform.DefInstance.Lab_equs8.Text = "Boiling Temperature of Fluid, Degrees C"
                    mainform.DefInstance.Lab_equs9.Text = "Latent Heat of evaporation, Fluid, KJ/kg"
                    strinst = "Situation : An object of mass is being heated in an open vessel by a flame." & _
                    " Liquid is also present in the vessel. Problems solved : calculations of the heat changes" & _
                    " of the substance and fluid. (Enter numerical values into the required fields.)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Sensible heat is mass times heat capacity times the rise from T1 to T2,
                    ' applied to the vessel (q0, q3) and the fluid (q4, q5). The entered masses
                    ' are multiplied in as they stand. Example: vessel 500, capacity 0.9, 20 to 60
                    ' degrees gives 500 * 0.9 * 40 = 18000.
                    sum1 = q0 * q3 * (q2 - q1)
                    sum2 = q4 * q5 * (q2 - q1)
                    ' The third and fourth parts reuse the same mass and capacity products for the
                    ' further rise from T2 up to the boiling temperature q7. If T2 is already
                    ' above q7, they come out negative.
                    sum3 = q0 * q3 * (q7 - q2)
                    sum4 = q4 * q5 * (q7 - q2)
                    ' Latent heat covers only the boiled fraction: percentage q6 of fluid mass q4
                    ' times latent heat q8, over 100. Example: 10 % of 1000 with 2257 gives
                    ' 225700.
                    sum5 = q6 * q4 * q8 / 100

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Sensible Heat of vessel, J"
                        .lab_ans_2.Text = "Sensible Heat of Fluid, J"
                        .lab_ans_3.Text = "Total Heat, J"
                        .lab_ans_4.Text = "At Boil temperature, additional heat for vessel, J"
                        .lab_ans_5.Text = "At Boil temperature, additional heat for Fluid, J"
                        .lab_ans_6.Text = "Latent Heat Required for Fliud, J"
                        .lab_ans_7.Text = "Total Heat Required for Boiling, J"
                        anssol_true(7)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        ' The total sensible heat is formed inline from sum1 and sum2, and no sum
                        ' field keeps it.
                        .lab_ans_prs_9.Text = Format(sum1 + sum2, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_11.Text = Format(sum4, strunit_set)
                        .lab_ans_prs_12.Text = Format(sum5, strunit_set)
                        ' The grand total adds all five parts, both sensible rises and the latent
                        ' heat, again without storing it.
                        .lab_ans_prs_13.Text = Format(sum1 + sum2 + sum3 + sum4 + sum5, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Combustion, example"

                If TypeOf sender_type Is TreeView Then
                    filename = "\Combustion.gif"
                    ' Six rows: fluid mass, heat capacity, T1, T2, utilised percentage and coal
                    ' energy content, read as q0 to q5.
                    heat_options_true(6)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Fluid (Kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Heat Capacity of Fluid, (KJ/kg K)"
                    mainform.DefInstance.Lab_equs3.Text = "Initial Temperature, T1, Degrees C"
                    mainform.DefInstance.Lab_equs4.Text = "Final Temperature, T2, Degrees C"
                    mainform.DefInstance.Lab_equs5.Text = "Utilised Heat of Combustion, %"
                    mainform.DefInstance.Lab_equs6.Text = "Energy content of the Coal,(MJ/kg)"
                    strinst = "Situation : Coal is being burnt to raise the temperature of a fluid. " & _
                    "Problem solved : Sensible and total heat used, amount of coal required. " & _
                    "(Enter the mass of the fluid(kg), heat capacity of fliud(kj/kg k), initial temperature(deg. C)," & _
                    " final temperature(deg. C), Utilised heat of combustion(%)," & _
                    " Energy content of the coal (Mj/kg))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Sensible heat m * c * (T2 - T1). Example: 100 kg, 4.2 kJ/kgK, 20 to 80
                    ' degrees gives 100 * 4.2 * 60 = 25200 kJ.
                    sum1 = (q0 * q1 * (q3 - q2))
                    ' Only the utilised percentage of the combustion heat reaches the fluid, so
                    ' the heat released is larger: 25200 / 0.6 = 42000 kJ at 60 %. A zero
                    ' percentage divides by zero.
                    sum2 = sum1 / (q4 / 100)
                    ' The energy content in MJ/kg is turned into kJ/kg, giving kilograms of coal:
                    ' 42000 / 30000 = 1.4 kg at 30 MJ/kg.
                    sum3 = sum2 / (q5 * 1000)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Sensible Heat, (kJ)"
                        .lab_ans_2.Text = "Total Heat Utilised, (kJ)"
                        .lab_ans_3.Text = "Amount of Coal Required, (kg)"
                        anssol_true(3)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Heat changes in a closed system, example"

                If TypeOf sender_type Is TreeView Then
                    filename = "\stirflow.wmf"
                    ' Six rows: fluid mass, heater power, stirrer power, losses, minutes and heat
                    ' capacity, read as q0 to q5.
                    heat_options_true(6)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Fluid (Kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Heater Output, (kW)"
                    mainform.DefInstance.Lab_equs3.Text = "Stirrer Shaft Power, (kW)"
                    mainform.DefInstance.Lab_equs4.Text = "Heat losses from Tank, (kW)"
                    mainform.DefInstance.Lab_equs5.Text = "Process Time, (Minutes)"
                    mainform.DefInstance.Lab_equs6.Text = "Heat capacity of Liquid,(kJ/kgK)"
                    strinst = "Situation : A fluid is being heated and stirrer within a closed vessel." & _
                    " Problems solved : Heat changes of the system. Heat input from the heater (MJ), work input from the" & _
                    " stirrer (MJ), Heat losses (MJ), Change in internal energy of Liquid (MJ), Temperature" & _
                    " Change of Liquid (Deg. C). (Enter mass of fluid (kg), Heater Output (kW)," & _
                    " Stirrer shaft power (kW), Heat losses from tank (kW), Process Time (mins.)," & _
                    " Heat capacity of Liquid (kj/kgK)."
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Power in kW times minutes times 60 gives kJ, and dividing by 1000 gives MJ.
                    ' Example: a 5 kW heater for 30 minutes gives 5 * 30 * 60 / 1000 = 9 MJ.
                    sum1 = (q1 * q4 * 60) / 1000
                    ' The stirrer work and the losses are stored as negative values. With a 1 kW
                    ' stirrer over 30 minutes, sum2 is -1.8 MJ; with 0.5 kW of losses, sum3 is
                    ' -0.9 MJ.
                    sum2 = (-(q2 * q4 * 60)) / 1000
                    sum3 = (-(q3 * q4 * 60)) / 1000
                    ' Subtracting the negative stirrer term adds the stirrer work, and adding the
                    ' negative loss term removes the losses. Example: 9 - (-1.8) + (-0.9) = 9.9
                    ' MJ.
                    sum4 = sum1 - sum2 + sum3
                    ' MJ is turned back into kJ before dividing by m * c, giving the temperature
                    ' rise: 9900 / (100 * 4.2) = 23.571 degrees C. A zero mass or capacity divides
                    ' by zero.
                    sum5 = (sum4 * 1000) / (q0 * q5)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Heat input from Heater, (MJ)"
                        .lab_ans_2.Text = "Work input from Stirrer, (MJ)"
                        .lab_ans_3.Text = "Heat Losses, (MJ)"
                        .lab_ans_4.Text = "Change in internal energy of Liquid, (MJ)"
                        .lab_ans_5.Text = "Fluid Temperature Change, Degrees C"
                        anssol_true(5)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum4, strunit_set)
                        .lab_ans_prs_11.Text = Format(sum5, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Isolated system with a phase change, example"

                If TypeOf sender_type Is TreeView Then
                    filename = "\iceblock.wmf"
                    ' Seven rows, read as fluid mass q0, fluid temperature q1, substance mass q2,
                    ' substance temperature q3, fluid capacity q4, substance capacity q5 and
                    ' latent heat q6.
                    heat_options_true(7)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Fluid (kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Temperature of Fluid,(Degrees C)"
                    mainform.DefInstance.Lab_equs3.Text = "Mass of substance, (kg)"
                    mainform.DefInstance.Lab_equs4.Text = "Temperature of substance,(Degrees C)"
                    mainform.DefInstance.Lab_equs5.Text = "Heat Capacity of Fluid,(kJ/kgK)"
                    mainform.DefInstance.Lab_equs6.Text = "Heat capacity of substance,(kJ/kgK)"
                    mainform.DefInstance.Lab_equs7.Text = "Latent Heat of substance,(kJ/kg)"
                    strinst = "Situation : An object is melting in a fluid, i.e. block of ice, in a closed" & _
                    " vessel. Problems solved : Heat changes within the system, Heat change for fluid (KJ), heat" & _
                    " change for substance (kJ) i.e. ice, Phase change (kJ), Heat from temp. change" & _
                    " for substance (kJ) (from 0 deg. C), Total Heat change in substance (kJ)," & _
                    " Equilibrium Temperature (Deg. C)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Heat to bring the substance from its temperature q3 up to 0 degrees C, with
                    ' its own capacity q5. Example: 1 kg of ice at -10 with 2.1 kJ/kgK gives 1 *
                    ' 2.1 * 10 = 21 kJ.
                    sum1 = q2 * q5 * (0 - q3)
                    ' Latent heat to melt all of the substance: 1 kg * 334 kJ/kg = 334 kJ in the
                    ' example.
                    sum2 = q2 * q6
                    ' sum3 is the melted substance's mass times the fluid capacity q4, used in the
                    ' balance below as its heat capacity after melting.
                    sum3 = q2 * q4
                    ' Equilibrium temperature from balancing the fluid's heat loss, m_f * c_f *
                    ' (T_f - T), against the substance's warm-up and melt plus its rise from 0 to
                    ' T. Example: 10 kg of fluid at 20 degrees with 4.2 gives (840 - 355) / (42 +
                    ' 4.2) = 10.498 degrees C. The formula assumes all of the substance melts.
                    sum4 = ((q1 * q4 * q0) - (sum1 + sum2)) / ((q0 * q4) + sum3)
                    ' The fluid's heat change from its start to T, negative when it cools: 10 *
                    ' 4.2 * (10.498 - 20) = -399.09 kJ.
                    sum5 = q0 * q4 * (sum4 - q1)
                    ' The melted substance's rise from 0 to T, using the fluid capacity: 1 * 4.2 *
                    ' 10.498 = 44.09 kJ.
                    sum6 = q2 * q4 * sum4

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Heat change for the Fluid, (kJ)"
                        .lab_ans_2.Text = "Heat for substance form Initial Temp. to 0 Temp., (kJ)"
                        .lab_ans_3.Text = "Heat Change for Melting, (kJ)"
                        .lab_ans_4.Text = "Heat for substance from 0 Temp. to Final Temp., (kJ)"
                        .lab_ans_5.Text = "Total Heat change for substance, (kJ)"
                        .lab_ans_6.Text = "Equilibrium Temperature, Degrees C"
                        anssol_true(6)
                        ' The fluid row is shown first, although it depends on the temperature
                        ' computed before it.
                        .lab_ans_prs_7.Text = Format(sum5, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum6, strunit_set)
                        ' The substance total is 21 + 334 + 44.09 = 399.09 kJ, which equals the
                        ' fluid's loss in size, so the two rows check the balance.
                        .lab_ans_prs_11.Text = Format(sum1 + sum2 + sum6, strunit_set)
                        ' The temperature is converted with CStr rather than the strunit_set
                        ' pattern, so it shows all its digits.
                        .lab_ans_prs_12.Text = CStr(sum4)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Bomb Calorimeter"

                If TypeOf sender_type Is TreeView Then
                    filename = "\bombcal.gif"
                    ' Five rows, read as fluid mass q0, substance grams q1, energy content q2,
                    ' fluid capacity q3 and temperature rise q4.
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Fluid in can,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass of substance burnt,(g)"
                    mainform.DefInstance.Lab_equs3.Text = "Energy Content of Substance, (MJ/kg)"
                    mainform.DefInstance.Lab_equs4.Text = "Heat Capacity of the Fluid, (kJ/kg K)"
                    mainform.DefInstance.Lab_equs5.Text = "Temperature Rise, (Degrees C)"
                    strinst = "Situation : A bomb Cal. is used to examine a substance for analysis. " & _
                    "Problems solved : Heat changes in the Cal., Heat released to fluid(kJ), " & _
                    "Heat of combustion (kJ), Heat gained by metal surroundings (kJ), " & _
                    "Heat capacity of metal surroundings (kJ). (Enter mass of fluid in" & _
                    " can (kg), mass of substance burnt(g), Energy content of" & _
                    " substance(MJ/Kg), Heat capacity of the fluid (kJ/kgK)," & _
                    " Temperature (Deg. C))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Heat to the fluid is m * c * dT. Example: 2 kg, 4.2 kJ/kgK and a 3 degree
                    ' rise give 25.2 kJ.
                    sum1 = q0 * q3 * q4
                    ' Grams times MJ/kg comes out in kJ directly. Example: 1 g at 30 MJ/kg
                    ' releases 30 kJ.
                    sum2 = q1 * q2
                    ' Whatever combustion heat did not reach the fluid is taken as gained by the
                    ' metal: 30 - 25.2 = 4.8 kJ.
                    sum3 = sum2 - sum1
                    ' Dividing by the temperature rise gives the metal's heat capacity per degree:
                    ' 4.8 / 3 = 1.6. A zero rise divides by zero.
                    sum4 = sum3 / q4

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Heat released to Fluid, (kJ)"
                        .lab_ans_2.Text = "Heat of Combustion, (kJ)"
                        .lab_ans_3.Text = "Heat gained by metal surroundings, (kJ)"
                        .lab_ans_4.Text = "Heat Capacity of metal surroundings, (kJ)"
                        anssol_true(4)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum4, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Bomb Calorimeter - 1"

                If TypeOf sender_type Is TreeView Then
                    filename = "\bombcal.gif"
                    ' In this variant the rows are fluid mass q0, substance grams q1, fluid
                    ' capacity q2, temperature rise q3 and metal capacity q4, so the energy
                    ' content becomes a result rather than an input.
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Fluid in can,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass of substance burnt,(g)"
                    mainform.DefInstance.Lab_equs3.Text = "Heat Capacity of the Fluid, (kJ/kg K)"
                    mainform.DefInstance.Lab_equs4.Text = "Temperature Rise, (Degrees C)"
                    mainform.DefInstance.Lab_equs5.Text = "Heat Capacity of Metal, (kJ/K)"
                    strinst = "Situation : A bomb Cal. is used to examine a substance for analysis. " & _
                    "Problems solved : Heat released to Fluid, Heat released to Metal, Heat released from Fuel, Fuel " & _
                    "Energy Content. (Enter mass of fluid in can (kg), mass of substance burnt(g)," & _
                    " Energy content of substance(MJ/Kg), Heat capacity of the fluid (kJ/kgK)," & _
                    " Temperature Rise, (Deg. C), Heat Capacity of Metal, (kJ/K))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Heat to the fluid, with capacity q2 and rise q3 in this variant: 2 * 4.2 * 3
                    ' = 25.2 kJ.
                    sum1 = q0 * q2 * q3
                    ' Heat to the metal is its capacity per degree times the rise: 1.6 * 3 = 4.8
                    ' kJ.
                    sum2 = q4 * q3
                    sum3 = sum1 + sum2
                    ' kJ per gram equals MJ per kg, so (25.2 + 4.8) / 1 g gives 30 MJ/kg,
                    ' reversing the previous case. A zero mass divides by zero.
                    sum4 = sum3 / q1

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Heat released to Fluid, (kJ)"
                        .lab_ans_2.Text = "Heat released to Metal, (kJ)"
                        .lab_ans_3.Text = "Heat released from Fuel, (kJ)"
                        .lab_ans_4.Text = "Fuel Energy Content, (MJ/kg)"
                        anssol_true(4)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum4, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Gas Calorimeter"

                If TypeOf sender_type Is TreeView Then
                    ' No picture name is assigned here, so the default from the top of the method
                    ' is loaded.
                    heat_options_true(6)
                    mainform.DefInstance.Lab_equs1.Text = "Start Gas meter Reading,(L)"
                    mainform.DefInstance.Lab_equs2.Text = "End Gas meter Reading,(L)"
                    mainform.DefInstance.Lab_equs3.Text = "Inlet fluid Temperature,(Degrees C)"
                    mainform.DefInstance.Lab_equs4.Text = "Outlet fluid Temperature,(Degrees C)"
                    mainform.DefInstance.Lab_equs5.Text = "Volume of fluid collected,(kg)"
                    mainform.DefInstance.Lab_equs6.Text = "Heat capacity of fluid,(kJ/kg K)"
                    strinst = "Situation : Determines heat changes within the Gas Cal. " & _
                    "Problems solved :  Gas burnt in process(L), Heat transferred" & _
                    " to water(kJ),  Gas energy content (kJ/L).(Enter Start gas meter reading" & _
                    "(L), End gas meter reading(L), inlet fluid temp.(deg. C),outlet" & _
                    " fluid temp.(deg. C), volume of fluid collected(kg))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Heat to the water is collected mass times capacity times outlet minus inlet
                    ' temperature. Example: 5 kg, 4.2, 15 to 25 degrees gives 210 kJ.
                    sum1 = (q4 * q5 * (q3 - q2))
                    ' Gas used is the end meter reading minus the start, for example 120 - 100 =
                    ' 20 L.
                    sum2 = q1 - q0
                    ' Energy content per litre: 210 / 20 = 10.5 kJ/L. Equal meter readings divide
                    ' by zero.
                    sum3 = sum1 / sum2

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Gas burnt in process, (L)"
                        .lab_ans_2.Text = "Heat Transferred to Water, (kJ)"
                        .lab_ans_3.Text = "Gas Energy Content, (kJ/L)"
                        anssol_true(3)
                        ' The gas volume is shown in the first row although it is computed second.
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Generator Steam"

                If TypeOf sender_type Is TreeView Then
                    filename = "\gsteam.wmf"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Specific Enthalpy of steam,(kJ/kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass Flowrate of Steam,(kg/hr)"
                    mainform.DefInstance.Lab_equs3.Text = "Specific Enthalpy of feedwater,(kJ/kg)"
                    mainform.DefInstance.Lab_equs4.Text = "Heat losses of heat supplied,(%)"
                    strinst = "Situation : Steam is generated by heating water as per" & _
                    " the diagram. Problems solved : " & _
                    "heat changes, Total heat generated, no losses(kJ)," & _
                    " Heat transferred to water(kJ). (Enter specific" & _
                    " enthalpy of steam(kJ/kg), mass flow rate of steam(kg/hr)," & _
                    "specific enthalpy of feed water(kg/kg),percentage of heat " & _
                    "losses of heat supplied (%) "
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Heat gained per hour is the steam flow times the enthalpy rise from
                    ' feedwater to steam. Example: 1000 kg/hr * (2800 - 400) = 2400000 kJ.
                    sum1 = q1 * (q0 - q2)
                    ' The result is divided by the fraction of heat not lost: with 10 % losses,
                    ' 2400000 / 0.9 = 2666666.7 kJ. Losses of 100 % divide by zero.
                    sum2 = sum1 / (1 - (q3 / 100))

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Total heat Generated, no Losses, (kJ)"
                        .lab_ans_2.Text = "Heat Transferred to Water, (kJ)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Heat Exchanger, Parallel Flow"

                If TypeOf sender_type Is TreeView Then
                    filename = "\pphe1.wmf"
                    ' Four rows, read as fluid 1 inlet q0, fluid 1 outlet q1, fluid 2 inlet q2 and
                    ' fluid 2 outlet q3.
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Temp. of Fluid 1, inlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs2.Text = "Temp. of Fluid 1, Outlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs3.Text = "Temp. of Fluid 2, inlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs4.Text = "Temp. of Fluid 2, Outlet,(Degrees C)"
                    strinst = "Situation : Parallel flow through a heat exchanger. " & _
                    "Problem solved : Arithmetic Mean Temperature Difference (Deg. C)," & _
                    " Log mean temperature difference (Deg. C). (Enter the inlet and outlet" & _
                    " temperatures of the fluids (Deg. C)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Parallel flow pairs the two inlets (q2 - q0) and the two outlets (q3 - q1),
                    ' and Abs makes the direction of each subtraction irrelevant. Example: fluid 1
                    ' from 150 to 100 and fluid 2 from 20 to 60 gives differences of 130 and 40,
                    ' with an arithmetic mean of 85.
                    sum1 = (Math.Abs(q2 - q0) + Math.Abs(q3 - q1)) / 2
                    ' Log mean = (d1 - d2) / ln(d1 / d2). In the example this is 90 / ln(3.25) =
                    ' 76.36. Equal differences give 0 / 0, and a zero outlet difference makes the
                    ' logarithm infinite.
                    sum2 = (Math.Abs(q2 - q0) - Math.Abs(q3 - q1)) / _
                    (Math.Log(Math.Abs(q2 - q0) / Math.Abs(q3 - q1)))

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Arithmetric Mean Temperature Difference, Degrees C"
                        .lab_ans_2.Text = "Log Mean Temperature Difference, Degrees C"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Heat Exchanger, Counter Flow"

                If TypeOf sender_type Is TreeView Then
                    filename = "\che1.wmf"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Temp. of Fluid 1, inlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs2.Text = "Temp. of Fluid 1, Outlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs3.Text = "Temp. of Fluid 2, inlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs4.Text = "Temp. of Fluid 2, Outlet,(Degrees C)"
                    strinst = "Situation : counter flow through a heat exchanger. " & _
                    "Problem solved : Arithmetic Mean Temperature Difference (Deg. C)," & _
                    " Log mean temperature difference (Deg. C). (Enter the inlet and outlet" & _
                    " temperatures of the fluids (Deg. C)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Counter flow pairs fluid 1's inlet with fluid 2's outlet (q0 - q3) and
                    ' fluid 1's outlet with fluid 2's inlet (q1 - q2).
                    sum1 = (Math.Abs(q0 - q3) + Math.Abs(q1 - q2)) / 2
                    ' The same logarithmic mean, built from the counter-flow pairs. Example: fluid
                    ' 1 from 150 to 100 and fluid 2 from 20 to 60 gives differences of 90 and 80,
                    ' an arithmetic mean of 85 and a log mean of 10 / ln(1.125) = 84.90. Equal
                    ' differences give 0 / 0.
                    sum2 = (Math.Abs(q0 - q3) - Math.Abs(q1 - q2)) / _
                    (Math.Log(Math.Abs(q0 - q3) / Math.Abs(q1 - q2)))

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Arithmetric Mean Temperature Difference, Degrees C"
                        .lab_ans_2.Text = "Log Mean Temperature Difference, Degrees C"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Heat Exchanger, Cross Flow"

                ' The picture name is set outside the sender test, so a button press assigns it as
                ' well, though only a tree call loads it.
                filename = "\crossflow_heat_exchanger.gif"
                If TypeOf sender_type Is TreeView Then

                    heat_options_true(9)
                    mainform.DefInstance.Lab_equs1.Text = "Temp. of Fluid 1, inlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs2.Text = "Temp. of Fluid 1, Outlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs3.Text = "Temp. of Fluid 2, inlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs4.Text = "Temp. of Fluid 2, Outlet,(Degrees C)"
                    mainform.DefInstance.Lab_equs5.Text = "Mass Flowrate of Fluid 1,(kg/min.)"
                    mainform.DefInstance.Lab_equs6.Text = "Overall Heat Transfer,(W/m^2K)"
                    mainform.DefInstance.Lab_equs7.Text = "Heat Capacity of Fluid 1,(kJ/kg K)"
                    mainform.DefInstance.Lab_equs8.Text = "Heat Capacity of Fluid 2,(kJ/kg K)"
                    mainform.DefInstance.Lab_equs9.Text = "Surface Area Correction Factor"
                    strinst = "Situation : A cross flow heat exchanger is in operation. " & _
                    "Problem solved : Heat transfer rate(kW), Log mean temperature" & _
                    " difference" & vbTab & "(Deg. C).(Enter fluid inlet/outlet temperatures(Deg.C)," & _
                    " Mass flowrate(kg/min.), overall heat transfer(W/m^2K), heat capacity" & _
                    " of the fluids, surface area correction factor.)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Heat rate from fluid 1: kg/min times kJ/kgK times (outlet - inlet), divided
                    ' by 60 for kW. A fluid 1 that cools gives a negative rate. Example: 60
                    ' kg/min, 4.2, 20 to 50 degrees gives 60 * 4.2 * 30 / 60 = 126 kW.
                    sum1 = q4 * q6 * (q1 - q0) / 60
                    ' This log mean pairs fluid 2's inlet with fluid 1's outlet, and fluid 2's
                    ' outlet with fluid 1's inlet. With fluid 2 going from 120 to 80, the
                    ' differences are 70 and 60, so the log mean is 10 / ln(70 / 60) = 64.87.
                    sum2 = (Math.Abs(q2 - q1) - Math.Abs(q3 - q0)) / _
                    (Math.Log(Math.Abs(q2 - q1) / Math.Abs(q3 - q0)))
                    ' Fluid 2's mass flow comes from the same heat rate over its capacity times
                    ' its drop q2 - q3. Example: 126 / (3.5 * 40) = 0.9 kg/s.
                    sum3 = sum1 / (q7 * (q2 - q3))
                    ' Area = Q / (U * LMTD * F), with kW turned into W because U is in W/m^2K.
                    ' Example: U = 500 and F = 0.9 gives 126000 / (500 * 64.87 * 0.9) = 4.32 m^2.
                    sum4 = (sum1 * 1000) / (q5 * (sum2 * q8))

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Heat Transfer Rate, (kW)"
                        .lab_ans_2.Text = "Log Mean Temperature Difference, Degrees C"
                        .lab_ans_3.Text = "Mass flow rate fluid 2, (kg/s)"
                        .lab_ans_4.Text = "Surface Area, (m^2)"
                        anssol_true(4)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum4, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Mass Flow through a Ducted Pipe"

                If TypeOf sender_type Is TreeView Then
                    filename = "\dmass.wmf"
                    ' Seven rows, read as inlet diameter q0, outlet diameter q1, air velocity q2,
                    ' air density q3, fuel flow q4, fuel relative density q5 and exhaust density
                    ' q6.
                    heat_options_true(7)
                    mainform.DefInstance.Lab_equs1.Text = "Inlet Duct Diameter,(m)"
                    mainform.DefInstance.Lab_equs2.Text = "Outlet Duct Diameter,(m)"
                    mainform.DefInstance.Lab_equs3.Text = "Velocity of Air at inlet Duct,(m/s)"
                    mainform.DefInstance.Lab_equs4.Text = "Density of Air at Inlet Duct,(kg/m^3)"
                    mainform.DefInstance.Lab_equs5.Text = "Fuel Flowrate,(l/s)"
                    mainform.DefInstance.Lab_equs6.Text = "Relative Density of Fuel"
                    mainform.DefInstance.Lab_equs7.Text = "Density of exhaust gas,(kg/m^3)"
                    strinst = "Situation : A fluid flows through a ducted pipe. " & _
                    "Problem solved : pipe inlet and outlet areas (m^2).(Enter inlet" & _
                    " duct diameter(m)," & _
                    "outlet duct diameter(m),velocity of air at inlet duct(m/s)," & _
                    "Density of air at inlet duct(kg/m^3), fuel flowrate(l/s)," & _
                    "relative density of fuel.))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Circle area from diameter, pi * d^2 / 4. Example: a 0.5 m inlet gives
                    ' 0.19635 m^2.
                    sum1 = pi * (q0 ^ 2) / 4
                    ' Air mass flow is velocity * area * density: 10 * 0.19635 * 1.2 = 2.356 kg/s.
                    sum2 = (q2 * sum1 * q3)
                    ' Litres per second times relative density is taken directly as kg/s: 0.1 *
                    ' 0.8 = 0.08.
                    sum3 = q4 * q5
                    ' The outlet carries the air and the fuel together: 2.356 + 0.08 = 2.436 kg/s.
                    sum4 = sum2 + sum3
                    sum5 = pi * (q1 ^ 2) / 4
                    ' Outlet velocity = mass flow / (outlet area * exhaust density). Example: a
                    ' 0.4 m outlet (0.12566 m^2) at 0.8 kg/m^3 gives 2.436 / 0.10053 = 24.23 m/s.
                    sum6 = sum4 / (sum5 * q6)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Inlet Duct Area, (m^2)"
                        .lab_ans_2.Text = "Outlet Duct Area, (m^2)"
                        .lab_ans_3.Text = "Inlet Air Mass Flowrate, (kg/s)"
                        .lab_ans_4.Text = "Fuel Mass Flowrate, , (kg/s)"
                        .lab_ans_5.Text = "Outlet Mass Flowrate, , (kg/s)"
                        .lab_ans_6.Text = "Outlet Gas Velocity, (m/s)"
                        anssol_true(6)
                        ' The rows are not in sum-field order: both areas come first, then the
                        ' three mass flows, then the velocity.
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum5, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_11.Text = Format(sum4, strunit_set)
                        .lab_ans_prs_12.Text = Format(sum6, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Mass Flow through a pipe"

                If TypeOf sender_type Is TreeView Then
                    filename = "\pmass.wmf"
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Pipe Diameter,(m)"
                    mainform.DefInstance.Lab_equs2.Text = "Velocity of Fluid,(m/s)"
                    mainform.DefInstance.Lab_equs3.Text = "Density of Fluid,(kg/m^3)"

                    strinst = "Situation : A fluid flows through a pipe. " & _
                    "Problem solved : area of pipe, mass flowrate of fluid, volume" & _
                    " flowrate of fluid.(Enter pipe diameter(m)," & _
                    " velocity of fluid(m/s), density of fluid(kg/m^3))."
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Example: a 0.1 m pipe with fluid at 2 m/s and 1000 kg/m^3 gives an area of
                    ' 0.0078540 m^2, a mass flow of 15.708 kg/s and a volume flow of 0.015708
                    ' m^3/s.
                    sum1 = pi * (q0 ^ 2) / 4
                    sum2 = (q1 * sum1 * q2)
                    sum3 = (q1 * sum1)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Area of Pipe, (m^2)"
                        .lab_ans_2.Text = "Mass Flowrate of Fluid, (kg/s)"
                        .lab_ans_3.Text = "Volume Flowrate of Fluid, (m^3/s)"
                        anssol_true(3)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Conduction through composite flat plates"

                If TypeOf sender_type Is TreeView Then
                    filename = "\cfplates.wmf"
                    ' Nine rows: three conductivities q0 to q2, three thicknesses q3 to q5, T1 q6,
                    ' T2 q7 and area q8.
                    heat_options_true(9)
                    mainform.DefInstance.Lab_equs1.Text = "Thermal Conductivity, ka, (W/mK)"
                    mainform.DefInstance.Lab_equs2.Text = "Thermal Conductivity, kb, (W/mK)"
                    mainform.DefInstance.Lab_equs3.Text = "Thermal Conductivity, kc, (W/mK)"
                    mainform.DefInstance.Lab_equs4.Text = "Material Thickness, xa, (m)"
                    mainform.DefInstance.Lab_equs5.Text = "Material Thickness, xb, (m)"
                    mainform.DefInstance.Lab_equs6.Text = "Material Thickness, xc, (m)"
                    mainform.DefInstance.Lab_equs7.Text = "Temperature, T1, (Degrees C)"
                    mainform.DefInstance.Lab_equs8.Text = "Temperature, T2, (Degrees C)"
                    mainform.DefInstance.Lab_equs9.Text = "Surface Area, (m^2)"

                    strinst = "Situation : heat conduction through composite flat plates. " & _
                    "Problem solved : material heat transfers,heat rate," & _
                    " material interface temperatures.(Enter the required" & _
                    " information for the calculations."
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Each layer's thermal resistance per unit area is its thickness over its
                    ' conductivity. Example: xa = 0.1 m with ka = 1 W/mK gives 0.1.
                    sum1 = q3 / q0
                    sum2 = q4 / q1
                    sum3 = q5 / q2
                    ' Resistances in series add, and the overall U is their reciprocal. Three
                    ' layers of 0.1 each give U = 1 / 0.3 = 3.333.
                    sum4 = 1 / (sum1 + sum2 + sum3)
                    ' Heat rate = U * area * (T2 - T1), positive when T2 is the hotter face. With
                    ' an area of 1, T1 = 20 and T2 = 320 this gives 3.333 * 300 = 1000 W.
                    sum5 = sum4 * q8 * (q7 - q6)
                    ' Interface temperatures step inwards from each face: from T2 across layer a,
                    ' and from T1 across layer c, with the heat rate per unit area. In the
                    ' example, 320 - 1000 * 0.1 = 220 and 20 + 1000 * 0.1 = 120, and layer b's
                    ' drop of 100 closes the gap.
                    sum6 = q7 - sum5 * sum1 / q8
                    sum7 = q6 + sum5 * sum3 / q8

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Material a, 1/Ua"
                        .lab_ans_2.Text = "Material b, 1/Ub"
                        .lab_ans_3.Text = "Material b, 1/Uc"
                        .lab_ans_4.Text = "Total U, (W/m^2k)"
                        .lab_ans_5.Text = "Heat Rate, W/m^2"
                        .lab_ans_6.Text = "Material,a, interface Temperature, Degrees C"
                        .lab_ans_7.Text = "Material,c, interface Temperature, Degrees C"
                        anssol_true(7)
                        ' These rows follow the sum fields in order, from the three resistances to
                        ' the two interface temperatures.
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_ans_prs_10.Text = Format(sum4, strunit_set)
                        .lab_ans_prs_11.Text = Format(sum5, strunit_set)
                        .lab_ans_prs_12.Text = Format(sum6, strunit_set)
                        .lab_ans_prs_13.Text = Format(sum7, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Conduction through a Pipe"

                If TypeOf sender_type Is TreeView Then
                    filename = "\tpipe.wmf"
                    ' Five rows, read as inner radius q0, wall thickness q1, inner temperature q2,
                    ' outer temperature q3 and conductivity q4.
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Pipe inside Radius,r (mm)"
                    mainform.DefInstance.Lab_equs2.Text = "Pipe Wall Thickness,t (mm)"
                    mainform.DefInstance.Lab_equs3.Text = "Surface temperature of inner wall,(Degrees C)"
                    mainform.DefInstance.Lab_equs4.Text = "Surface temperature of outer wall,(Degrees C)"
                    mainform.DefInstance.Lab_equs5.Text = "Thermal Conductivity, k, (W/mK)"

                    strinst = "Situation : Calculations of the heat flow through a pipe. " & _
                    "Problem solved :  heat flow per metre of pipe (w/m).(Enter the required" & _
                    " information for the calculations.)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Radial conduction per metre of pipe is 2 * pi * k * (T_outer - T_inner) /
                    ' ln(r_outer / r_inner), with r_outer = r + t. The mm units cancel in the
                    ' ratio. Example: r = 50, t = 10, inner 100, outer 20, k = 50 gives -25132.7 /
                    ' ln(1.2), about -137850 W/m, negative because the heat flows outward. A zero
                    ' radius makes the logarithm infinite.
                    sum1 = (2 * pi * q4 * (q3 - q2)) / (Math.Log((q1 + q0) / q0))

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Heat Flow per metre of pipe, (W/m)"
                        anssol_true(1)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Conduction through composite Pipe"

                If TypeOf sender_type Is TreeView Then
                    filename = "\txpipe.wmf"
                    heat_options_true(7)
                    mainform.DefInstance.Lab_equs1.Text = "Pipe inside Radius, r (mm)"
                    mainform.DefInstance.Lab_equs2.Text = "Pipe Wall Thickness,t (mm)"
                    mainform.DefInstance.Lab_equs3.Text = "Extra Material Thickness,tx(mm)"
                    mainform.DefInstance.Lab_equs4.Text = "Surface temperature of inner wall,(Degrees C)"
                    mainform.DefInstance.Lab_equs5.Text = "Surface temperature of outer wall,(Degrees C)"
                    mainform.DefInstance.Lab_equs6.Text = "Thermal Conductivity material a, ka, (W/mK)"
                    mainform.DefInstance.Lab_equs7.Text = "Thermal Conductivity material b, kb, (W/mK)"

                    strinst = "Situation : Calculations of the heat flow through composite pipe. " & _
                    "Problem solved :  rate of heat(W/m), temperature drop(deg. C)(Enter the required" & _
                    " information for the calculations.)"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' The radii build outward: sum1 is the wall's outer radius and sum2 the extra
                    ' layer's. Example: r = 50, t = 10, tx = 20 gives 60 and 80.
                    sum1 = q0 + q1
                    sum2 = sum1 + q2
                    ' This is the total resistance per metre times 2 * pi, one logarithm term per
                    ' layer. With ka = 50 and kb = 0.1: ln(1.2) / 50 + ln(1.3333) / 0.1 =
                    ' 0.0036464 + 2.87682 = 2.88047.
                    sum3 = ((Math.Log(sum1 / q0) / q5)) + (Math.Log(sum2 / sum1) / q6)
                    ' q4 - q3 is the outer minus the inner wall temperature. With inner 200 and
                    ' outer 30 the rate is 2 * pi * (-170) / 2.88047 = -370.82 W/m.
                    sum4 = (2 * pi * (q4 - q3)) / sum3
                    ' The temperature drop across the first layer alone is the rate times ln(r2 /
                    ' r1) / (2 * pi * ka). In the example, -370.82 * 0.18232 / 314.16 = -0.215
                    ' degrees, following the rate's sign.
                    sum5 = (sum4 * Math.Log(sum1 / q0)) / (2 * pi * q5)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Rate of Heat, (W/m)"
                        .lab_ans_2.Text = "Temperature drop, Degrees C"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum4, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum5, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Conduction through Fins"

                If TypeOf sender_type Is TreeView Then
                    filename = "\cfins.wmf"
                    ' Eight rows, read as outer diameter q0, inner diameter q1, fin temperature
                    ' q2, stationary h q3, moving h q4, speed q5, external temperature q6 and fin
                    ' count q7.
                    heat_options_true(8)
                    mainform.DefInstance.Lab_equs1.Text = "Fin Outside Diameter,(m)"
                    mainform.DefInstance.Lab_equs2.Text = "Fin Inside Diameter,(m)"
                    mainform.DefInstance.Lab_equs3.Text = "Fin Average Temperature, (Degrees C)"
                    mainform.DefInstance.Lab_equs4.Text = "Stationary, h, (W/m^2 K)"
                    mainform.DefInstance.Lab_equs5.Text = "Moving, h, (W/m^2 K)"
                    mainform.DefInstance.Lab_equs6.Text = "Moving Speed,(Km/Hr)"
                    mainform.DefInstance.Lab_equs7.Text = "External Temperature, (Degrees C)"
                    mainform.DefInstance.Lab_equs8.Text = "Number of Fins"

                    strinst = "Situation : Calculations of the heat flow through Fins. " & _
                    "Problem solved :  Surface Area for Heat Transfer, Stationary," & _
                    " Convection Free, Moving Convection Forced.(Enter the required" & _
                    " information for the calculations.)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Both faces of each annular fin count: 2 * n * pi * (Do^2 - Di^2) / 4.
                    ' Example: 10 fins of 0.2 and 0.1 m give 20 * pi * 0.03 / 4 = 0.4712 m^2.
                    sum1 = 2 * q7 * pi * ((q0 ^ 2) - (q1 ^ 2)) / 4
                    ' Convection Q = h * A * (T_fin - T_ext). Example: h = 10 with the fin at 80
                    ' degrees and the air at 20 gives 10 * 0.4712 * 60 = 282.7 W.
                    sum2 = q3 * sum1 * (q2 - q6)
                    ' The moving case uses the same area and temperature difference with the
                    ' second coefficient. Example: h = 50 gives 1413.7 W.
                    sum3 = q4 * sum1 * (q2 - q6)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Surface Area for Heat Transfer,(m^2)"
                        .lab_ans_2.Text = "Stationary, Convection Free (W)"
                        .lab_ans_3.Text = "Moving, Convection Forced(W)"

                        anssol_true(3)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If
            Case "Cable towing"

                If TypeOf sender_type Is TreeView Then
                    filename = "\trailerphy1.gif"
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of trailer,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Tension in cable,(N)"
                    mainform.DefInstance.Lab_equs3.Text = "Reaching velocity speed,(m/s)"
                    strinst = "Situation : Starting from rest. A trailer is being" & _
                    " pulled along a horizontal track. The Mass of the trailer(kg)" & _
                    " and tension in the rope(N) are known. The problems solved" & _
                    " are : The time taken and the distance travelled for the trailer" & _
                    " to reach a required speed. (Enter in the Mass(kg) of the trailer," & _
                    " Tension in the cable(N) and required speed(m/s))."
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Acceleration is tension over mass: 2000 N on 1000 kg gives 2 m/s^2. A zero
                    ' mass divides by zero.
                    sum1 = q1 / q0
                    ' Starting from rest, time = target speed / acceleration: 10 / 2 = 5 s.
                    sum2 = q2 / sum1
                    ' Distance = 0.5 * a * t^2, and ^ binds tighter than *, so only the time is
                    ' squared: 0.5 * 2 * 25 = 25 m.
                    sum3 = 0.5 * sum1 * sum2 ^ 2

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration of trailer, m/s^2"
                        .lab_ans_2.Text = "Time taken to reach velocity, s"
                        .lab_ans_3.Text = "Distance travelled, m"
                        anssol_true(3)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If
            Case "Stopping Force"
                If TypeOf sender_type Is TreeView Then
                    filename = "\retardingforcephy2.gif"
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of object to stop,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Objects velocity,(m/s)"
                    mainform.DefInstance.Lab_equs3.Text = "Stopping distance,(m)"
                    strinst = "SITUATION : A car/object of mass M(kg) is travelling" & _
                    " at speed V(m/s). The problem solved: how large of a retarding force" & _
                    " is required to stop the object in a certain known distance?(Enter" & _
                    " mass of the object (kg), travelling speed(m/s) and distance of x (metres))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' From v^2 = 2 * a * s with a final speed of zero, a = -v^2 / (2 * s),
                    ' negative for deceleration. Example: 20 m/s over 50 m gives -4 m/s^2, and a
                    ' 1000 kg object needs -4000 N.
                    sum1 = -(q1 ^ 2) / (2 * q2)
                    sum2 = q0 * sum1
                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Decceleration of object, m/s^2"
                        .lab_ans_2.Text = "Force required to stop object, N"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Sliding Object"

                If TypeOf sender_type Is TreeView Then
                    filename = "\sliding box.gif"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Initial velocity,(m/s)"
                    mainform.DefInstance.Lab_equs3.Text = "Final velocity,(m/s)"
                    mainform.DefInstance.Lab_equs4.Text = "Time taken,(s)"
                    strinst = "SITUATION : An object is sliding across a surface" & _
                    " in the direction shown. The object changes it’s" & _
                    " speed within a certain time frame. The problems solved" & _
                    " are : the magnitude and direction of the force." & _
                    " (Enter objects mass(kg), initial speed(m/s), final speed(m/s)," & _
                    " time taken to reach final speed(s))"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' a = (v2 - v1) / t, with the sign giving the force's direction. Example: 10
                    ' to 4 m/s in 3 s gives -2 m/s^2, and a 5 kg object feels -10 N.
                    sum1 = (q2 - q1) / q3
                    sum2 = sum1 * q0

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration of object, m/s^2"
                        .lab_ans_2.Text = "Force acting on object, N"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Weight Comparison"

                ' This tree branch never assigns strinst, so the copy after the Select clears the
                ' instruction box.
                If TypeOf sender_type Is TreeView Then
                    filename = "\Weightcompar.gif"
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Gravity on Planet 1,(m/s^2)"
                    mainform.DefInstance.Lab_equs3.Text = "Gravity on Planet 2,(m/s^2)"

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Weight is mass times each planet's gravity. Example: 10 kg at 9.81 and 1.62
                    ' gives 98.1 and 16.2.
                    sum1 = q0 * q1
                    sum2 = (q2 * q0)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Weight of Planet 1,(Kg)"
                        .lab_ans_2.Text = "Weight of Planet 2,(Kg)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)

                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If


            Case "Two objects, pulley"

                If TypeOf sender_type Is TreeView Then
                    filename = "\blockstable.gif"
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object 1,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass of Object 2,(kg)"
                    mainform.DefInstance.Lab_equs3.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : Two objects as shown in the diagram," & _
                    " separated via pulley, linked via a rope and" & _
                    " on a frictionless table. The problem solved" & _
                    " : the tension in the rope and the acceleration" & _
                    " of the blocks.(Enter the objects masses(kg), gravity(kg/ms^2)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' a = m1 * g / (m1 + m2), and the tension is m2 times that. Example: m1 = 2,
                    ' m2 = 3, g = 9.81 gives 3.924 and 11.772. Two zero masses give NaN.
                    sum1 = (q0 * q2) / (q0 + q1)
                    ' The tension reuses the acceleration just computed, so sum1 must be set
                    ' before this line.
                    sum2 = (q1 * sum1)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration of blocks,(m/s^2)"
                        .lab_ans_2.Text = "Tension in rope,(N)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If


            Case "Object hanging from a rope"

                If TypeOf sender_type Is TreeView Then
                    filename = "\blocksusbyrope.gif"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Angle 1,(Degrees)"
                    mainform.DefInstance.Lab_equs3.Text = "Angle 2,(Degrees)"
                    mainform.DefInstance.Lab_equs4.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : An object as shown in the diagram," & _
                    " hangs from a ceiling via rope. Problem to solve:" & _
                    " the tension in the rope T1,T2,T3." & _
                    "(Enter values for the object masse(kg), gravity(kg/ms^2)" & _
                    " and Angles @1,@2 in degrees)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' The vertical rope carries the whole weight, m * g. Example: 10 kg at 9.81
                    ' gives 98.1 N.
                    sum3 = q0 * q3
                    ' The horizontal balance T1 * cos(a1) = T2 * cos(a2) gives T1 in terms of T2,
                    ' and substituting into the vertical balance T1 * sin(a1) + T2 * sin(a2) = W
                    ' solves T2. Multiplying by pi / 180 turns degrees into radians. With both
                    ' angles at 30 the divisor is 1 * 0.5 + 0.5 = 1, so T2 = 98.1 N.
                    sum2 = sum3 / ((Math.Cos(q2 * pi / 180) / Math.Cos(q1 * pi / 180)) * Math.Sin(q1 * pi / 180) + Math.Sin(q2 * pi / 180))
                    ' T1 comes from the horizontal balance, so it needs T2 first. At 30 and 30
                    ' degrees it equals T2. An angle 1 near 90 degrees drives the cosine divisor
                    ' toward zero.
                    sum1 = (Math.Cos(q2 * pi / 180) / Math.Cos(q1 * pi / 180)) * sum2

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Tension 1 in rope,(N)"
                        .lab_ans_2.Text = "Tension 2 in rope,(N)"
                        .lab_ans_3.Text = "Tension 3 in rope,(N)"
                        anssol_true(3)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Object sliding down plane"

                If TypeOf sender_type Is TreeView Then
                    filename = "\Objectslidingdownplane.gif"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Angle 1,(Degrees)"
                    mainform.DefInstance.Lab_equs3.Text = "Length of plane slope,(l)"
                    mainform.DefInstance.Lab_equs4.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : An object as shown in the diagram," & _
                    " sits on top of a frictionless plane. Problem to solve:" & _
                    " time taken for the object to slide down the plane." & _
                    "(Enter values for the object mass(kg), gravity(kg/ms^2)," & _
                    " Angle @ in degrees, length of plane(m))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' On a frictionless slope a = g * sin(angle), and the mass does not enter.
                    ' Example: 30 degrees and 9.81 give 4.905 m/s^2.
                    sum1 = q3 * Math.Sin(q1 * pi / 180)
                    ' Starting from rest, l = 0.5 * a * t^2, so t = sqrt(2 * l / a). Example: 10 m
                    ' gives sqrt(4.0775) = 2.019 s. A zero angle gives zero acceleration and an
                    ' infinite time.
                    sum2 = Math.Sqrt(2 * q2 / sum1)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration of object,(m/s^2)"
                        .lab_ans_2.Text = "Time to slide down plane,(s)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Object stopped from sliding down plane"

                If TypeOf sender_type Is TreeView Then
                    filename = "\stoponplane.gif"
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Angle 1,(Degrees)"
                    mainform.DefInstance.Lab_equs3.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : An object as shown in the diagram," & _
                    " object is stopped from sliding down the plane" & _
                    " by the rope (frictionless plane). Problem to solve:" & _
                    " tension in the rope to stop object from sliding" & _
                    " down the plane. (Enter values for the object mass(kg), gravity(kg/ms^2)," & _
                    " Angle @ in degrees, length of plane(m))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' The rope balances the weight's component along the slope, m * g *
                    ' sin(angle); here q1 is the angle and q2 the gravity. Example: 10 kg at 30
                    ' degrees with 9.81 gives 49.05 N.
                    sum1 = q0 * q2 * Math.Sin(q1 * pi / 180)
                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Tension in rope,(N)"
                        anssol_true(1)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Objects on a pulley"

                If TypeOf sender_type Is TreeView Then
                    filename = "\pulleys.gif"
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object 1,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass of Object 2,(kg)"
                    mainform.DefInstance.Lab_equs3.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : 2 objects, as shown in the diagram," & _
                    " hang over a frictionless pulley. Problem to solve:" & _
                    " Tension in the rope and acceleration of the blocks." & _
                    " (Enter values for the objects masses(kg), gravity(kg/ms^2))"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' For two objects hanging over the pulley, a = g * (m2 - m1) / (m1 + m2),
                    ' positive when object 2 is heavier. Example: 2 and 3 kg with 9.81 give 1.962
                    ' m/s^2. Two zero masses give 0 / 0.
                    sum1 = (q2 * ((q1 - q0) / (q0 + q1)))
                    ' The tension comes from object 1 being pulled up: T = m1 * g + m1 * a = 19.62
                    ' + 3.924 = 23.544 N.
                    sum2 = q0 * q2 + (q0 * sum1)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration of blocks,(m/s^2)"
                        .lab_ans_2.Text = "Tension in rope,(N)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If


            Case "Objects on a pulley, on a plane"

                If TypeOf sender_type Is TreeView Then
                    filename = "\objectsplanepulley.gif"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object 1,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass of Object 2,(kg)"
                    mainform.DefInstance.Lab_equs3.Text = "Angle of plane,(Degrees)"
                    mainform.DefInstance.Lab_equs4.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : 2 objects, as shown in the diagram," & _
                    " hang on/over a frictionless plane via pulley connected" & _
                    " via a rope. Problem to solve: Tension in the rope and" & _
                    " acceleration of the blocks. (Enter values for the objects masses(kg)," & _
                    " gravity(kg/ms^2), Angle of the plane @ (degrees))"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Hanging object 2 pulls against the slope component of object 1: a = (m2 * g
                    ' - m1 * g * sin(angle)) / (m1 + m2). Example: 2 kg on a 30 degree slope and 3
                    ' kg hanging give (29.43 - 9.81) / 5 = 3.924 m/s^2.
                    sum1 = ((q1 * q3 - q0 * q3 * Math.Sin(q2 * pi / 180)) / (q0 + q1))
                    ' The tension is object 1's slope component plus the force that accelerates
                    ' it: 9.81 + 2 * 3.924 = 17.658 N.
                    sum2 = q0 * q3 * Math.Sin(q2 * pi / 180) + (q0 * sum1)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration of blocks,(m/s^2)"
                        .lab_ans_2.Text = "Tension in rope,(N)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Objects on a pulley, on a inclined plane"

                If TypeOf sender_type Is TreeView Then
                    filename = "\blocks2inclinedplane.gif"
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object 1,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass of Object 2,(kg)"
                    mainform.DefInstance.Lab_equs3.Text = "Angle 1,(Degrees)"
                    mainform.DefInstance.Lab_equs4.Text = "Angle 2,(Degrees)"
                    mainform.DefInstance.Lab_equs5.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : 2 objects, as shown in the diagram," & _
                    " over a frictionless inclined plane via a pulley, connected" & _
                    " via a rope. Problem to solve: Tension in the rope" & _
                    " and acceleration of the blocks. (Enter values for" & _
                    " the objects masses(kg), gravity(kg/ms^2), Angle of the plane @1,@2 (degrees))"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Each object contributes its slope component on its own angle, and gravity q4
                    ' scales the difference. Example: 2 kg at 30 degrees and 3 kg at 60 degrees
                    ' give (2.598 - 1) * 9.81 / 5 = 3.135 m/s^2, positive when object 2's side
                    ' wins.
                    sum1 = ((q1 * Math.Sin(q3 * pi / 180) - q0 * Math.Sin(q2 * pi / 180)) * q4) / (q0 + q1)
                    ' Tension from object 1's side: 2 * 9.81 * 0.5 + 2 * 3.135 = 16.08 N.
                    sum2 = q0 * q4 * Math.Sin(q2 * pi / 180) + (q0 * sum1)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration of blocks,(m/s^2)"
                        .lab_ans_2.Text = "Tension in rope,(N)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If
            Case "Object moving stopped by friction"

                If TypeOf sender_type Is TreeView Then
                    filename = "\blockmovefriction.gif"
                    heat_options_true(5)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Initial velocity,(m/s)"
                    mainform.DefInstance.Lab_equs3.Text = "Final velocity,(m/s)"
                    mainform.DefInstance.Lab_equs4.Text = "Distance travelled,(m)"
                    mainform.DefInstance.Lab_equs5.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : An object of mass m(kg) is moving" & _
                    " at a velocity(m/s) for a distance of x(m) before reaching" & _
                    " its final velocity (m/s). Problem solves decel/acceleration" & _
                    " of the object and coefficient of friction.(Enter the" & _
                    " objects mass(kg), initial speed(m/s), final speed(m/s), distance travelled(m), gravity)"
                    mainform.DefInstance.RichText_instruct.Text = strinst

                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' v2^2 = v1^2 + 2 * a * s solved for a. Example: 10 to 0 m/s over 25 m gives
                    ' -2 m/s^2. A zero distance divides by zero.
                    sum1 = ((q2 ^ 2) - (q1 ^ 2)) / (2 * q3)
                    ' Dividing by gravity q4 gives the friction coefficient with the same sign as
                    ' the acceleration: -2 / 9.81 = -0.204.
                    sum2 = sum1 / q4

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration ,(m/s^2)"
                        .lab_ans_2.Text = "Coefficient of Friction"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Objects connected via pulley, friction exists"

                If TypeOf sender_type Is TreeView Then
                    filename = "\Blockstablefric.gif"
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object 1,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Mass of Object 2,(kg)"
                    mainform.DefInstance.Lab_equs3.Text = "Friction value bewteen object & surface,(N)"
                    mainform.DefInstance.Lab_equs4.Text = "Gravity,(m/s^2)"
                    strinst = "SITUATION : 2 objects of mass m(kg) are linked" & _
                    " together via rope and pulley system as shown via diagram." & _
                    " Friction exits. Problem solves acceleration of the object" & _
                    " and tension in the rope.(Enter each objects mass(kg)," & _
                    " frictional value bewteen object & surface(N), gravity)"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' Hanging object 2's weight minus the friction force on object 1, over the
                    ' total mass. Example: 2 and 3 kg, 5 N of friction and 9.81 give (29.43 - 5) /
                    ' 5 = 4.886 m/s^2.
                    sum1 = (q1 * q3 - q2) / (q0 + q1)
                    ' The rope on object 1 must overcome friction and also accelerate it: 5 + 2 *
                    ' 4.886 = 14.772 N.
                    sum2 = q2 + (q0 * sum1)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Acceleration ,(m/s^2)"
                        .lab_ans_2.Text = "Tension, (N)"
                        anssol_true(2)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If


            Case "Object moves down an inclined plane (friction)"

                If TypeOf sender_type Is TreeView Then
                    filename = "\sliding_block_inclined_plane.gif"
                    ' Six rows are shown, but this branch never assigns strinst, so the copy after
                    ' the Select clears the instruction box.
                    heat_options_true(6)
                    mainform.DefInstance.Lab_equs1.Text = "Mass of Object,(kg)"
                    mainform.DefInstance.Lab_equs2.Text = "Velocity of Object(m/s)"
                    mainform.DefInstance.Lab_equs3.Text = "Inclined angle,(Degrees)"
                    mainform.DefInstance.Lab_equs4.Text = "Length of plane,(m)"
                    mainform.DefInstance.Lab_equs5.Text = "Coefficient of Friction,(m)"
                    mainform.DefInstance.Lab_equs6.Text = "Gravity,(m/s^2)"
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then

                    ' From v^2 = 2 * g * (sin - mu * cos) * d, solved for d, with velocity q1,
                    ' angle q2, friction q4 and gravity q5. Example: 5 m/s, 30 degrees, mu = 0.1
                    ' and 9.81 give 25 / (19.62 * 0.4134) = 3.08 m. When mu equals tan(angle) the
                    ' divisor is zero, and above that the distance comes out negative.
                    sum1 = (q1 ^ 2) / (2 * q5 * (Math.Sin(q2 * pi / 180) - q4 * Math.Cos(q2 * pi / 180)))

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Distance travelled ,(m)"
                        anssol_true(1)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If


            Case "Abundance: Atomic Mass & Isotopic"
                If TypeOf sender_type Is TreeView Then
                    ' One row and no picture of its own, so the default picture loads.
                    heat_options_true(1)
                    mainform.DefInstance.Lab_equs1.Text = "Isotope 1 Abundance,(%)"
                    strinst = "SITUATION : Calculation of Isotope 2 % Abundance." & _
                    "(Enter Isotope 1 Abundance percentage,(%))"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' With two isotopes the abundances total 100 %. Example: 75 gives 25.
                    sum1 = 100 - q0

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Isotope 2 Abundance ,(%) ="
                        anssol_true(1)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Abundance: Atomic Mass & Isotopic 1"
                If TypeOf sender_type Is TreeView Then
                    ' Three rows: isotope 1 abundance q0, isotope 1 mass q1 and isotope 2 mass q2.
                    heat_options_true(3)
                    mainform.DefInstance.Lab_equs1.Text = "Isotope 1 Abundance,(%)"
                    mainform.DefInstance.Lab_equs2.Text = "Atomic mass of Isotope 1"
                    mainform.DefInstance.Lab_equs3.Text = "Atomic mass of Isotope 2"
                    strinst = "SITUATION : Calculation of the Atomic mass of Isotope." & _
                    "(Enter Isotope 1 Abundance percentage,(%),Atomic mass of Isotope 1)"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    sum1 = 100 - q0
                    ' Abundance-weighted mean of the two masses, with isotope 2 taking whatever
                    ' percentage is left. Example: 75 % at 35 and 25 % at 37 give 26.25 + 9.25 =
                    ' 35.5.
                    sum2 = (q0 * q1 / 100) + (sum1 * q2 / 100)

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "Atomic mass of element ="
                        ' One answer row: only the atomic mass is shown, and the leftover
                        ' percentage in sum1 serves just as a step toward it.
                        anssol_true(1)
                        .lab_ans_prs_7.Text = Format(sum2, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

            Case "Titrations Acid-Base 1"
                If TypeOf sender_type Is TreeView Then
                    ' Four rows, read as solution volume q0, titrant volume q1, base molarity q2
                    ' and mole ratio q3.
                    heat_options_true(4)
                    mainform.DefInstance.Lab_equs1.Text = "Volume of solution,(l)"
                    mainform.DefInstance.Lab_equs2.Text = "Volume required to nuetralize base,(l)"
                    mainform.DefInstance.Lab_equs3.Text = "Molar concentration of base,(M)"
                    mainform.DefInstance.Lab_equs4.Text = "Stoic. mole ratio, (acid/base)"
                    strinst = "SITUATION : Calculation of typical requirements of acid-base" & _
                    " titrations.Solves for mole of base,mole required for reaction," & _
                    "concentration required.(Enter Volume of solution,(l)," & _
                    "Volume required to nuetralize base,(l)," & _
                    "Molar concentration of base,(M)," & _
                    "Stoic. mole ratio, (acid/base))"
                    mainform.DefInstance.RichText_instruct.Text = strinst
                ElseIf TypeOf sender_type Is System.Windows.Forms.Button Then
                    ' Moles of base are volume times molarity. Example: 0.025 l at 0.1 M gives
                    ' 0.0025 mol.
                    sum1 = q1 * q2
                    ' Scaled by the acid-to-base mole ratio. Example: a ratio of 2 gives 0.005
                    ' mol.
                    sum2 = sum1 * q3
                    ' Concentration = moles / solution volume: 0.005 / 0.05 = 0.1 M. A zero volume
                    ' divides by zero.
                    sum3 = sum2 / q0

                    With frmsolutions.DefInstance
                        .lab_ans_1.Text = "mole of base,(m)"
                        .lab_ans_2.Text = "mole required for reaction,(m)"
                        .lab_ans_3.Text = "concentration required,(M)"
                        anssol_true(3)
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        .lab_ans_prs_9.Text = Format(sum3, strunit_set)
                        .lab_solution.Text = selheat
                        .ShowDialog()
                    End With
                End If

        End Select

        ' Tree calls finish here by loading the picture named in filename and copying strinst into
        ' the instruction box. This copy covers the Cases that only build strinst; for Cases that
        ' already wrote the box, it writes the same text again.
        If TypeOf sender_type Is TreeView Then
            image_load(filename)
            mainform.DefInstance.RichText_instruct.Text = strinst
        End If

' This label is reached both by falling through after a normal run and by any runtime error
' trapped by On Error GoTo, so error_pro runs on both paths. Only the Exit Sub after a failed data
' check skips it.
herror:
        error_pro()
    End Sub
#End Region


End Module
