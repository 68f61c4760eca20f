''' <summary>
''' The Matrices window (Tools > Matrics), shown modeless: size and Okay, the boxes of Matrix 1
''' (m1 from 0), Matrix 2 (m1 from 100) and b (x11), the panel buttons, then the result labels.
''' </summary>
Public Class MatrixTests
    Private Shared Function Open(ByVal n As Integer) As matform
        Main()
        Dim f = matform.DefInstance
        f.Show()
        f.matsq.Text = CStr(n)
        f.matset.PerformClick()
        Return f
    End Function

    ''' <summary>Types rows into the boxes from index first: cell (r, c) is m1(first + 10c + r).</summary>
    Private Shared Sub Fill(ByVal f As matform, ByVal first As Integer, ByVal ParamArray rows As Double()())
        For r = 0 To rows.Length - 1
            For c = 0 To rows.Length - 1
                f.m1(first + 10 * c + r).Text = CStr(rows(r)(c))
            Next
        Next
    End Sub

    Private Shared Sub Solve(ByVal f As matform, ByVal ParamArray b As Double())
        For r = 0 To b.Length - 1
            f.x11(r).Text = CStr(b(r))
        Next
        f.cmdsolmat.PerformClick()
        f.cm1.PerformClick()
    End Sub

    <Fact>
    Public Sub Multiply_shows_column_1_of_the_product()
        Dim f = Open(2)
        Fill(f, 0, {1, 2}, {3, 4})
        Fill(f, 100, {5, 6}, {7, 8})
        f.cmdopermat.PerformClick()
        f.matmult.PerformClick()
        Assert.Equal({"19", "43"}, {f.mans(0).Text, f.mans(1).Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub Dmat_preset_fills_matrix_2_with_the_identity()
        Dim f = Open(3)
        f.cmdmat2.PerformClick()
        f.imat.PerformClick()
        Assert.Equal({"1", "0", "0", "0", "1", "0", "0", "0", "1"},
                     {100, 110, 120, 101, 111, 121, 102, 112, 122}.Select(Function(i) f.m1(i).Text))
        f.Close()
    End Sub

    <Fact>
    Public Sub Jacobi_3x3_converges_to_ones()
        Dim f = Open(3)
        Fill(f, 0, {4, 1, 1}, {1, 4, 1}, {1, 1, 4})
        Solve(f, 6, 6, 6)
        Assert.Equal({"1.001953125", "0.9990234375", "1.00048828125"}, {f.La4(0).Text, f.La4(1).Text, f.La4(2).Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub Cramer_2x2_solve()
        Dim f = Open(2)
        Fill(f, 0, {2, 1}, {1, 3})
        Solve(f, 5, 10)
        Assert.Equal({"1.0000", "3.0000"}, {f.La4(0).Text, f.La5(0).Text})
        f.Close()
    End Sub

    ''' <summary>
    ''' N = 9 shows x9 (Lal7); N = 10 shows x9 and x10 in their own labels; the 2x2 solve keeps
    ''' fractional determinants (x1 + x2 = 1.25, x1 - x2 = 0.25 gives x1 .7500, not 1.0000).
    ''' </summary>
    <Fact>
    Public Sub Solutions_show_x9_x10_and_fractional_2x2()
        For Each n In {9, 10}
            ' 2 on the diagonal, b(r) = 2(r + 1): x(r + 1) = r + 1 from the first pass.
            Dim f = Open(n)
            For r = 0 To n - 1
                For c = 0 To n - 1
                    f.m1(10 * c + r).Text = If(r = c, "2", "0")
                Next
                f.x11(r).Text = CStr(2 * (r + 1))
            Next
            Solve(f)
            Assert.Equal({"8", "9", If(n = 10, "10", "")}, {f.Lal6(2).Text, f.Lal7(2).Text, f.Lal8(2).Text})
            f.Close()
        Next
        Dim g = Open(2)
        Fill(g, 0, {1, 1}, {1, -1})
        Solve(g, 1.25, 0.25)
        Assert.Equal({".7500", ".5000"}, {g.La4(0).Text, g.La5(0).Text})
        g.Close()
    End Sub

    <Fact>
    Public Sub Angle_and_unit_boxes_keep_letters_out()
        Dim f = Open(2)
        Dim handled As Boolean
        Dim press = Sub(box As Control, c As Char)
                        Dim e As New KeyPressEventArgs(c)
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {e})
                        handled = e.Handled
                    End Sub
        Assert.Empty(Dialogs(Sub() press(f.amat, "5"c)))
        Assert.False(handled)
        Assert.Contains("Incorrect key", Assert.Single(Dialogs(Sub() press(f.amat, "a"c))))
        Assert.True(handled)
        f.Close()
        Dialogs(Sub() press(Main().txtunitinput, "a"c))
        Assert.True(handled)
    End Sub
End Class
