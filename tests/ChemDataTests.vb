Imports System.Collections.Generic

''' <summary>Tools > Chemical Data: the look-up files and the property calculations.</summary>
Public Class ChemDataTests
    ''' <summary>Picks the tree node, then the entry in the list; no message may show.</summary>
    Private Function Look(ByVal node As String, ByVal entry As String) As MainForm
        ClickMenu("Chemical Data")
        ' Dialogs wraps both the pick and the selection, so a message raised by either fails the
        ' check.
        Assert.Empty(Dialogs(Sub()
                                 PickNode(node)
                                 ' Setting SelectedItem is what makes the form load the entry; the
                                 ' Text check then confirms the item was in the list.
                                 Main().Combox_dataload.SelectedItem = entry
                             End Sub))
        Assert.Equal(entry, Main().Combox_dataload.Text)
        Return Main()
    End Function

    ''' <summary>
    ''' Runs open; when a dialog opens, runs fill on it and closes it if fill left it open. Returns
    ''' the messages shown meanwhile.
    ''' </summary>
    Private Function InDialog(ByVal open As Action, ByVal fill As Action(Of Form)) As List(Of String)
        ' Messages shown inside fill are collected here and returned after open has finished.
        Dim seen As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread while the modal dialog runs its own message
        ' loop, which is how fill gets to run while open is still blocked in ShowDialog.
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' Visible and Modal single out the dialog; the main form is not
                               ' modal, and a tick before the dialog appears exits and waits for
                               ' the next one.
                               Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal)
                               If f Is Nothing Then Exit Sub
                               ' The timer stops before fill runs, so later ticks cannot act on
                               ' the dialog a second time.
                               t.Stop()
                               seen.AddRange(Dialogs(Sub() fill(f)))
                               ' Closing the dialog ends its ShowDialog call, which lets open
                               ' return; if fill's Okay already closed it, nothing more is done.
                               If f.Visible Then f.Close()
                           End Sub
        t.Start()
        open()
        ' If open shows no modal form, the timer is disposed with nothing found and the list comes
        ' back empty.
        t.Dispose()
        Return seen
    End Function

    ''' <summary>Opens a group dialog with btn, empties its boxes, types "box=count" pairs, clicks Okay.</summary>
    Private Function Group(ByVal btn As Button, ByVal ParamArray counts() As String) As List(Of String)
        Return InDialog(AddressOf btn.PerformClick,
                        Sub(f)
                            ' Each dialog is cleared first so that counts typed by an earlier test
                            ' into the shared form do not add to this one.
                            For Each box In f.Controls.OfType(Of TextBox)()
                                box.Text = ""
                            Next
                            For Each c In counts
                                ' Each pair is "name=value": "_n_r_0=2" puts 2 in the control
                                ' named _n_r_0, found anywhere in the dialog; a name with no match
                                ' throws.
                                f.Controls.Find(c.Split("="c)(0), True)(0).Text = c.Split("="c)(1)
                            Next
                            ' Command1 is found by name, since f is only known as a Form.
                            CType(f.Controls.Find("Command1", True)(0), Button).PerformClick()
                        End Sub)
    End Function

    ''' <summary>Picks a calculation node, types txt_chem_1.. and clicks Calculate; returns the answers.</summary>
    Private Function Calculate(ByVal ParamArray inputs() As String) As frmsolutions
        Dim m = Main()
        For i = 0 To inputs.Length - 1
            ' Inputs go to txt_chem_1, txt_chem_2 and so on in order, so Calculate("231", "44.1")
            ' fills the first two boxes.
            m.Controls.Find("txt_chem_" & (i + 1), True)(0).Text = inputs(i)
        Next
        ' Exactly one window must show: the solutions form, whose default instance holds the
        ' answers.
        Assert.Single(Dialogs(Sub() m.btn_chem_8.PerformClick()))
        Return frmsolutions.DefInstance
    End Function

    <Theory>
    <InlineData("Chemical Inorganic Properties", "Potassium nitrate", "Label37=KNO3|Label36=101.10|Label31=400 d")>
    <InlineData("Chemical Organic Properties", "Benzene", "Label37=Benzol|Label36=C6H6|Label31=80.1")>
    <InlineData("Solids", "Aluminium", "Label37=2.70|Label33=0.897")>
    <InlineData("Liquids", "Mercury", "Label37=13.53|Label33=0.139")>
    <InlineData("Gases", "Oxygen", "Label37=0.001429|Label32=0.658")>
    <InlineData("Compound", "Carbon dioxide", "Label37=CO2|Label35=-393.51|Label33=N/A")>
    <InlineData("Element", "C(diamond)", "Label37=C(diamond)|Label35=1.895|Label32=6.11")>
    Public Sub Lookup_lists_the_file_and_shows_the_picked_entry(ByVal node As String, ByVal entry As String, ByVal expected As String)
        Dim m = Look(node, entry)
        For Each pair In expected.Split("|"c)
            ' Each "Label=Text" pair in expected is split at "=" and checked against the text of
            ' the control with that name.
            Assert.Equal(pair.Split("="c)(1), m.Controls.Find(pair.Split("="c)(0), True)(0).Text)
        Next
    End Sub

    <Fact>
    Public Sub Physical_chemical_data_shows_the_last_record_and_recomputes_on_apply()
        ' WATER is the last record: the search used to read one field past the file's end.
        Dim m = Look("Physical Chemical Data", "WATER")
        ' The three records come back in file order, so WATER is the last one.
        Assert.Equal(New String() {"BENZENE", "ETHANOL", "WATER"}, m.Combox_dataload.Items.Cast(Of String)().ToArray())
        Assert.Equal("Water", m.cname.Text)
        Assert.Equal("647.3", m.Label34.Text)
        m.ptemp.Text = "350"
        m.vptemp.Text = "373"
        Assert.Empty(Dialogs(Sub() m.btn_apply.PerformClick()))
        ' Val reads the label's leading number, and the precision argument compares only the
        ' stated decimals.
        Assert.Equal(0.3598, Val(m.Label28.Text), 4)
        Assert.Equal(34.0516, Val(m.Label25.Text), 4)
        Assert.Equal(755.884, Val(m.Label24.Text), 3)
        ' Below the record's minimum, vptemp is reset to it and the pressure there is shown.
        m.vptemp.Text = "500"
        Assert.Empty(Dialogs(Sub() m.btn_apply.PerformClick()))
        Assert.Equal("284", m.vptemp.Text)
        Assert.Equal(9.5771, Val(m.Label24.Text), 4)
    End Sub

    <Fact>
    Public Sub Physical_chemical_data_rejects_a_non_numeric_temperature()
        Dim m = Look("Physical Chemical Data", "ETHANOL")
        m.ptemp.Text = "abc"
        Dim shown = Dialogs(Sub() m.btn_apply.PerformClick())
        ' ptemp is reset before the asserts, so a failure cannot leave "abc" in the shared form
        ' for the next test.
        m.ptemp.Text = "298"
        Assert.NotEmpty(shown)
        ' Every message that showed must carry this text, not just one of them.
        Assert.All(shown, Sub(s) Assert.Contains("Data File is Corrupt", s))
    End Sub

    <Fact>
    Public Sub Critical_constants_of_propane()
        ClickMenu("Chemical Data")
        PickNode("Critical Constants Properties")
        Dim m = Main()
        ' Opening each other group with no counts leaves all its boxes empty, so only group 1's
        ' counts enter the result.
        For Each b As Button In {m.btn_chem_2, m.btn_chem_3, m.btn_chem_4, m.btn_chem_5, m.btn_chem_6, m.btn_chem_7}
            Group(b)
        Next
        Group(m.btn_chem_1, "_n_r_0=2", "_n_r_1=1")
        Dim s = Calculate("231", "44.1")
        Assert.Equal("370.5486", s.lab_ans_prs_7.Text)
        Assert.Equal("42.3046", s.lab_ans_prs_8.Text)
        ' The expected text pins the output format, which drops the leading zero: ".2050", not
        ' "0.2050".
        Assert.Equal(".2050", s.lab_ans_prs_9.Text)
    End Sub

    <Fact>
    Public Sub Miscellaneous_B_count_keeps_the_Si_pressure_share()
        ClickMenu("Chemical Data")
        PickNode("Critical Constants Properties")
        ' One count in each of the two boxes; the two answer labels are read as numbers to six
        ' decimals.
        Group(Main().btn_chem_7, "_m_m_0=1", "_m_m_1=1")
        Assert.Equal(0.06, Val(Main().lab_chem_ans_7.Text), 6)
        Assert.Equal(0.54, Val(Main().lab_chem_ans_14.Text), 6)
    End Sub

    <Fact>
    Public Sub Liquid_diffusivity_by_Wilke_Chang_with_inputs_as_labelled()
        ClickMenu("Chemical Data")
        PickNode("Liquid Diffusivities Calculations")
        Dim m = Main()
        Group(m.btn_chem_1, "_diff_lq_0=2", "_diff_lq_1=6")
        Assert.Equal(0.0518, Val(m.lab_chem_ans_1.Text), 6)
        Group(m.btn_chem_2, "_diff_lq_42=1")
        ' The label texts fix the input order: txt_chem_1 is the association factor and txt_chem_4
        ' the viscosity, so 2.6 and 0.89 go there below.
        Assert.Equal("Association Factor =", m.lab_chem_name_1.Text)
        Assert.Equal("Viscosity of component =", m.lab_chem_name_4.Text)
        ' The answer is matched as text, including its exponent format, "1.466E-09".
        Assert.Equal("1.466E-09", Calculate("2.6", "18.02", "298", "0.89").lab_ans_prs_7.Text)
    End Sub

    <Fact>
    Public Sub Gas_diffusivity_of_CO2_in_N2_then_heat_capacity_without_its_counts()
        ClickMenu("Chemical Data")
        PickNode("Gas Diffusivities Calculations")
        Dim m = Main()
        ' One count in a single box for each gas gives the sums 26.9 and 17.9 checked below.
        Group(m.btn_chem_1, "_gas_v_19=1")
        Group(m.btn_chem_2, "_gas_v_11=1")
        Assert.Equal("26.9", m.lab_chem_ans_1.Text)
        Assert.Equal("17.9", m.lab_chem_ans_2.Text)
        Assert.Equal("1.640E-05", Calculate("44.01", "28.01", "1.013", "298").lab_ans_prs_7.Text)
        ' Hexane: only the alkane counts are entered; the gas sum must not stay in "In a Ring".
        PickNode("Pred. Liquid heat cap. calculations")
        ' Only group 1 is filled here; the other groups keep what the gas case left, which the
        ' comment above expects not to reach the result.
        Group(m.btn_chem_1, "_comp_con_0=2", "_comp_con_1=4")
        Assert.Equal("2.2660", Calculate("86.18").lab_ans_prs_7.Text)
    End Sub

    <Fact>
    Public Sub Liquid_heat_capacity_of_ethanol()
        ClickMenu("Chemical Data")
        PickNode("Pred. Liquid heat cap. calculations")
        Dim m = Main()
        ' These four groups are opened empty to clear them before groups 1 and 3 get ethanol's
        ' counts.
        For Each b As Button In {m.btn_chem_2, m.btn_chem_4, m.btn_chem_5, m.btn_chem_6}
            Group(b)
        Next
        Group(m.btn_chem_1, "_comp_con_0=1", "_comp_con_1=1")
        Group(m.btn_chem_3, "_comp_con_21=1")
        Assert.Equal("2.4320", Calculate("46.07", "0").lab_ans_prs_7.Text)
    End Sub

    <Fact>
    Public Sub Viscosity_of_benzene()
        ClickMenu("Chemical Data")
        PickNode("Viscosity Calculations")
        ' One dialog holds both the _am_ and the _db_ boxes, so all four pairs go in through one
        ' Okay, and the sum shows as 249.9.
        Group(Main().btn_chem_1, "_am_0=6", "_am_2=6", "_db_0=3", "_db_2=1")
        Assert.Equal(249.9, Val(Main().lab_chem_ans_1.Text), 6)
        Assert.Equal(".6561", Calculate("78.11", "879").lab_ans_prs_7.Text)
    End Sub

    <Theory>
    <InlineData("Therm Liquids", "18", "1000", "4.18", ".5678")>
    <InlineData("Therm Gases", "0.018", "1.005", "29", ".0245")>
    Public Sub Thermal_conductivity(ByVal node As String, ByVal a As String, ByVal b As String, ByVal c As String, ByVal expected As String)
        ClickMenu("Chemical Data")
        PickNode(node)
        ' Each node takes three inputs, and the answer is matched as text, including the missing
        ' leading zero.
        Assert.Equal(expected, Calculate(a, b, c).lab_ans_prs_7.Text)
    End Sub

    ''' <summary>Surface Tension Calculations: types the counts into tbox_N ("N=count"), then the densities and M.</summary>
    Private Function SurfaceTension(ByVal ParamArray counts() As String) As frmsolutions
        ClickMenu("Chemical Data")
        PickNode("Surface Tension Calculations")
        Dim m = Main()
        ' The boxes are cleared first, so only the counts passed to this call are entered.
        For Each box In m.GroupBox3.Controls.OfType(Of TextBox)()
            box.Text = ""
        Next
        For Each c In counts
            ' "N=count" picks the box whose name, lowercased, is "tbox_N", so "20=1" sets the box
            ' named tbox_20 in any case; First throws if there is none.
            m.GroupBox3.Controls.Cast(Of Control)().First(Function(x) x.Name.ToLower() = "tbox_" & c.Split("="c)(0)).Text = c.Split("="c)(1)
        Next
        ' The density and molecular-weight boxes are typed after the clearing loop, so they hold
        ' these values whether or not they sit in GroupBox3.
        m.tbox_id.Text = "789"
        m.tbox_sd.Text = "0"
        m.tbox_molw.Text = "46.07"
        ' Exactly one window must show, the solutions form, which is returned for its labels.
        Assert.Single(Dialogs(Sub() m.btn_apply1.PerformClick()))
        Return frmsolutions.DefInstance
    End Function

    <Fact>
    Public Sub Surface_tension_of_ethanol()
        Dim s = SurfaceTension("1=2", "2=5", "3=1", "4=1")
        ' The sum of the four counts shows as 126.4000; the second answer comes from it, the
        ' densities and M.
        Assert.Equal("126.4000", s.lab_ans_prs_7.Text)
        Assert.Equal("21.9596", s.lab_ans_prs_8.Text)
    End Sub

    <Fact>
    Public Sub Surface_tension_triple_bond_and_six_ring_boxes_take_their_own_weights()
        ' With only boxes 20 and 24 counted, their own weights give 52.7000.
        Assert.Equal("52.7000", SurfaceTension("20=1", "24=1").lab_ans_prs_7.Text)
    End Sub
End Class
