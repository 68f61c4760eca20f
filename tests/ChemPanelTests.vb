Imports System.Collections.Generic
Imports System.Linq
Imports AxMSFlexGridLib

''' <summary>The chemical calculation panels in pan_heat, opened from the Chemical Designer tree.</summary>
Public Class ChemPanelTests

    Private Shared Function Open(ByVal node As String) As MainForm
        TestHelp.ClickMenu("Chemical Designer")
        TestHelp.PickNode(node)
        Return TestHelp.Main()
    End Function

    ''' <summary>
    ''' Setting Row and Col moves the grid's current cell, and Text reads that cell, so each read
    ''' leaves the grid's selection moved.
    ''' </summary>
    Private Shared Function Cell(ByVal grid As AxMSFlexGrid, ByVal row As Integer, ByVal col As Integer) As String
        grid.Row = row
        grid.Col = col
        Return grid.Text
    End Function

    ''' <summary>The first cols cells of one grid row, joined by "|".</summary>
    Private Shared Function Cells(ByVal grid As AxMSFlexGrid, ByVal row As Integer, ByVal cols As Integer) As String
        ' Reads columns 0 to cols-1, so row 2 of the heat grid with cols 3 gives "A|60|", an empty
        ' third cell included.
        Return String.Join("|", Enumerable.Range(0, cols).Select(Function(c) Cell(grid, row, c)))
    End Function

    ''' <summary>
    ''' values is indexed by box, so it needs at least as many entries as boxes, and any extra ones
    ''' are ignored.
    ''' </summary>
    Private Shared Sub Type(ByVal boxes As TextBox(), ParamArray ByVal values As String())
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
        Next
    End Sub

    Private Shared Sub Component(ByVal f As MainForm, ByVal button As Button, ByVal ParamArray values As String())
        ' The values fill the name, the two number boxes and the temperature change, in that
        ' order, before the stream's button is clicked.
        Type({f.com_name, f._Text5_1, f._Text5_2, f.Temp_change}, values)
        button.PerformClick()
    End Sub

    Private Shared Function Dilute(ByVal ParamArray values As String()) As List(Of String)
        Dim f = Open("Dilutions")
        Type({f._stream_info_0, f._stream_info_1, f._stream_info_2, f._stream_info_3, f._stream_info_4, f._stream_info_5}, values)
        ' Returns the messages shown by Results, so a refused input can be checked.
        Return TestHelp.Dialogs(Sub() f.dresults.PerformClick())
    End Function

    <Fact>
    Public Sub Heat_balance_fills_the_grid_and_saves_it()
        Dim f = Open("Heat calculations")
        Assert.True(Frame_alone(f, f.Frame1) AndAlso f.AxMSFlexGrid_heat.Visible)
        ' A zero phase change, confirmed with en_okay, leaves the Phase Change row at .0000.
        f.pchange.Text = "0"
        f.en_okay.PerformClick()
        f.ncomp.Text = "1"
        TestHelp.Dialogs(Sub()
                             ' A component's heat is the product of its three numbers: A gives
                             ' 2*3*10 = 60 and B gives 2*3*20 = 120.
                             Component(f, f.next_comp, "A", "2", "3", "10")
                             Component(f, f.prod_comp, "B", "2", "3", "20")
                         End Sub)
        Dim g = f.AxMSFlexGrid_heat
        Assert.Equal("|Feed stream 1|Product stream 1", Cells(g, 0, 3))
        Assert.Equal("A|60|", Cells(g, 2, 3))
        Assert.Equal("B||120", Cells(g, 4, 3))
        ' Total Heat is product minus feed: 120 - 60 = 60.
        Assert.Equal({"Feed Totals|60.0000|", "Total Feed|60.0000|", "Prod. Totals||120.0000", "TotalProd.|120.0000|", "Phase Change|.0000|", "Total Heat|60.0000|"},
                     Enumerable.Range(6, 6).Select(Function(r) Cells(g, r, 3)))

        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        f.SaveFileDialog1.FileName = path
        ' With accept, the save dialog takes the temp path; row 11 of the file is Total Heat, each
        ' cell quoted and padded to 20 characters with " | " between.
        TestHelp.Dialogs(Sub() f.Command2.PerformClick(), accept:=True)
        Assert.Equal("""" & "Total Heat".PadRight(20) & " | " & "60.0000".PadRight(20) & " | " & "".PadRight(20) & " | """, IO.File.ReadAllLines(path)(11))
        IO.File.Delete(path)
        ' Without accept the save is not confirmed, so the deleted file must not come back.
        TestHelp.Dialogs(Sub() f.Command2.PerformClick())
        Assert.False(IO.File.Exists(path))
    End Sub

    Private Shared Function Frame_alone(ByVal f As MainForm, ByVal frame As GroupBox) As Boolean
        ' The check needs pan_heat shown and, of the five frames, only the given one visible.
        Return f.pan_heat.Visible AndAlso {f.Frame1, f.Frame2, f.Frame3, f.Frame8, f.Frame9}.All(Function(x) x.Visible = (x Is frame))
    End Function

    <Fact>
    Public Sub Mole_percent_by_weight_of_two_components()
        Dim f = Open("Mole calculations")
        Assert.True(Frame_alone(f, f.Frame2))
        f.compn.Text = "2"
        f.weights.PerformClick()
        ' With a total of 200, A's 40 weight percent is 80 mass, and at 20 per mole that is 4
        ' moles.
        Type({f.comp_name, f._data_1_0, f._data_1_1, f._data_1_2}, "A", "200", "20", "40")
        f.Command4.PerformClick()
        ' The total in _data_1_0 is not retyped, so B's 60 percent of 200 is 120, and 120/30 = 4
        ' moles.
        Type({f.comp_name, f._data_1_1, f._data_1_2}, "B", "30", "60")
        f.Command4.PerformClick()
        ' Columns are name, mass, molar mass, weight percent, moles, mole percent and fraction: 4
        ' of 8 moles gives 50 and 0.5.
        Assert.Equal("A|80|20|40|4|50|0.5", Cells(f.molgrid, 1, 7))
        Assert.Equal("B|120|30|60|4|50|0.5", Cells(f.molgrid, 2, 7))
        Assert.Equal("Totals|200|50|100|8|100|1", Cells(f.molgrid, 4, 7))
    End Sub

    <Fact>
    Public Sub Dilution_gives_the_mixed_stream()
        ' The six boxes are stream 1 mass and percent, stream 2 mass and percent, then the
        ' mixture's mass and percent; "?" marks an unknown.
        Dilute("40", "50", "60", "20", "?", "?")
        Dim f = TestHelp.Main()
        Assert.True(Frame_alone(f, f.Frame3))
        Dim g = f.AxMSFlexGriddil
        ' Stream 1: 50% of 40 is 20; stream 2: 20% of 60 is 12; mixture: 20 + 12 = 32 of 100, so
        ' 0.32.
        Assert.Equal({"Substance 1|20|0.5", "Substance 2|20|0.5", "Totals|40|1", "Substance 1|12|0.2", "Substance 2|48|0.8", "Totals|60|1", "Substance 1|32|0.32", "Substance 2|68|0.68", "Totals|100|1"},
                     {2, 3, 4, 7, 8, 9, 12, 13, 14}.Select(Function(r) Cells(g, r, 3)))
        Dim width = g.get_ColWidth(1)
        Open("Dilutions")
        ' Opening Dilutions again must not change the grid's column width.
        Assert.Equal(width, g.get_ColWidth(1))
    End Sub

    <Fact>
    Public Sub Distillation_defaults_give_the_stage_counts()
        Dim f = Open("Distillation - Smoker")
        Assert.True(Frame_alone(f, f.Frame8))
        f.Command5.PerformClick()
        Assert.Equal("8.7805", f.Rect_num.Text)
        Assert.Equal("28.1833", f.strip_num.Text)
    End Sub

    Private Shared Function Stoic(ByVal ParamArray values As String()) As MainForm
        Dim f = Open("Chemical stoic.")
        Type({f.amol, f.bmol, f.cmol, f.ch1m, f.ch1mw, f.acon, f.ch2m, f.ch2mw, f.bcon, f.ch3m, f.ch3mw, f.ccon}, values)
        f.calch.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Stoichiometry_limiting_reactant()
        ' Same twelve inputs as Stoic's box order; the Mass Given switch below reruns them with
        ' mass in place of moles.
        Dim f = Stoic("1", "2", "1", "50", "25", "80", "100", "20", "100", "?", "60", "100")
        Assert.True(Frame_alone(f, f.Frame9))
        Assert.Equal({"1.6", "5", "2.5000", "3.2000", "0", "1.8000", "1.6000"},
                     {f._Label7_1.Text, f._Label8_6.Text, f._Label7_2.Text, f._Label8_5.Text, f._Label7_3.Text, f._Label8_3.Text, f._Label9_3.Text})
        f.mmswap.Checked = True
        f.calch.PerformClick()
        Assert.Equal({"Mass Given", "40", "62.5", "36", "96"}, {f.Label12.Text, f._Label7_1.Text, f._Label7_2.Text, f._Label8_3.Text, f._Label9_3.Text})
    End Sub

    <Fact>
    Public Sub Heat_streams_count_their_own_components_and_totals_keep_fractions()
        Dim f = Open("Heat calculations")
        f.pchange.Text = "0"
        f.en_okay.PerformClick()
        ' With two components per stream, n_num_lab must read 1 after the first feed component,
        ' counting within the stream.
        f.ncomp.Text = "2"
        Dim left As String = Nothing
        TestHelp.Dialogs(Sub()
                             Component(f, f.next_comp, "A", "1.5", "3", "1")
                             left = f.n_num_lab.Text
                             Component(f, f.next_comp, "B", "1", "1", "1")
                             Component(f, f.prod_comp, "P", "2", "3", "1")
                             Component(f, f.prod_comp, "Q", "1", "1", "1")
                         End Sub)
        Assert.Equal("1", left)
        ' Feed is 1.5*3*1 + 1*1*1 = 5.5 and product 6 + 1 = 7, so Total Heat is 7 - 5.5 = 1.5.
        Assert.Equal("Total Feed|5.5000|", Cells(f.AxMSFlexGrid_heat, 9, 3))
        Assert.Equal("Total Heat|1.5000|", Cells(f.AxMSFlexGrid_heat, 13, 3))

        f = Open("Heat calculations")
        f.pchange.Text = "0"
        f.en_okay.PerformClick()
        f.ncomp.Text = "2"
        TestHelp.Dialogs(Sub()
                             Component(f, f.next_comp, "A", "2", "3", "10")
                             Component(f, f.next_comp, "B", "1.5", "4", "5")
                             ' Dropping ncomp to 1 before the product gives that stream one
                             ' component: C is 3*2.5*20 = 150, feed 60 + 30 = 90, and the heat is
                             ' 60.
                             f.ncomp.Text = "1"
                             Component(f, f.prod_comp, "C", "3", "2.5", "20")
                         End Sub)
        Assert.Equal({"Total Feed|90.0000|", "TotalProd.|150.0000|", "Total Heat|60.0000|"},
                     {8, 10, 12}.Select(Function(r) Cells(f.AxMSFlexGrid_heat, r, 3)))
    End Sub

    <Fact>
    Public Sub Mole_unit_keeps_the_component_count_and_drives_its_own_button()
        Dim f = Open("Mole calculations")
        f.compn.Text = "3"
        f.massv.PerformClick()
        Assert.Equal("3", f.compn.Text)
        ' Three components give 6 rows, as two components put Totals at row 4.
        Assert.Equal(6, f.molgrid.Rows)
        Assert.Equal("Next Component", f.Command4.Text)
        Assert.Equal("&Next Comp.", f.next_comp.Text)
    End Sub

    <Fact>
    Public Sub Dilution_masses_and_percentages_when_solved_for()
        Dim g = TestHelp.Main().AxMSFlexGriddil
        ' Mixture 100 at 25%: 0.2*m1 + 0.4*m2 = 25 with m1 + m2 = 100 gives m2 = 25, so stream 2
        ' holds 10 and 15.
        Dilute("?", "20", "?", "40", "100", "25")
        Assert.Equal("10|15|25", String.Join("|", {7, 8, 9}.Select(Function(r) Cell(g, r, 1))))
        ' 10 + 0.4*m2 = 0.3*(50 + m2) gives m2 = 50, split 20 and 30.
        Dilute("50", "20", "?", "40", "?", "30")
        Assert.Equal("20|30|50", String.Join("|", {7, 8, 9}.Select(Function(r) Cell(g, r, 1))))
        ' The mixture's percent is solved: 40*0.45 + 12 = 30 of 100.
        Dilute("40", "45", "60", "20", "100", "?")
        Assert.Equal({"Substance 1|12|0.2", "Substance 2|48|0.8", "Substance 1|30|0.3"}, {7, 8, 12}.Select(Function(r) Cells(g, r, 3)))
        ' Stream 1 mass is 100 - 60 = 40, and its substance 1 is 30 - 12 = 18, so 0.45.
        Dilute("?", "?", "60", "20", "100", "30")
        Assert.Equal({"Substance 1|18|0.45", "Totals|40|1"}, {2, 4}.Select(Function(r) Cells(g, r, 3)))
        ' 0.45*m1 + 0.2*(100 - m1) = 30 gives m1 = 40 and m2 = 60.
        Dilute("?", "45", "?", "20", "100", "30")
        Assert.Equal({"Totals|40|1", "Totals|60|1"}, {4, 9}.Select(Function(r) Cells(g, r, 3)))
    End Sub

    <Fact>
    Public Sub Stoichiometry_remaining_required_and_produced_amounts()
        Dim f = Stoic("1", "2", "1", "50", "25", "80", "40", "20", "100", "?", "60", "100")
        Assert.Equal("0", f._Label8_3.Text)
        Assert.Equal(".6000", f._Label7_3.Text)
        f = Stoic("1", "2", "2", "?", "25", "80", "100", "20", "100", "60", "60", "100")
        Assert.Equal("1.0000", f._Label8_5.Text)
        f = Stoic("1", "3", "2", "56", "28", "100", "9", "2", "80", "?", "17", "100")
        Assert.Equal("2.4000", f._Label9_3.Text)
    End Sub

    <Fact>
    Public Sub Dilution_with_two_unknown_percentages_is_refused()
        Dim shown = Dilute("40", "?", "60", "?", "100", "30")
        ' Exactly one message must show, and it must carry this text.
        Assert.Contains("at least two Percentages must be known", Assert.Single(shown))
    End Sub
End Class
