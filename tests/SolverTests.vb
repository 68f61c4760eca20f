Imports System.Collections.Generic

''' <summary>
''' Situation solvers and Tools > Equations: pick a node, type the boxes, Calculate, and read the
''' answer rows frmsolutions shows ("label|value" for each visible row).
''' </summary>
Public Class SolverTests
    ''' <summary>
    ''' Clicks the given Calculate button and returns the answer rows frmsolutions showed, as
    ''' "label|value"; the texts of windows opened meanwhile come back through messages. If the
    ''' solutions window never appears, the empty array is returned.
    ''' </summary>
    Private Shared Function Answers(ByVal calculate As Button, ByRef messages As List(Of String)) As String()
        Dim f = frmsolutions.DefInstance
        Dim rows As String() = {}
        ' Rows are captured the moment the solutions window becomes visible, because Dialogs
        ' closes any new modal window during the click, so by the time PerformClick returns the
        ' window may be closed again; the hide event is ignored.
        Dim record As EventHandler = Sub()
                                         If Not f.Visible Then Exit Sub
                                         ' Answer labels 1 to 7 pair with value labels prs_7 to
                                         ' prs_13 by position, and a row is kept only when its
                                         ' value label is visible, so unused rows drop out.
                                         Dim labs = {f.lab_ans_1, f.lab_ans_2, f.lab_ans_3, f.lab_ans_4, f.lab_ans_5, f.lab_ans_6, f.lab_ans_7}
                                         Dim vals = {f.lab_ans_prs_7, f.lab_ans_prs_8, f.lab_ans_prs_9, f.lab_ans_prs_10, f.lab_ans_prs_11, f.lab_ans_prs_12, f.lab_ans_prs_13}
                                         rows = Enumerable.Range(0, 7).Where(Function(i) vals(i).Visible).Select(Function(i) labs(i).Text & "|" & vals(i).Text).ToArray()
                                     End Sub
        AddHandler f.VisibleChanged, record
        Try
            messages = TestHelp.Dialogs(Sub() calculate.PerformClick())
        Finally
            ' The handler is removed even when the click throws, so later calls do not also write
            ' into this call's rows through a handler left on the shared window.
            RemoveHandler f.VisibleChanged, record
        End Try
        Return rows
    End Function

    ''' <summary>Menu, tree pick, boxes TextBox_equ1.. in order, Calculate.</summary>
    Private Shared Function Solve(ByVal menu As String, ByVal node As String, ByVal parent As String, ByVal ParamArray boxes() As String) As String()
        Dim messages As List(Of String) = Nothing
        TestHelp.ClickMenu(menu)
        ' Any window opened while picking the node fails the test before any box is typed.
        Dim picked = TestHelp.Dialogs(Sub() TestHelp.PickNode(node, parent))
        Assert.Empty(picked)
        ' Box i goes into TextBox_equ(i+1), looked up by name in panel_equations; a "?" value
        ' marks the unknown to solve for, so {"?", "2", "3", "4"} fills boxes 1 to 4 with the
        ' unknown first.
        For i = 0 To boxes.Length - 1
            TestHelp.Main().panel_equations.Controls("TextBox_equ" & (i + 1)).Text = boxes(i)
        Next
        Return Answers(TestHelp.Main().P_cal, messages)
    End Function

    Private Shared Function Equation(ByVal node As String, ByVal ParamArray boxes() As String) As String()
        ' Equations nodes are looked up with no parent, so the first node with that text anywhere
        ' in the tree is taken.
        Return Solve("Equations", node, Nothing, boxes)
    End Function

    <Fact>
    Public Sub Situation_work_at_constant_pressure_shows_its_picture_and_work()
        ' The parent "Work" pins the node; P = 200 with V1 = 0.5 and V2 = 1.5 gives W = 200 × (1.5
        ' − 0.5) = 200 kJ, shown with four decimals.
        Assert.Equal({"Work, (kJ)|200.0000"}, Solve("Situation solvers", "Changing Volume, at constant pressure, W", "Work", "200", "0.5", "1.5"))
        Assert.NotNull(TestHelp.Main().picbox_equations.Image)
    End Sub

    <Fact>
    Public Sub Equations_of_each_group_give_the_worked_examples()
        ' The unknown box sits first: Sno = 1000 × 50 / 250 = 200.
        Assert.Equal({"Sno=|200.0000"}, Equation("Schedule Number, Sno", "?", "50", "250"))
        Assert.Equal("Schedule Number, Sno", TestHelp.Main().lab_equname.Text)
        Assert.Equal({"Vn+1=|15.0000"}, Equation("Vn+1 = Ln + D, Material Balance", "?", "10", "5"))
        ' Parallel resistance is 6 × 3 / (6 + 3) = 2.
        Assert.Equal({"Reff=|2.0000"}, Equation("1 - Effective resistance, Parallel Circuit, Reff = R1R2 / (R1 +R2)", "?", "6", "3"))
        ' P = nRT/V with T = 300, V = 0.025, R = 8.314 and n = 1 gives 8.314 × 300 / 0.025 =
        ' 99768.
        Assert.Equal({"P =|99768.0000"}, Equation("1 - PV = nRT, ideal gas equation", "?", "300", "0.025", "8.314", "1"))
        Assert.Equal({"v=|14.0000"}, Equation("1 - Linear Motion, v = u + at", "?", "2", "3", "4"))
        Assert.Equal({"Fao =|6.0000"}, Equation("1 - Molar Flowrate of a into reactor, Fao = (Vo)(Cao)", "?", "2", "3"))
        ' The molar flowrate node uses three boxes, so the fourth stays hidden; picking the 1/s^2
        ' node afterwards shows all ten.
        Assert.False(TestHelp.Main().TextBox_equ4.Visible)
        TestHelp.PickNode("1/s^2")
        Assert.Equal("Variable 10 =", TestHelp.Main().Lab_equs10.Text)
        Assert.True(TestHelp.Main().TextBox_equ10.Visible)
    End Sub

    <Fact>
    Public Sub Vessel_outlet_velocity_and_volume_are_solved_from_the_boxes()
        ' u = φ√(2gh) = 0.97 × √(2 × 9.81 × 2) = 0.97 × 6.2642 = 6.0763; the next line moves "?"
        ' to φ and gets 0.97 back, printed as ".9700" with no leading zero.
        Assert.Equal({"u=|6.0763"}, Equation("Base opening, Outlet Velocity, u", "?", "0.97", "9.81", "2"))
        Assert.Equal({"φ=|.9700"}, Equation("Base opening, Outlet Velocity, u", "6.0763", "?", "9.81", "2"))
        ' V = 0.62 × 0.01 × 6.2642 = 0.0388.
        Assert.Equal({"V=|.0388"}, Equation("Base Opening, Outlet Volume, v", "?", "0.62", "0.01", "9.81", "2"))
    End Sub

    <Fact>
    Public Sub Maths_groups_give_the_worked_examples()
        ' The unknown may be the last box: 1/2 + 1/4 = 0.75.
        Assert.Equal({"X=|.7500"}, Equation("Maths Fractions, a/b + c/d = X", "1", "2", "1", "4", "?"))
        ' With a = 2, n = 5 and d = 3 the nth term is 2 + 4 × 3 = 14.
        Assert.Equal({"Tn=|14.0000"}, Equation("AS : Nth term:Tn = a + (n-1)d", "?", "2", "5", "3"))
        ' 1000 × 1.05^2 = 1102.5, with n = 2 typed before i = 0.05.
        Assert.Equal({"F=|1102.5000"}, Equation("Compound Interest : F = P(1 + i)^n", "?", "1000", "2", "0.05"))
        Assert.Equal({"d=|5.0000"}, Equation("Straight Lines Distance between 2 points", "?", "4", "1", "5", "1"))
        ' For r = 2, area 4π and circumference 4π are both 12.5664; only the first two rows are
        ' compared.
        Assert.Equal({"Area =|12.5664", "Circumference =|12.5664"}, Equation("Circle", "2").Take(2))
    End Sub

    <Fact>
    Public Sub Beam_loading_is_solved_by_the_force_diagram_calculate()
        Dim messages As List(Of String) = Nothing
        TestHelp.ClickMenu("Equations")
        TestHelp.PickNode("Beam : loading, Fixed")
        Dim f = TestHelp.Main()
        Assert.True(f.truss_pa1.Visible)
        f.txt_f1.Text = "?" : f.txt_f2.Text = "0" : f.txt_f3.Text = "10" : f.txt_x1.Text = "4"
        ' Beam nodes answer through the force-diagram button tcal instead of P_cal, but the rows
        ' are read from the same solutions window.
        Assert.Equal({"ra =|-20.0000", "mo =|-13.3333"}, Answers(f.tcal, messages))
    End Sub

    <Fact>
    Public Sub Chemical_equations_show_their_calculation_panel()
        TestHelp.ClickMenu("Equations")
        TestHelp.PickNode("Dilutions", "Chemical Equations")
        Assert.True(TestHelp.Main().pan_heat.Visible)
        Assert.True(TestHelp.Main().Frame3.Visible)
        Assert.False(TestHelp.Main().Frame1.Visible)
    End Sub

    <Fact>
    Public Sub Heat_electrical_batch_and_physics_solve_the_unknown_box()
        ' P1 × 2 = 100 × 1, so P1 = 50.
        Assert.Equal({"P1 =|50.0000"}, Equation("23 - P1V1 = P2V2, isothermal process", "?", "2", "100", "1"))
        Assert.Equal({"P=|12.0000"}, Equation("45 - Single Phase AC, Active power, P = I^2R", "?", "2", "3"))
        ' Ca = 2 × (1 − 0.5) / (1 + 1 × 0.5) = 1 / 1.5 = .6667.
        Assert.Equal({"Ca =|.6667"}, Equation("6 - Ca = Cao(1 - Xa)/(1 + (Ea)(Xa))", "?", "2", "0.5", "1"))
        Assert.Equal({"V =|2.0000"}, Equation("14 - V = (Fao(Xa2 - Xa1))/(-ra)", "?", "2", "5", "2", "3"))
        Assert.Equal({"v=|6.5000"}, Equation("1 - Linear Motion, v = u + at", "?", "2.5", "0.4", "10"))
        Assert.Equal({"I =|5.0000"}, Equation("49 - Three Phase AC, Star Current, I = (Iph)", "?", "5"))
        ' The answer label must not end up as the main window's caption.
        Assert.NotEqual("I =", TestHelp.Main().Text)
        ' 1 × V1^2 = 4 × 1^2 with n = 2, so V1 = 2; here the unknown is the second box.
        Assert.Equal({"V1 =|2.0000"}, Equation("24 - P1V1^n = P2V2^n, polytropic process", "1", "?", "4", "1", "2"))
        Assert.Equal({"Xa =|.2500"}, Equation("2 - Moles of a present in the element at time t, t = (Nao)(1 - Xa)", "3", "4", "?"))
        Assert.Equal({"Ea =|2.0000"}, Equation("3 - Proportionately with conversion, V = Vo(1 + (Ea)(Xa))", "8", "2", "?", "1.5"))
        ' Angles are in radians: sin a = 1.5 × sin 0.5 = 0.7191, so a = 0.8026.
        Assert.Equal({"a=|.8026"}, Equation("32 - Light reflection, nb/na = sin a/sin b", "1.5", "1", "?", "0.5"))
        ' tan a = 1 × 3² / 9 = 1, so a = π/4 = .7854.
        Assert.Equal({"a=|.7854"}, Equation("35 - Conical pendulum, tan a = rw^2/g", "?", "1", "3", "9"))
        Assert.Equal({"a=|.7854"}, Equation("36 - Conical pendulum, tan a = r/h", "?", "1", "1"))
        ' t = 24 / (2² × 3) = 2.
        Assert.Equal({"t=|2.0000"}, Equation("20 - Electrical Work, W = I^2Rt", "24", "2", "3", "?"))
    End Sub

    <Fact>
    Public Sub Heat_and_electrical_equations_label_their_boxes()
        Dim f = TestHelp.Main()
        TestHelp.ClickMenu("Equations")
        TestHelp.PickNode("28 - kn = y/l, Knudsen number")
        Assert.Equal("kn =", f.Lab_equs1.Text)
        TestHelp.PickNode("8 - Q = mC(T2 - T1), sensible heat equation")
        Assert.True(f.TextBox_equ5.Visible)
        TestHelp.PickNode("19 - Electrical Work, W = (v^2)t/R")
        Assert.Equal("V=", f.Lab_equs2.Text)
    End Sub

    <Fact>
    Public Sub Maths_solvers_answer_the_unknown_box()
        ' 1/b + 1/4 = 0.75 gives b = 2.
        Assert.Equal({"b=|2.0000"}, Equation("Maths Fractions, a/b + c/d = X", "1", "?", "1", "4", "0.75"))
        Assert.Equal({"c=|1.0000"}, Equation("Maths Fractions, a/b - c/d = X", "3", "4", "?", "4", "0.5"))
        Assert.Equal({"d=|4.0000"}, Equation("Maths Fractions, a/b / c/d = X", "1", "2", "1", "?", "2"))
        ' The height is a√3/2, so 1.7320508 gives a = 2.
        Assert.Equal({"a=|2.0000"}, Equation("Equilateral height", "?", "1.7320508"))
        ' 48 = 3 × 2^(n−1) gives 2^(n−1) = 16, so n = 5; the next line solves r = 2 from n = 5.
        Assert.Equal({"n=|5.0000"}, Equation("GS : Nth term: Tn = ar^(n-1)", "48", "3", "?", "2"))
        Assert.Equal({"r=|2.0000"}, Equation("GS : Nth term: Tn = ar^(n-1)", "48", "3", "5", "?"))
        Assert.Equal({"F=|887.2500"}, Equation("Annuity interest : F = P(1 + i) - r(1 + i).((1 + i)^n - 1)/i)", "?", "1000", "2", "0.05", "100"))
        Assert.Equal({"a=|1.0000"}, Equation("Sine Rule a/sinA = b/sinB = c/sinC", "0.5235988", "1.5707963", "1", "?", "2", "1.7320508"))
        Assert.Equal({"x=|6.6667"}, Equation("Hyperbola Basic equation", "?", "4", "3", "4"))
        ' 1 = 0 × t + 0.5 × 2 × t² has two roots, returned together as the text "-1 or 1".
        Assert.Equal({"t=|-1 or 1"}, Equation("3 - Linear Motion, s = ut + 0.5at^2", "1", "0", "2", "?"))
    End Sub

    <Fact>
    Public Sub Situation_answers_show_every_row()
        ' Only the number of visible rows is checked: four for the cross-flow exchanger and six
        ' for the ducted pipe.
        Assert.Equal(4, Solve("Situation solvers", "Heat Exchanger, Cross Flow", "Heat", "20", "60", "150", "100", "500", "30", "4.2", "2", "0.9").Length)
        Assert.Equal(6, Solve("Situation solvers", "Mass Flow through a Ducted Pipe", "Mass Flow", "0.5", "0.4", "10", "1.2", "0.1", "0.8", "1").Length)
    End Sub

    ''' <summary>The values of the answer rows a Situation solvers node shows.</summary>
    Private Shared Function Situation(ByVal node As String, ByVal ParamArray boxes() As String) As String()
        ' Takes the second "|"-separated field of each row, so a value must not itself contain
        ' "|".
        Return Solve("Situation solvers", node, Nothing, boxes).Select(Function(r) r.Split("|"c)(1)).ToArray()
    End Function

    <Fact>
    Public Sub Heat_situations_give_what_their_labels_name()
        ' Vessel 500 × 0.9 × (50 − 20) = 13500 J, fluid 1000 × 4.18 × 30 = 125400 J, total 138900
        ' J; the sixth row is latent heat 100 × 2257 = 225700 J.
        Dim rows = Solve("Situation solvers", "Heat Temperature Rise, Q", Nothing, "500", "20", "50", "0.9", "1000", "4.18", "10", "100", "2257")
        Assert.Equal({"Sensible Heat of vessel, J|13500.0000", "Sensible Heat of Fluid, J|125400.0000", "Total Heat, J|138900.0000"}, rows.Take(3))
        Assert.Equal("Latent Heat Required for Fliud, J|225700.0000", rows(5))
        Assert.Equal({"197.5000", "196.6426"}, Situation("Heat Exchanger, Counter Flow", "300", "200", "25", "80"))
        Assert.Equal({"-981.0000", "100415.1600"}, Situation("Manometer", "100", "760", "1000", "9.81"))
        ' The Where overload with an index keeps row 1 and rows 4 onward, skipping rows 0, 2 and
        ' 3.
        Assert.Equal({"1.2500", "252.6316", "178.4211", "20.5263"}, Situation("Conduction through composite flat plates", "0.8", "0.04", "1.2", "0.2", "0.05", "0.1", "10", "210", "2").Where(Function(v, i) i = 1 OrElse i >= 4))
        Assert.Equal({"-77539.7446"}, Situation("Conduction through a Pipe", "50", "10", "200", "150", "45"))
        Assert.Equal("Surface temperature of outer wall,(Degrees C)", TestHelp.Main().Lab_equs4.Text)
        Assert.False(TestHelp.Main().TextBox_equ6.Visible)
        Assert.Equal({".0118", "7.0686", "35.3429"}, Situation("Conduction through Fins", "0.1", "0.05", "80", "10", "50", "30", "20", "1"))
        Assert.True(TestHelp.Main().TextBox_equ8.Visible)
        Assert.Equal("Area of Cylinder,(m^2)|.0079", Solve("Situation solvers", "Piston, changing Volume, at constant pressure", Nothing, "500", "100", "200", "100", "101.3")(4))
    End Sub

    <Fact>
    Public Sub Mechanics_situations_and_weight_comparison_answer()
        Assert.Equal({"1.5000", "4.0000", "12.0000"}, Situation("Cable towing", "500", "750", "6"))
        ' a = (0 − 20²) / (2 × 50) = −4, and F = 1200 × −4 = −4800.
        Assert.Equal({"-4.0000", "-4800.0000"}, Situation("Stopping Force", "1200", "20", "50"))
        Assert.Equal({"-2.0000", "-10.0000"}, Situation("Sliding Object", "5", "10", "4", "3"))
        Assert.Equal("11.7720", Situation("Two objects, pulley", "2", "3", "9.81")(1))
        Assert.Equal({"49.0500", "84.9571", "98.1000"}, Situation("Object hanging from a rope", "10", "30", "60", "9.81"))
        Assert.Equal({"4.9050", "1.4278"}, Situation("Object sliding down plane", "2", "30", "5", "9.81"))
        Assert.Equal({"49.0500"}, Situation("Object stopped from sliding down plane", "10", "30", "9.81"))
        Assert.Equal({"2.4961", "22.2032"}, Situation("Objects on a pulley, on a inclined plane", "3", "5", "30", "45", "9.81"))
        Assert.Equal({"1.0332", "17.5536"}, Situation("Objects on a pulley, on a plane", "4", "2", "20", "9.81"))
        ' 10 kg weighs 10 × 9.81 = 98.1 under the first gravity and 10 × 1.62 = 16.2 under the
        ' second.
        Assert.Equal({"98.1000", "16.2000"}, Situation("Weight Comparison", "10", "9.81", "1.62"))
        Assert.Equal({"4.8860", "14.7720"}, Situation("Objects connected via pulley, friction exists", "2", "3", "5", "9.81"))
    End Sub

    <Fact>
    Public Sub Empty_box_is_refused_with_a_message()
        Dim messages As List(Of String) = Nothing
        TestHelp.ClickMenu("Equations")
        TestHelp.PickNode("1 - PV = nRT, ideal gas equation")
        TestHelp.Main().TextBox_equ2.Text = ""
        ' With the second box emptied no answer rows are recorded, and the refusal arrives as a
        ' window text in messages instead.
        Assert.Empty(Answers(TestHelp.Main().P_cal, messages))
        Assert.Contains(messages, Function(m) m.Contains("Incorrect data found"))
    End Sub

    ''' <summary>The value part of each answer row (the text after "|").</summary>
    Private Shared Function Values(ByVal rows As String()) As String()
        ' IndexOf finds the first "|", so the whole value is kept even if it holds another "|".
        Return rows.Select(Function(r) r.Substring(r.IndexOf("|"c) + 1)).ToArray()
    End Function

    <Fact>
    Public Sub Design_and_pump_equations_answer_the_unknown_box()
        Assert.Equal({".7918"}, Values(Equation("Direct Stress, Weight", "?", "50000", "2000", "10")))
        Assert.Equal({"114.0512"}, Values(Equation("Principal Stress 1", "?", "100", "50", "30")))
        Assert.Equal({"35.9488"}, Values(Equation("Principal Stress 2", "?", "100", "50", "30")))
        Assert.Equal({"2.5500"}, Values(Equation("Bending Stress", "?", "2e6", "4e8", "1000", "10")))
        Assert.Equal({".8829"}, Values(Equation("Ft Value", "?", "2", "0.3")))
        Assert.Equal({"909.0909"}, Values(Equation("Partial Condensers, hcg", "?", "1000", "2", "4", "5000")))
        ' The three condensation nodes share one set of inputs, and each gives its own coefficient
        ' from it.
        Dim film = {"?", "0.6", "1000", "1", "9.81", "0.001", "0.1"}
        Assert.Equal({"2561.5750"}, Values(Equation("Condensation inside and outside vertical tubes, (hc)v", film)))
        Assert.Equal({"2627.9657"}, Values(Equation("Condensation outside horizontal tubes, (hc)l", film)))
        Assert.Equal({"2102.3725"}, Values(Equation("Condensation inside horizontal tubes, (hc)s", film)))
        Assert.Equal({".4975"}, Values(Equation("Pipe Thickness, t", "?", "10", "100", "100")))
        Assert.Equal({"1.0003"}, Values(Equation("Pumps, Power Output", "?", "1800000", "2")))
        Assert.Equal({"4.0000"}, Values(Equation("Pumps, (NPSH), new", "10", "5", "3", "2", "?")))
        Assert.Equal({"16.0000"}, Values(Equation("Compressors, Specific Speed, Ns", "4", "16", "4", "?")))
        Assert.Equal({"3.0000"}, Values(Equation("Excess pressure on surface of Liquid, Outlet Volume Flow, V", "12", "2", "?", "8", "4")))
        Assert.Equal({"1.0472"}, Values(Equation("Cone, Shear Stress 2", "2", "1", "1", "1", "?")))
        Assert.Equal({"1.0472"}, Values(Equation("Cone, Shear Stress 1", "1", "1", "1", "1", "?")))
    End Sub

    <Fact>
    Public Sub Series_area_and_geometry_solvers_answer()
        ' 31 = 1 × (1 − 2^n) / (1 − 2) gives 2^n = 32, so n = 5.
        Assert.Equal({"5.0000"}, Values(Equation("GS : Sum n terms: Sn=a(1-r^n)/(1-r)", "31", "1", "?", "2")))
        ' For side 2, R = 2 / (2 sin 15°) = 3.8637 and r = 2 / (2 tan 15°) = 3.7321.
        Assert.Equal({"Area, Dodecagon =|44.7848", "R, Circum. Circle =|3.8637", "r, inscribed Circle =|3.7321"}, Equation("Dodecagon", "2"))
        Assert.Equal("Volume =|20.9440", Equation("Sphere section", "3", "2", "1")(0))
        Assert.Equal({"3.0000"}, Values(Equation("Ellipse Eccentricity", "4", "5", "?")))
        Assert.Equal({"5.3333"}, Values(Equation("Hyperbola Basic equation", "5", "3", "4", "?")))
        Assert.Equal({"3.0000"}, Values(Equation("Hyperbola Basic equation", "5", "?", "4", "5.333333333")))
        Assert.Equal({"4.0000"}, Values(Equation("Hyperbola Basic equation", "5", "3", "?", "5.333333333")))
    End Sub

    <Fact>
    Public Sub Force_diagrams_answer_and_label_their_boxes()
        ' messages is passed each time but never checked here; the force boxes are shared by every
        ' beam node and every Calculate, so any box not retyped keeps its last value.
        Dim messages As List(Of String) = Nothing
        Dim f = TestHelp.Main()
        TestHelp.ClickMenu("Equations")
        TestHelp.PickNode("Beam : Fixed Supports")
        f.txt_f1.Text = "?" : f.txt_f2.Text = "0" : f.txt_f3.Text = "10" : f.txt_f4.Text = "15" : f.txt_f5.Text = "?" : f.txt_f6.Text = "0"
        f.txt_a3.Text = "90" : f.txt_a4.Text = "90" : f.txt_x1.Text = "3" : f.txt_x2.Text = "1" : f.txt_x3.Text = "4"
        ' The two reactions add to 13.75 + 11.25 = 25, the same as the vertical loads 10 + 15 set
        ' at 90°.
        Assert.Equal({"fbv =|11.2500", "fav =|13.7500"}, Answers(f.tcal, messages))
        TestHelp.PickNode("Beam : Force, Fixed")
        Assert.True(f.txt_x2.Visible)
        Assert.Equal({"a = ", "b = "}, {f._dis_x_0.Text, f._dis_x_1.Text})
        f.txt_f1.Text = "?" : f.txt_f2.Text = "0" : f.txt_f3.Text = "12" : f.txt_x1.Text = "3" : f.txt_x2.Text = "3"
        Assert.Equal({"ra =|-6.0000", "moa =|-9.0000", "mob =|9.0000"}, Answers(f.tcal, messages))
        TestHelp.PickNode("Beam : Structure 1")
        f.txt_f1.Text = "5" : f.txt_f2.Text = "?" : f.txt_f3.Text = "?" : f.txt_f4.Text = "10" : f.txt_f5.Text = "5" : f.txt_f6.Text = "?"
        f.txt_x1.Text = "2" : f.txt_x2.Text = "1" : f.txt_x3.Text = "3"
        Assert.Equal("fbh =|15.0000", Answers(f.tcal, messages)(2))
        ' Only f4 changes, so this run uses the other boxes as the previous calculation left them.
        f.txt_f4.Text = "4"
        Assert.Equal({"f1 =|6.0000", "fah =|-9.0000", "fbh =|9.0000"}, Answers(f.tcal, messages))
        f.txt_f1.Text = "?" : f.txt_f2.Text = "-20" : f.txt_f4.Text = "10"
        Assert.Equal("fav =|15.0000", Answers(f.tcal, messages)(2))
        f.txt_f3.Text = "10" : f.txt_f4.Text = "?"
        Assert.Equal("fav =|15.0000", Answers(f.tcal, messages)(2))
        TestHelp.PickNode("Beam : Fixed Supports")
        ' Returning to Fixed Supports relabels the distance boxes x1 to x3 after Force, Fixed had
        ' shown a and b.
        Assert.Equal({"x1 =", "x2 =", "x3 ="}, {f._dis_x_0.Text, f._dis_x_1.Text, f._dis_x_2.Text})
        f.txt_f1.Text = "13.75" : f.txt_f2.Text = "0" : f.txt_f3.Text = "10" : f.txt_f4.Text = "?" : f.txt_f5.Text = "?" : f.txt_f6.Text = "?"
        f.txt_a3.Text = "90" : f.txt_a4.Text = "90" : f.txt_x1.Text = "3" : f.txt_x2.Text = "1" : f.txt_x3.Text = "4"
        Assert.Equal({"f2 =|15.0000", "fbv =|11.2500"}, Answers(f.tcal, messages).Take(2))
        f.txt_a4.Text = "30"
        Assert.Equal({"f2 =|30.0000", "fbv =|11.2500"}, Answers(f.tcal, messages).Take(2))
        f.txt_f1.Text = "0" : f.txt_f2.Text = "10" : f.txt_f3.Text = "?" : f.txt_f4.Text = "0" : f.txt_f5.Text = "0" : f.txt_f6.Text = "4" : f.txt_a3.Text = "0"
        Assert.Equal({"f1 =|6.0000"}, Answers(f.tcal, messages))
        TestHelp.PickNode("6 forces joint")
        f.txt_f1.Text = "?" : f.txt_f2.Text = "0" : f.txt_f3.Text = "0" : f.txt_f4.Text = "10" : f.txt_f5.Text = "?" : f.txt_f6.Text = "0"
        f.txt_a1.Text = "0" : f.txt_a2.Text = "0" : f.txt_a3.Text = "30"
        ' f5 = 20 and f1 = 20 × cos 30° = 17.3205.
        Assert.Equal({"f5 =|20.0000", "f1 =|17.3205"}, Answers(f.tcal, messages))
        f.txt_f1.Text = "30" : f.txt_f3.Text = "10" : f.txt_f4.Text = "15" : f.txt_f5.Text = "20" : f.txt_f6.Text = "?" : f.txt_a1.Text = "30" : f.txt_a3.Text = "?"
        ' Angles come back in radians: .5236 is π/6.
        Assert.Equal({"Angle 3 =|.5236", "f6 =|4.0192"}, Answers(f.tcal, messages))
        f.txt_f1.Text = "?" : f.txt_f2.Text = "10" : f.txt_f4.Text = "20" : f.txt_f5.Text = "10" : f.txt_f6.Text = "0" : f.txt_a1.Text = "90" : f.txt_a2.Text = "?" : f.txt_a3.Text = "30"
        Assert.Equal({"Angle 2 =|.5236", "f1 =|17.3205"}, Answers(f.tcal, messages))
    End Sub

    <Fact>
    Public Sub Nodes_without_a_solver_now_answer()
        Assert.Equal({"24.2091"}, Values(Equation("Vessel Heads, Sphere", "?", "200000", "10", "1000", "0.3")))
        Assert.Equal({".4000"}, Values(Equation("S Value", "?", "60", "20", "120")))
        ' M = 680 / 340 = 2.
        Assert.Equal({"2.0000"}, Values(Equation("Mach Number, M = V/c", "?", "680", "340")))
        Assert.Equal({"2.0000"}, Values(Equation("Manufacturing , Rp = 1/Tp", "?", "0.5")))
        Assert.Equal({"6.0000"}, Values(Equation("65 - Luminous flux, Yv = OmIv", "?", "2", "3")))
        ' With the second box unknown, 6 / 3 = 2.
        Assert.Equal({"2.0000"}, Values(Equation("65 - Luminous flux, Yv = OmIv", "6", "?", "3")))
        Assert.Equal({"199425.0000"}, Values(Equation("Hydrostatics, Fluid Pressure Distribution, P2", "?", "101325", "1000", "9.81", "10")))
        Dim messages As List(Of String) = Nothing
        TestHelp.PickNode("Mach Number, M = V/c")
        TestHelp.Main().TextBox_equ1.Text = "2"
        TestHelp.Main().TextBox_equ2.Text = "?"
        Answers(TestHelp.Main().P_cal, messages)
        ' Solving this node for V is refused with a message; only the returned messages are
        ' checked, not the rows.
        Assert.Contains(messages, Function(m) m.Contains("Only M is solved for in this equation"))
    End Sub
End Class
