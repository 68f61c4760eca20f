' Solves the square linear system typed into the form when cm1 is clicked. A 2 by 2 system is
' solved directly by Cramer's rule, and systems of 3 to 10 unknowns by repeated sweeps that
' rebuild each unknown from its own equation. Coefficients come from the m1 control array,
' right-hand sides from x11, starting guesses from xt1 to xt10 and the sweep count from niter,
' while jinter or ginter picks the sweep rule. Every sweep reads the coefficient boxes afresh,
' keeps the running estimate in x1 to x10, and writes the last three sweeps into rows of the La
' and Lal result arrays chosen by j. Any run-time error jumps to error_pro.
Imports MSFlexGridLib
Partial Friend Class matform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid layout used by every case: m1.Item(10 * c + r) holds the coefficient of unknown c in
    ''' equation r, both counted from zero, and x11.Item(r) holds the right-hand side of equation r.
    ''' The diagonal entries therefore sit at 0, 11, 22 and so on up to 99. Each step depends on
    ''' this layout, so any change to how m1 is filled must keep the stride of 10 per column.
    ''' </summary>
    Private Sub cm1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cm1.Click

        ' Any run-time error below, such as CDbl on an empty or non-numeric box, or a late-bound
        ' multiplication on a starting guess that is not a number, skips the rest of the method
        ' and jumps to the label at the end.
        On Error GoTo JardaninvS0
        ' j counts the result rows written so far. Resetting it here makes each click fill rows
        ' from row 0 again instead of continuing below the rows of the previous run.
        j = 0
        ' With this Dim form every name is typed Object, so an estimate can hold either the string
        ' made by CStr or a plain Double. Arithmetic on these values is resolved at run time.
        Dim xn1, xn2, xn3, xn4, xn5, xn6, xn7, xn8, xn9, xn10 As Object
        ' x1 to x10 hold the estimate from the previous sweep; xn1 to xn10 hold the estimate being
        ' built in the current sweep.
        Dim x1, x2, x3, x4, x5, x6, x7, x8, x9, x10 As Object

        ' Starting guesses are taken from the text boxes as strings and are converted to numbers
        ' only when they are first used in a sweep's arithmetic. Boxes beyond the chosen size are
        ' read but never used, and size 2 uses none of them.
        x1 = xt1.Text
        x2 = xt2.Text
        x3 = xt3.Text
        x4 = xt4.Text
        x5 = xt5.Text
        x6 = xt6.Text
        x7 = xt7.Text
        x8 = xt8.Text
        x9 = xt9.Text
        x10 = xt10.Text

        ' matsq holds the matrix size as text, and only the exact strings "2" to "10" match a
        ' case. Any other value, including "1" or a number with spaces, computes nothing and goes
        ' straight on to the label at the end.
        Select Case Me.matsq.Text

            Case "2"

                ' Determinant of the 2 by 2 matrix, a00*a11 minus a01*a10 in row-column terms.
                ' Under the column*10 + row layout, a01 is at index 10 and a10 is at index 1.
                det = CDbl((Me.m1.Item(0).Text)) * CDbl((Me.m1.Item(11).Text)) - CDbl((Me.m1.Item(10).Text)) * CDbl((Me.m1.Item(1).Text))

                ' A zero determinant means Cramer's rule has no unique answer. The Exit Sub here
                ' is the only path that leaves the method without reaching error_pro.
                If det = 0 Then
                    Call MsgBox("Determinent = 0!", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly + MsgBoxStyle.DefaultButton1, "Matrices")
                    Exit Sub
                End If

                ' Numerator for the first unknown under Cramer's rule: the right-hand side
                ' replaces column 0, giving b0*a11 - b1*a01.
                det1 = CDbl((Me.x11.Item(0).Text)) * CDbl((Me.m1.Item(11).Text)) - CDbl((Me.x11.Item(1).Text)) * CDbl((Me.m1.Item(10).Text))
                ' Numerator for the second unknown: the right-hand side replaces column 1, giving
                ' a00*b1 - a10*b0.
                det2 = CDbl((Me.x11.Item(1).Text)) * CDbl((Me.m1.Item(0).Text)) - CDbl((Me.x11.Item(0).Text)) * CDbl((Me.m1.Item(1).Text))

                ' Each unknown is its numerator divided by det, formatted to four decimals and
                ' written to row 0 only; niter and the sweep options play no part for size 2. For
                ' the equations 2x + y = 3 and x + 3y = 5, det is 5, det1 is 4 and det2 is 7, so
                ' 0.8 and 1.4 are shown.
                Me.La4.Item(0).Text = Format(CDbl(det1) / CDbl(det), "#####.0000")
                Me.La5.Item(0).Text = Format(CDbl(det2) / CDbl(det), "#####.0000")

            Case "3"
                ' Size 3 is the only size that offers both sweep rules. If neither jinter nor
                ' ginter is checked, no sweep runs and the result boxes keep their old text.
                If Me.jinter.Checked Then
                    ' The loop runs niter + 1 sweeps, with k going from 0 through CInt(niter). A
                    ' negative count runs no sweeps, and text that CInt cannot convert jumps to
                    ' error_pro.
                    For k = 0 To CInt(Me.niter.Text)

                        ' Jacobi step: each new value is the right-hand side minus the other
                        ' unknowns' terms, all taken from the previous sweep, divided by the
                        ' diagonal coefficient. A zero diagonal raises no error, because Double
                        ' division by zero yields infinity or NaN, which then spreads into the
                        ' later values. For rows (4,1,1), (1,4,1) and (1,1,4), right-hand sides
                        ' all 6 and zero guesses, the first sweep gives 1.5 for each unknown and
                        ' the second gives (6 - 1.5 - 1.5)/4 = 0.75.
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3))
                        ' xn2 skips the diagonal m1(11), which is its divisor, and subtracts the
                        ' column-0 and column-2 terms of equation 1.
                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3))
                        ' xn3 still uses the old x1 and x2, so the three results of one sweep do
                        ' not depend on the order in which they are computed.
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2))

                        ' Only sweeps with k at least niter - 2 are shown, so the last three go to
                        ' rows 0, 1 and 2. With niter 5 the loop runs k = 0 to 5, and sweeps 3, 4
                        ' and 5 are displayed. With niter 0 or 1 fewer rows are filled, and rows
                        ' left from an earlier click keep their text.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            ' j moves to the next row only after a displayed sweep, so row numbers
                            ' follow the displayed sweeps, not k.
                            j = j + 1
                        End If

                        ' Replacing the estimates only after all three new values exist is what
                        ' keeps this branch a Jacobi step. Copying x1 right after computing xn1
                        ' would make later rows in the same sweep see the new value.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3

                    Next k

                ElseIf Me.ginter.Checked Then
                    ' Gauss-Seidel branch: it uses the same loop bounds and display rule as the
                    ' Jacobi branch, but each unknown uses the values already updated earlier in
                    ' the same sweep.
                    For k = 0 To CInt(Me.niter.Text)

                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3))
                        ' xn2 reads xn1 from this sweep rather than x1, and CDbl turns the stored
                        ' string back into a number. In the example above, the first sweep gives
                        ' xn1 = 1.5 and then xn2 = (6 - 1.5 - 0)/4 = 1.125.
                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * CDbl((xn1)) - CDbl((Me.m1.Item(21).Text)) * x3))
                        ' xn3 uses both new values. In the example it becomes (6 - 1.5 - 1.125)/4
                        ' = 0.84375, already closer to the exact answer of 1 than the Jacobi first
                        ' sweep's 1.5.
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * CDbl((xn1)) - CDbl((Me.m1.Item(12).Text)) * CDbl((xn2))))

                        ' Same last-three-sweeps rule as the Jacobi branch, writing to the same
                        ' La4 to La6 columns and the same rows.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            j = j + 1
                        End If

                        ' This copy carries the finished sweep into the next pass. Within the
                        ' sweep, xn1 and xn2 were already used directly.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3

                    Next k
                End If
            ' Sizes 4 to 10 have only the jinter branch, so with ginter checked these sizes leave
            ' the result boxes unchanged.
            Case "4"
                If Me.jinter.Checked Then
                    ' Same loop count and display window as size 3, so niter has the same meaning
                    ' at every size.
                    For k = 0 To CInt(Me.niter.Text)

                        ' Each row gains one term for every extra unknown. For size 4 the column-3
                        ' coefficients sit at indices 30 to 33, with 33 as the new diagonal.
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(30).Text)) * x4))
                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(31).Text)) * x4))
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(32).Text)) * x4))
                        ' xn4 divides by m1(33) and leaves that index out of its sum. Every row
                        ' follows this pattern: equation r omits index 11*r from the terms it
                        ' subtracts and uses it as the divisor instead.
                        xn4 = CStr(1 / CDbl((Me.m1.Item(33).Text)) * (CDbl((Me.x11.Item(3).Text)) - CDbl((Me.m1.Item(3).Text)) * x1 - CDbl((Me.m1.Item(13).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(23).Text)) * x3))

                        ' A fourth result column, La7, receives xn4. The other columns receive the
                        ' same values as in size 3.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            Me.La7.Item(j).Text = CStr(xn4)
                            j = j + 1
                        End If

                        ' All four estimates are replaced together, so each sweep stays a Jacobi
                        ' step that depends only on the previous sweep.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3
                        x4 = xn4

                    Next k

                End If
            ' Size 5 adds column 4 at indices 40 to 44 and writes the fifth unknown to La8.
            Case "5"
                If Me.jinter.Checked Then
                    For k = 0 To CInt(Me.niter.Text)

                        ' Equation 0 now subtracts four terms, taken from indices 10, 20, 30 and
                        ' 40 times the old x2 to x5.
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(30).Text)) * x4 - CDbl((Me.m1.Item(40).Text)) * x5))
                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(31).Text)) * x4 - CDbl((Me.m1.Item(41).Text)) * x5))
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(32).Text)) * x4 - CDbl((Me.m1.Item(42).Text)) * x5))
                        xn4 = CStr(1 / CDbl((Me.m1.Item(33).Text)) * (CDbl((Me.x11.Item(3).Text)) - CDbl((Me.m1.Item(3).Text)) * x1 - CDbl((Me.m1.Item(13).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(23).Text)) * x3 - CDbl((Me.m1.Item(43).Text)) * x5))
                        ' xn5 comes from equation 4, whose coefficients are at indices 4, 14, 24,
                        ' 34 and 44; the last of these is the divisor.
                        xn5 = CStr(1 / CDbl((Me.m1.Item(44).Text)) * (CDbl((Me.x11.Item(4).Text)) - CDbl((Me.m1.Item(4).Text)) * x1 - CDbl((Me.m1.Item(14).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(24).Text)) * x3 - CDbl((Me.m1.Item(34).Text)) * x4))

                        ' Rows 0 to 2 again hold the last three sweeps, now with five columns
                        ' filled.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            Me.La7.Item(j).Text = CStr(xn4)
                            Me.La8.Item(j).Text = CStr(xn5)
                            j = j + 1
                        End If

                        ' End-of-sweep copy for the five estimates, made after every new value is
                        ' computed.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3
                        x4 = xn4
                        x5 = xn5

                    Next k

                End If
            ' Size 6 adds column 5 at indices 50 to 55 and the La9 result column.
            Case "6"
                If Me.jinter.Checked Then
                    For k = 0 To CInt(Me.niter.Text)

                        ' Every row here subtracts five off-diagonal terms, the last of them the
                        ' column-5 coefficient times the old x6.
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(30).Text)) * x4 - CDbl((Me.m1.Item(40).Text)) * x5 - CDbl((Me.m1.Item(50).Text)) * x6))

                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(31).Text)) * x4 - CDbl((Me.m1.Item(41).Text)) * x5 - CDbl((Me.m1.Item(51).Text)) * x6))

                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(32).Text)) * x4 - CDbl((Me.m1.Item(42).Text)) * x5 - CDbl((Me.m1.Item(52).Text)) * x6))

                        xn4 = CStr(1 / CDbl((Me.m1.Item(33).Text)) * (CDbl((Me.x11.Item(3).Text)) - CDbl((Me.m1.Item(3).Text)) * x1 - CDbl((Me.m1.Item(13).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(23).Text)) * x3 - CDbl((Me.m1.Item(43).Text)) * x5 - CDbl((Me.m1.Item(53).Text)) * x6))

                        xn5 = CStr(1 / CDbl((Me.m1.Item(44).Text)) * (CDbl((Me.x11.Item(4).Text)) - CDbl((Me.m1.Item(4).Text)) * x1 - CDbl((Me.m1.Item(14).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(24).Text)) * x3 - CDbl((Me.m1.Item(34).Text)) * x4 - CDbl((Me.m1.Item(54).Text)) * x6))

                        ' From xn6 on, the new value is stored as a Double without CStr. Because
                        ' the estimates are Objects, string and Double values mix in later
                        ' arithmetic and in the CStr calls that display them.
                        xn6 = 1 / CDbl((Me.m1.Item(55).Text)) * (CDbl((Me.x11.Item(5).Text)) - CDbl((Me.m1.Item(5).Text)) * x1 - CDbl((Me.m1.Item(15).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(25).Text)) * x3 - CDbl((Me.m1.Item(35).Text)) * x4 - CDbl((Me.m1.Item(45).Text)) * x5)

                        ' Same display window as the smaller sizes; only the sixth column, La9, is
                        ' added.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            Me.La7.Item(j).Text = CStr(xn4)
                            Me.La8.Item(j).Text = CStr(xn5)
                            Me.La9.Item(j).Text = CStr(xn6)
                            j = j + 1
                        End If

                        ' x6 now holds a Double while x1 to x5 hold strings; the next sweep's
                        ' late-bound arithmetic accepts both.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3
                        x4 = xn4
                        x5 = xn5
                        x6 = xn6

                    Next k
                End If
            ' Size 7 continues the pattern, with column 6 at indices 60 to 66.
            Case "7"
                If Me.jinter.Checked Then

                    ' The loop bounds and display rule are the same as for the other sizes.
                    For k = 0 To CInt(Me.niter.Text)

                        ' Equation 0 for size 7 subtracts six terms, ending with m1(60) times the
                        ' old x7.
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(30).Text)) * x4 - CDbl((Me.m1.Item(40).Text)) * x5 - CDbl((Me.m1.Item(50).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(60).Text)) * x7))

                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(31).Text)) * x4 - CDbl((Me.m1.Item(41).Text)) * x5 - CDbl((Me.m1.Item(51).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(61).Text)) * x7))
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(32).Text)) * x4 - CDbl((Me.m1.Item(42).Text)) * x5 - CDbl((Me.m1.Item(52).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(62).Text)) * x7))
                        xn4 = CStr(1 / CDbl((Me.m1.Item(33).Text)) * (CDbl((Me.x11.Item(3).Text)) - CDbl((Me.m1.Item(3).Text)) * x1 - CDbl((Me.m1.Item(13).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(23).Text)) * x3 - CDbl((Me.m1.Item(43).Text)) * x5 - CDbl((Me.m1.Item(53).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(63).Text)) * x7))
                        xn5 = CStr(1 / CDbl((Me.m1.Item(44).Text)) * (CDbl((Me.x11.Item(4).Text)) - CDbl((Me.m1.Item(4).Text)) * x1 - CDbl((Me.m1.Item(14).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(24).Text)) * x3 - CDbl((Me.m1.Item(34).Text)) * x4 - CDbl((Me.m1.Item(54).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(64).Text)) * x7))
                        xn6 = 1 / CDbl((Me.m1.Item(55).Text)) * (CDbl((Me.x11.Item(5).Text)) - CDbl((Me.m1.Item(5).Text)) * x1 - CDbl((Me.m1.Item(15).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(25).Text)) * x3 - CDbl((Me.m1.Item(35).Text)) * x4 - CDbl((Me.m1.Item(45).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(65).Text)) * x7)
                        ' xn7 uses equation 6, with coefficients at 6, 16, 26, 36, 46 and 56 and
                        ' the divisor m1(66).
                        xn7 = 1 / CDbl((Me.m1.Item(66).Text)) * (CDbl((Me.x11.Item(6).Text)) - CDbl((Me.m1.Item(6).Text)) * x1 - CDbl((Me.m1.Item(16).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(26).Text)) * x3 - CDbl((Me.m1.Item(36).Text)) * x4 - CDbl((Me.m1.Item(46).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(56).Text)) * x6)

                        ' The last three sweeps are still the only ones written, even for large
                        ' niter.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            Me.La7.Item(j).Text = CStr(xn4)
                            Me.La8.Item(j).Text = CStr(xn5)
                            Me.La9.Item(j).Text = CStr(xn6)
                            ' After La9 the output moves to the Lal arrays: xn7 goes to Lal5, xn8
                            ' to Lal6, xn9 to Lal7 and xn10 to Lal8.
                            Me.Lal5.Item(j).Text = CStr(xn7)
                            j = j + 1
                        End If

                        ' All seven estimates are replaced together at the end of the sweep.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3
                        x4 = xn4
                        x5 = xn5
                        x6 = xn6
                        x7 = xn7

                    Next k

                End If
            ' Size 8 adds column 7 at indices 70 to 77 and the output column Lal6.
            Case "8"
                If Me.jinter.Checked Then
                    For k = 0 To CInt(Me.niter.Text)

                        ' Each of the eight rows now subtracts seven off-diagonal terms from its
                        ' right-hand side.
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(30).Text)) * x4 - CDbl((Me.m1.Item(40).Text)) * x5 - CDbl((Me.m1.Item(50).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(60).Text)) * x7 - CDbl((Me.m1.Item(70).Text)) * x8))
                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(31).Text)) * x4 - CDbl((Me.m1.Item(41).Text)) * x5 - CDbl((Me.m1.Item(51).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(61).Text)) * x7 - CDbl((Me.m1.Item(71).Text)) * x8))
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(32).Text)) * x4 - CDbl((Me.m1.Item(42).Text)) * x5 - CDbl((Me.m1.Item(52).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(62).Text)) * x7 - CDbl((Me.m1.Item(72).Text)) * x8))
                        xn4 = CStr(1 / CDbl((Me.m1.Item(33).Text)) * (CDbl((Me.x11.Item(3).Text)) - CDbl((Me.m1.Item(3).Text)) * x1 - CDbl((Me.m1.Item(13).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(23).Text)) * x3 - CDbl((Me.m1.Item(43).Text)) * x5 - CDbl((Me.m1.Item(53).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(63).Text)) * x7 - CDbl((Me.m1.Item(73).Text)) * x8))
                        xn5 = CStr(1 / CDbl((Me.m1.Item(44).Text)) * (CDbl((Me.x11.Item(4).Text)) - CDbl((Me.m1.Item(4).Text)) * x1 - CDbl((Me.m1.Item(14).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(24).Text)) * x3 - CDbl((Me.m1.Item(34).Text)) * x4 - CDbl((Me.m1.Item(54).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(64).Text)) * x7 - CDbl((Me.m1.Item(74).Text)) * x8))
                        xn6 = 1 / CDbl((Me.m1.Item(55).Text)) * (CDbl((Me.x11.Item(5).Text)) - CDbl((Me.m1.Item(5).Text)) * x1 - CDbl((Me.m1.Item(15).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(25).Text)) * x3 - CDbl((Me.m1.Item(35).Text)) * x4 - CDbl((Me.m1.Item(45).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(65).Text)) * x7 - CDbl((Me.m1.Item(75).Text)) * x8)
                        xn7 = 1 / CDbl((Me.m1.Item(66).Text)) * (CDbl((Me.x11.Item(6).Text)) - CDbl((Me.m1.Item(6).Text)) * x1 - CDbl((Me.m1.Item(16).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(26).Text)) * x3 - CDbl((Me.m1.Item(36).Text)) * x4 - CDbl((Me.m1.Item(46).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(56).Text)) * x6 - CDbl((Me.m1.Item(76).Text)) * x8)
                        ' xn8 divides by m1(77) and takes the other seven unknowns from the
                        ' previous sweep.
                        xn8 = 1 / CDbl((Me.m1.Item(77).Text)) * (CDbl((Me.x11.Item(7).Text)) - CDbl((Me.m1.Item(7).Text)) * x1 - CDbl((Me.m1.Item(17).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(27).Text)) * x3 - CDbl((Me.m1.Item(37).Text)) * x4 - CDbl((Me.m1.Item(47).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(57).Text)) * x6 - CDbl((Me.m1.Item(67).Text)) * x7)

                        ' Eight columns are written for each displayed sweep, in the same three
                        ' rows.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            Me.La7.Item(j).Text = CStr(xn4)
                            Me.La8.Item(j).Text = CStr(xn5)
                            Me.La9.Item(j).Text = CStr(xn6)
                            Me.Lal5.Item(j).Text = CStr(xn7)
                            Me.Lal6.Item(j).Text = CStr(xn8)
                            j = j + 1
                        End If

                        ' Replacement order does not matter here, because no new value is read
                        ' until the next sweep.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3
                        x4 = xn4
                        x5 = xn5
                        x6 = xn6
                        x7 = xn7
                        x8 = xn8

                    Next k

                End If
            ' Size 9 adds column 8 at indices 80 to 88 and the output column Lal7.
            Case "9"
                If Me.jinter.Checked Then
                    For k = 0 To CInt(Me.niter.Text)

                        ' Equation 0 now subtracts eight terms, from m1(10) up to m1(80).
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(30).Text)) * x4 - CDbl((Me.m1.Item(40).Text)) * x5 - CDbl((Me.m1.Item(50).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(60).Text)) * x7 - CDbl((Me.m1.Item(70).Text)) * x8 - CDbl((Me.m1.Item(80).Text)) * x9))
                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(31).Text)) * x4 - CDbl((Me.m1.Item(41).Text)) * x5 - CDbl((Me.m1.Item(51).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(61).Text)) * x7 - CDbl((Me.m1.Item(71).Text)) * x8 - CDbl((Me.m1.Item(81).Text)) * x9))
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(32).Text)) * x4 - CDbl((Me.m1.Item(42).Text)) * x5 - CDbl((Me.m1.Item(52).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(62).Text)) * x7 - CDbl((Me.m1.Item(72).Text)) * x8 - CDbl((Me.m1.Item(82).Text)) * x9))
                        xn4 = CStr(1 / CDbl((Me.m1.Item(33).Text)) * (CDbl((Me.x11.Item(3).Text)) - CDbl((Me.m1.Item(3).Text)) * x1 - CDbl((Me.m1.Item(13).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(23).Text)) * x3 - CDbl((Me.m1.Item(43).Text)) * x5 - CDbl((Me.m1.Item(53).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(63).Text)) * x7 - CDbl((Me.m1.Item(73).Text)) * x8 - CDbl((Me.m1.Item(83).Text)) * x9))
                        xn5 = CStr(1 / CDbl((Me.m1.Item(44).Text)) * (CDbl((Me.x11.Item(4).Text)) - CDbl((Me.m1.Item(4).Text)) * x1 - CDbl((Me.m1.Item(14).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(24).Text)) * x3 - CDbl((Me.m1.Item(34).Text)) * x4 - CDbl((Me.m1.Item(54).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(64).Text)) * x7 - CDbl((Me.m1.Item(74).Text)) * x8 - CDbl((Me.m1.Item(84).Text)) * x9))
                        xn6 = 1 / CDbl((Me.m1.Item(55).Text)) * (CDbl((Me.x11.Item(5).Text)) - CDbl((Me.m1.Item(5).Text)) * x1 - CDbl((Me.m1.Item(15).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(25).Text)) * x3 - CDbl((Me.m1.Item(35).Text)) * x4 - CDbl((Me.m1.Item(45).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(65).Text)) * x7 - CDbl((Me.m1.Item(75).Text)) * x8 - CDbl((Me.m1.Item(85).Text)) * x9)
                        xn7 = 1 / CDbl((Me.m1.Item(66).Text)) * (CDbl((Me.x11.Item(6).Text)) - CDbl((Me.m1.Item(6).Text)) * x1 - CDbl((Me.m1.Item(16).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(26).Text)) * x3 - CDbl((Me.m1.Item(36).Text)) * x4 - CDbl((Me.m1.Item(46).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(56).Text)) * x6 - CDbl((Me.m1.Item(76).Text)) * x8 - CDbl((Me.m1.Item(86).Text)) * x9)
                        xn8 = 1 / CDbl((Me.m1.Item(77).Text)) * (CDbl((Me.x11.Item(7).Text)) - CDbl((Me.m1.Item(7).Text)) * x1 - CDbl((Me.m1.Item(17).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(27).Text)) * x3 - CDbl((Me.m1.Item(37).Text)) * x4 - CDbl((Me.m1.Item(47).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(57).Text)) * x6 - CDbl((Me.m1.Item(67).Text)) * x7 - CDbl((Me.m1.Item(87).Text)) * x9)
                        ' xn9 uses equation 8, taking m1(8) through m1(78) in steps of 10 and
                        ' skipping the diagonal m1(88), which serves as the divisor.
                        xn9 = 1 / CDbl((Me.m1.Item(88).Text)) * (CDbl((Me.x11.Item(8).Text)) - CDbl((Me.m1.Item(8).Text)) * x1 - CDbl((Me.m1.Item(18).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(28).Text)) * x3 - CDbl((Me.m1.Item(38).Text)) * x4 - CDbl((Me.m1.Item(48).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(58).Text)) * x6 - CDbl((Me.m1.Item(68).Text)) * x7 - CDbl((Me.m1.Item(78).Text)) * x8)

                        ' Nine result columns are filled for each of the last three sweeps.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            Me.La7.Item(j).Text = CStr(xn4)
                            Me.La8.Item(j).Text = CStr(xn5)
                            Me.La9.Item(j).Text = CStr(xn6)
                            Me.Lal5.Item(j).Text = CStr(xn7)
                            Me.Lal6.Item(j).Text = CStr(xn8)
                            Me.Lal7.Item(j).Text = CStr(xn9)
                            j = j + 1
                        End If

                        ' The end-of-sweep copy also covers x9.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3
                        x4 = xn4
                        x5 = xn5
                        x6 = xn6
                        x7 = xn7
                        x8 = xn8
                        x9 = xn9

                    Next k
                End If
            ' Size 10 is the largest size handled. Its coefficients fill m1(0) to m1(99) exactly
            ' under the stride of 10 per column.
            Case "10"
                If Me.jinter.Checked Then
                    For k = 0 To CInt(Me.niter.Text)

                        ' Every row now subtracts nine terms; equation 0 uses the coefficients at
                        ' indices 10, 20 and so on up to 90.
                        xn1 = CStr(1 / CDbl((Me.m1.Item(0).Text)) * (CDbl((Me.x11.Item(0).Text)) - CDbl((Me.m1.Item(10).Text)) * x2 - CDbl((Me.m1.Item(20).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(30).Text)) * x4 - CDbl((Me.m1.Item(40).Text)) * x5 - CDbl((Me.m1.Item(50).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(60).Text)) * x7 - CDbl((Me.m1.Item(70).Text)) * x8 - CDbl((Me.m1.Item(80).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(90).Text)) * x10))
                        xn2 = CStr(1 / CDbl((Me.m1.Item(11).Text)) * (CDbl((Me.x11.Item(1).Text)) - CDbl((Me.m1.Item(1).Text)) * x1 - CDbl((Me.m1.Item(21).Text)) * x3 - _
                                                                CDbl((Me.m1.Item(31).Text)) * x4 - CDbl((Me.m1.Item(41).Text)) * x5 - CDbl((Me.m1.Item(51).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(61).Text)) * x7 - CDbl((Me.m1.Item(71).Text)) * x8 - CDbl((Me.m1.Item(81).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(91).Text)) * x10))
                        xn3 = CStr(1 / CDbl((Me.m1.Item(22).Text)) * (CDbl((Me.x11.Item(2).Text)) - CDbl((Me.m1.Item(2).Text)) * x1 - CDbl((Me.m1.Item(12).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(32).Text)) * x4 - CDbl((Me.m1.Item(42).Text)) * x5 - CDbl((Me.m1.Item(52).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(62).Text)) * x7 - CDbl((Me.m1.Item(72).Text)) * x8 - CDbl((Me.m1.Item(82).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(92).Text)) * x10))
                        xn4 = CStr(1 / CDbl((Me.m1.Item(33).Text)) * (CDbl((Me.x11.Item(3).Text)) - CDbl((Me.m1.Item(3).Text)) * x1 - CDbl((Me.m1.Item(13).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(23).Text)) * x3 - CDbl((Me.m1.Item(43).Text)) * x5 - CDbl((Me.m1.Item(53).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(63).Text)) * x7 - CDbl((Me.m1.Item(73).Text)) * x8 - CDbl((Me.m1.Item(83).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(93).Text)) * x10))
                        xn5 = CStr(1 / CDbl((Me.m1.Item(44).Text)) * (CDbl((Me.x11.Item(4).Text)) - CDbl((Me.m1.Item(4).Text)) * x1 - CDbl((Me.m1.Item(14).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(24).Text)) * x3 - CDbl((Me.m1.Item(34).Text)) * x4 - CDbl((Me.m1.Item(54).Text)) * x6 - _
                                                                CDbl((Me.m1.Item(64).Text)) * x7 - CDbl((Me.m1.Item(74).Text)) * x8 - CDbl((Me.m1.Item(84).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(94).Text)) * x10))
                        xn6 = 1 / CDbl((Me.m1.Item(55).Text)) * (CDbl((Me.x11.Item(5).Text)) - CDbl((Me.m1.Item(5).Text)) * x1 - CDbl((Me.m1.Item(15).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(25).Text)) * x3 - CDbl((Me.m1.Item(35).Text)) * x4 - CDbl((Me.m1.Item(45).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(65).Text)) * x7 - CDbl((Me.m1.Item(75).Text)) * x8 - CDbl((Me.m1.Item(85).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(95).Text)) * x10)
                        xn7 = 1 / CDbl((Me.m1.Item(66).Text)) * (CDbl((Me.x11.Item(6).Text)) - CDbl((Me.m1.Item(6).Text)) * x1 - CDbl((Me.m1.Item(16).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(26).Text)) * x3 - CDbl((Me.m1.Item(36).Text)) * x4 - CDbl((Me.m1.Item(46).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(56).Text)) * x6 - CDbl((Me.m1.Item(76).Text)) * x8 - CDbl((Me.m1.Item(86).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(96).Text)) * x10)
                        xn8 = 1 / CDbl((Me.m1.Item(77).Text)) * (CDbl((Me.x11.Item(7).Text)) - CDbl((Me.m1.Item(7).Text)) * x1 - CDbl((Me.m1.Item(17).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(27).Text)) * x3 - CDbl((Me.m1.Item(37).Text)) * x4 - CDbl((Me.m1.Item(47).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(57).Text)) * x6 - CDbl((Me.m1.Item(67).Text)) * x7 - CDbl((Me.m1.Item(87).Text)) * x9 - _
                                                                CDbl((Me.m1.Item(97).Text)) * x10)
                        xn9 = 1 / CDbl((Me.m1.Item(88).Text)) * (CDbl((Me.x11.Item(8).Text)) - CDbl((Me.m1.Item(8).Text)) * x1 - CDbl((Me.m1.Item(18).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(28).Text)) * x3 - CDbl((Me.m1.Item(38).Text)) * x4 - CDbl((Me.m1.Item(48).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(58).Text)) * x6 - CDbl((Me.m1.Item(68).Text)) * x7 - CDbl((Me.m1.Item(78).Text)) * x8 - _
                                                                CDbl((Me.m1.Item(98).Text)) * x10)
                        ' xn10 uses equation 9, with coefficients at 9, 19 and so on up to 89 and
                        ' the divisor m1(99).
                        xn10 = 1 / CDbl((Me.m1.Item(99).Text)) * (CDbl((Me.x11.Item(9).Text)) - CDbl((Me.m1.Item(9).Text)) * x1 - CDbl((Me.m1.Item(19).Text)) * x2 - _
                                                                CDbl((Me.m1.Item(29).Text)) * x3 - CDbl((Me.m1.Item(39).Text)) * x4 - CDbl((Me.m1.Item(49).Text)) * x5 - _
                                                                CDbl((Me.m1.Item(59).Text)) * x6 - CDbl((Me.m1.Item(69).Text)) * x7 - CDbl((Me.m1.Item(79).Text)) * x8 - _
                                                                CDbl((Me.m1.Item(89).Text)) * x9)

                        ' Same three-row display window; with niter below 2, fewer rows are
                        ' written.
                        If CDbl(Me.niter.Text) - k <= 2 Then
                            Me.La4.Item(j).Text = CStr(xn1)
                            Me.La5.Item(j).Text = CStr(xn2)
                            Me.La6.Item(j).Text = CStr(xn3)
                            Me.La7.Item(j).Text = CStr(xn4)
                            Me.La8.Item(j).Text = CStr(xn5)
                            Me.La9.Item(j).Text = CStr(xn6)
                            Me.Lal5.Item(j).Text = CStr(xn7)
                            Me.Lal6.Item(j).Text = CStr(xn8)
                            Me.Lal7.Item(j).Text = CStr(xn9)
                            ' Lal8 receives the tenth unknown and is the last output column.
                            Me.Lal8.Item(j).Text = CStr(xn10)
                            j = j + 1
                        End If

                        ' The copies into x1 to x10 happen only after every value in the pass is
                        ' computed.
                        x1 = xn1
                        x2 = xn2
                        x3 = xn3
                        x4 = xn4
                        x5 = xn5
                        x6 = xn6
                        x7 = xn7
                        x8 = xn8
                        x9 = xn9
                        x10 = xn10

                    Next k
                End If

        End Select

' This label is reached by a jump from On Error, and also by ordinary fall-through after any
' Select Case branch finishes or no case matches.
JardaninvS0:
        ' error_pro therefore runs on every path except the zero-determinant exit, whether or not
        ' an error occurred.
        error_pro()

    End Sub

End Class
