''' <summary>
''' The main window's Tools menu builds the tree, and a tree pick shows its panel right of the tree.
''' </summary>
Public Class NavigationTests
    Private Shared Function Roots() As String()
        ' Only the top-level node texts are read, not their children.
        Return Main().treeView1.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray()
    End Function

    ''' <summary>The panel is shown, starts right of the tree and holds every child it has.</summary>
    Private Shared Sub AssertShownBesideTree(ByVal panel As Control)
        Assert.True(panel.Visible)
        ' The panel's left edge must not be under the tree, and its right edge must be inside the
        ' form's client area.
        Assert.True(panel.Left >= Main().treeView1.Right)
        Assert.True(panel.Right <= Main().ClientSize.Width)
        For Each child As Control In panel.Controls
            ' Child bounds are in the panel's coordinates, so they are compared with its size; the
            ' child's name labels the failure.
            Assert.True(child.Right <= panel.Width AndAlso child.Bottom <= panel.Height, child.Name)
        Next
    End Sub

    <Fact>
    Public Sub Units_area_shows_the_units_panel()
        ' The menu text is matched with its mnemonic ampersand.
        ClickMenu("&Units")
        Assert.Equal(New String() {"Common SI Units", "Heat/Mass Transfer", "Plane/Time/Temp"}, Roots())
        PickNode("Area")
        AssertShownBesideTree(Main().panel_units)
    End Sub

    <Fact>
    Public Sub Situation_solvers_node_shows_its_inputs()
        ClickMenu("Situation solvers")
        Assert.Equal("Work", Roots()(0))
        ' The pick is wrapped in Dialogs so any message it raises does not block the test; the
        ' messages are not checked.
        Dialogs(Sub() PickNode("Changing Volume, at constant pressure, W"))
        Assert.Equal("Situation selected to solve : Changing Volume, at constant pressure, W", Main().lab_equname.Text)
        AssertShownBesideTree(Main().panel_equations)
    End Sub

    <Fact>
    Public Sub Equations_builds_its_groups()
        ClickMenu("Equations")
        ' The Equations tree has 31 groups at the top level.
        Assert.Equal(31, Roots().Length)
        Assert.Equal("Mechanical Design, Stress", Roots()(0))
        ' A group itself is no equation: picking it shows no panel.
        PickNode("Membrane Stresses")
        Assert.False(Main().panel_equations.Visible)
    End Sub

    <Fact>
    Public Sub Chemical_data_critical_constants_shows_its_group()
        ClickMenu("Chemical Data")
        Assert.Equal("Chemical Inorganic Properties", Roots()(0))
        PickNode("Critical Constants Properties")
        ' The group box title is checked exactly as the form spells it.
        Assert.Equal("Critical Constatnts", Main().GroupBox2.Text)
        AssertShownBesideTree(Main().GroupBox2)
        PickNode("Surface Tension Calculations")
        ' Picking another calculation hides the critical-constants group in favour of the
        ' surface-tension one.
        Assert.False(Main().GroupBox2.Visible)
        AssertShownBesideTree(Main().GroupBox3)
    End Sub

    <Fact>
    Public Sub Chemical_designer_shows_a_calculation_frame_and_leads_to_situation_solvers()
        ClickMenu("Chemical Designer")
        Assert.Equal("Chemical stoic.", Roots()(0))
        PickNode("Dilutions")
        ' Dilutions shows pan_heat with its own frame, and the stoichiometry frame stays hidden.
        Assert.True(Main().pan_heat.Visible AndAlso Main().Frame3.Visible AndAlso Not Main().Frame9.Visible)
        Assert.True(Main().pan_heat.Left >= Main().treeView1.Right)
        ' This designer node switches the tree to the situation solvers, whose first root is Work.
        PickNode("Situation solvers")
        Assert.Equal("Work", Roots()(0))
    End Sub

    <Fact>
    Public Sub Changing_mode_runs_no_node_of_the_old_tree()
        ClickMenu("Chemical Designer")
        PickNode("Dilutions")
        ' Changing mode while a designer node is selected must show no message, so no node of the
        ' old tree runs.
        Assert.Empty(Dialogs(Sub() ClickMenu("Chemical Data")))
        Assert.Equal("Chemical Inorganic Properties", Roots()(0))
        Assert.False(Main().pan_heat.Visible)
    End Sub

    <Fact>
    Public Sub Informational_charts_shows_the_image_panel()
        ClickMenu("Informational Charts")
        Assert.Equal(New String() {"Units/General Maths/Electrical", "Chemical", "Options"}, Roots())
        AssertShownBesideTree(Main().impan)
    End Sub

    <Fact>
    Public Sub Calculator_matrics_and_unitset_open_their_windows()
        ' Each menu item opens its own window; Dialogs records one entry per window, in the order
        ' opened.
        Dim seen = Dialogs(Sub()
                               ClickMenu("&CALCULATOR")
                               ClickMenu("Matrics")
                               ClickMenu("&Unitset")
                           End Sub)
        Assert.Equal(3, seen.Count)
        ' The entries are matched by their start only.
        Assert.StartsWith("Calculator", seen(0))
        Assert.StartsWith("Matrices", seen(1))
        Assert.StartsWith("Unit Set", seen(2))
    End Sub

    <Fact>
    Public Sub Exit_closes_the_main_window()
        Dim f = Main()
        ClickMenu("&Exit")
        ' Exit disposes the main form, and Main then hands back a new instance.
        Assert.True(f.IsDisposed)
        Assert.NotSame(f, Main())
    End Sub
End Class
