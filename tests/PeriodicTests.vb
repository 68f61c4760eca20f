Imports System.Collections.Generic
Imports System.Reflection

''' <summary>
''' Periodic table tests click element labels through ClickElements, then read the element
''' properties form (ppro), whose fields still hold the last clicked element's values after its
''' window is closed.
''' </summary>
Public Class PeriodicTests
    ''' <summary>
    ''' Chemical Data > Periodic Table; while the table is shown, clicks each element label in turn
    ''' (closing each Element Properties window), then closes the table. Returns the windows seen.
    ''' </summary>
    Private Function ClickElements(ByVal pick As Func(Of periodic, Label())) As List(Of String)
        Dim seen As New List(Of String)
        Dim table = periodic.DefInstance
        ' The clicks run from a 50 ms tick rather than after PickNode, so they happen while the
        ' table is on screen; each tick does nothing until the table is visible.
        Dim t As New Timer() With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not table.Visible Then Return
                               t.Stop()
                               For Each lab In pick(table)
                                   ' OnClick is protected, so reflection raises Click as a user's
                                   ' click would; Dialogs closes each window the click opens, and
                                   ' the texts it returns are added to seen.
                                   seen.AddRange(Dialogs(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(lab, New Object() {EventArgs.Empty})))
                               Next
                               table.Close()
                           End Sub
        ClickMenu("Chemical Data")
        t.Start()
        PickNode("Periodic Table")
        t.Dispose()
        Return seen
    End Function

    Private Function Shells() As String()
        With ppro.DefInstance
            Return New String() {.s1.Text, .s2.Text, .s3.Text, .s4.Text, .s5.Text, .s6.Text, .s7.Text, .s8.Text}
        End With
    End Function

    <Fact>
    Public Sub Chlorine_shows_its_configuration_and_properties()
        Dim seen = ClickElements(Function(p) {p.cl})
        Assert.Single(seen)
        Assert.StartsWith("Element Properties", seen(0))
        ' Shell boxes alternate subshell and electron count: chlorine fills two pairs, [Ne]3s 2
        ' and 3p 5, and the other four boxes hold a single space.
        Assert.Equal(New String() {"[Ne]3s", "2", "3p", "5", " ", " ", " ", " "}, Shells())
        With ppro.DefInstance
            Assert.Equal(New String() {"CHLORINE", "17", "35.45", "18", "0.003214", "-101.5", "-34.04", "0.479"},
                         New String() {.elname.Text, .znum.Text, .mlmass.Text, .ntrons.Text, .delem.Text, .mpelem.Text, .bpelem.Text, .shelem.Text})
        End With
    End Sub

    <Fact>
    Public Sub Hydrogen_answers_a_click()
        Assert.Single(ClickElements(Function(p) {p.H}))
        Assert.Equal("HYDROGEN", ppro.DefInstance.elname.Text)
        Assert.Equal(New String() {"1", "1.008", "0"}, New String() {ppro.DefInstance.znum.Text, ppro.DefInstance.mlmass.Text, ppro.DefInstance.ntrons.Text})
        Assert.Equal(New String() {"1s", "1", " ", " ", " ", " ", " ", " "}, Shells())
    End Sub

    <Fact>
    Public Sub Lithium_after_astatine_shows_no_leftover_shells()
        ' Astatine fills more shell boxes than lithium, so clicking it first shows whether
        ' lithium's click blanks the boxes astatine left filled.
        Assert.Equal(2, ClickElements(Function(p) {p.at, p.li}).Count)
        Assert.Equal("LITHIUM", ppro.DefInstance.elname.Text)
        Assert.Equal(New String() {"1s", "2", "2s", "1", " ", " ", " ", " "}, Shells())
    End Sub

    <Fact>
    Public Sub Praseodymium_polonium_nobelium_platinum_radon_show_their_configurations()
        For Each c In {"pr [Xe]4f 3 5d 0 6s 2", "po [Xe]4f 14 5d 10 6s 2 6p 4", "no [Rn]5f 14 6d 0 7s 2", "pt [Xe]4f 14 5d 9 6s 1", "rn [Xe]4f 14 5d 10 6s 2 6p 6"}
            Dim f = c.Split(" "c)
            Assert.Single(ClickElements(Function(p) {CType(p.Controls(f(0)), Label)}))
            ' Expected shells are the tokens after the label name, padded with single spaces to
            ' eight: praseodymium splits into seven tokens, giving six values plus 9 - 7 = 2
            ' blanks; radon's nine tokens give eight values and no blanks.
            Assert.Equal(f.Skip(1).Concat(Enumerable.Repeat(" ", 9 - f.Length)).ToArray(), Shells())
        Next
    End Sub
End Class
