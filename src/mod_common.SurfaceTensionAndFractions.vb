' Shows or hides the surface tension inputs in GroupBox3, runs the splash screen progress bar, and
' solves small fraction and ratio equations for one unknown. The solvers read the module-level
' operands q0 to q4 and write the answer as text into the shared sum1. Which formula runs depends
' on two things: the selector argument, and the first of TextBox_equ1 to TextBox_equ5 whose text
' is exactly "?". That box marks the unknown: equ1 solves for q0, equ2 for q1, and so on. If no
' box holds "?", sum1 keeps its previous value. Runtime errors in the solvers are passed to
' error_pro.
Option Strict Off
Option Explicit On
Partial Module mod_common
    ''' <summary>
    ''' Hides the same controls that chemical_group_box3_visible shows, but leaves GroupBox3's title
    ''' unchanged. Lab_9 and Lab_12 are set by neither routine, so they keep whatever visibility
    ''' they already have.
    ''' </summary>
    Private Sub chemical_group_box3_invisible()
        With MainForm.DefInstance
            .tbox_1.Visible = False
            .tbox_2.Visible = False
            .tbox_3.Visible = False
            .TBox_4.Visible = False
            .Tbox_5.Visible = False
            .tbox_6.Visible = False
            .tbox_7.Visible = False
            .tbox_8.Visible = False
            .tbox_9.Visible = False
            .tbox_10.Visible = False
            .tbox_11.Visible = False
            .tbox_12.Visible = False
            .tbox_13.Visible = False
            .tbox_14.Visible = False
            .tbox_15.Visible = False
            .tbox_16.Visible = False
            .tbox_17.Visible = False
            .tbox_18.Visible = False
            .tbox_19.Visible = False
            .tbox_20.Visible = False
            .tbox_21.Visible = False
            .tbox_22.Visible = False
            .tbox_23.Visible = False
            .tbox_24.Visible = False
            .Lab_1.Visible = False
            .Lab_2.Visible = False
            .Lab_3.Visible = False
            .Lab_4.Visible = False
            .Lab_5.Visible = False
            .Lab_6.Visible = False
            .Lab_7.Visible = False
            .Lab_8.Visible = False
            .Lab_10.Visible = False
            .Lab_11.Visible = False
            .Lab_13.Visible = False
            .Lab_14.Visible = False
            .Lab_15.Visible = False
            .Lab_16.Visible = False
            .Lab_17.Visible = False
            .Lab_18.Visible = False
            .Lab_19.Visible = False
            .Lab_20.Visible = False
            .Lab_13.Visible = False
            .Lab_14.Visible = False
            .Lab_15.Visible = False
            .Lab_16.Visible = False
            .Lab_17.Visible = False
            .Lab_18.Visible = False
            .Lab_19.Visible = False
            .Lab_20.Visible = False
            .Lab_21.Visible = False
            .Lab_22.Visible = False
            .Lab_23.Visible = False
            .Lab_24.Visible = False
            .Lab_25.Visible = False
            .Lab_26.Visible = False
            .lab_27.Visible = False
            .lab_28.Visible = False
            .lab_29.Visible = False
            .lab_30.Visible = False
            .lab_31.Visible = False
            .lab_32.Visible = False
            .tbox_id.Visible = False
            .tbox_sd.Visible = False
            .tbox_molw.Visible = False
            .btn_apply1.Visible = False
        End With
    End Sub
    Private Sub chemical_group_box3_visible()
        With MainForm.DefInstance
            ' The title is set on every show, so the group reads as the surface tension panel
            ' whenever these boxes are visible.
            .GroupBox3.Text = "Surface Tension Calculations"
            .tbox_1.Visible = True
            .tbox_2.Visible = True
            .tbox_3.Visible = True
            .TBox_4.Visible = True
            .Tbox_5.Visible = True
            .tbox_6.Visible = True
            .tbox_7.Visible = True
            .tbox_8.Visible = True
            .tbox_9.Visible = True
            .tbox_10.Visible = True
            .tbox_11.Visible = True
            .tbox_12.Visible = True
            .tbox_13.Visible = True
            .tbox_14.Visible = True
            .tbox_15.Visible = True
            .tbox_16.Visible = True
            .tbox_17.Visible = True
            .tbox_18.Visible = True
            .tbox_19.Visible = True
            .tbox_20.Visible = True
            .tbox_21.Visible = True
            .tbox_22.Visible = True
            .tbox_23.Visible = True
            .tbox_24.Visible = True
            .Lab_1.Visible = True
            .Lab_2.Visible = True
            .Lab_3.Visible = True
            .Lab_4.Visible = True
            .Lab_5.Visible = True
            .Lab_6.Visible = True
            .Lab_7.Visible = True
            .Lab_8.Visible = True
            .Lab_10.Visible = True
            .Lab_11.Visible = True
            .Lab_13.Visible = True
            .Lab_14.Visible = True
            .Lab_15.Visible = True
            .Lab_16.Visible = True
            .Lab_17.Visible = True
            .Lab_18.Visible = True
            .Lab_19.Visible = True
            .Lab_20.Visible = True
            .Lab_13.Visible = True
            .Lab_14.Visible = True
            .Lab_15.Visible = True
            .Lab_16.Visible = True
            .Lab_17.Visible = True
            .Lab_18.Visible = True
            .Lab_19.Visible = True
            .Lab_20.Visible = True
            .Lab_21.Visible = True
            .Lab_22.Visible = True
            .Lab_23.Visible = True
            .Lab_24.Visible = True
            .Lab_25.Visible = True
            .Lab_26.Visible = True
            .lab_27.Visible = True
            .lab_28.Visible = True
            .lab_29.Visible = True
            .lab_30.Visible = True
            .lab_31.Visible = True
            .lab_32.Visible = True
            .tbox_id.Visible = True
            .tbox_sd.Visible = True
            .tbox_molw.Visible = True
            .btn_apply1.Visible = True
        End With
    End Sub
    ''' <summary>
    ''' Fills ProgressBar1 on the splash form and then closes that form.
    ''' </summary>
    Public Sub progress1()
        Dim lng_time1 As Integer
        With frmsplash.DefInstance
            .Timer1.Enabled = True
            lng_time1 = 0
            .Timer1.Start()
            .ProgressBar1.Value = 1
            .ProgressBar1.Step = 1
            ' Each pass adds Timer1.Interval to the counter without waiting for a tick, so the
            ' loop runs ceil(600000 / Interval) passes back to back on the calling thread; for
            ' example, Interval 100 gives 6000 passes. PerformStep stops at the bar's Maximum, so
            ' extra passes leave the bar full.
            Do While lng_time1 < 600000
                .ProgressBar1.PerformStep()
                lng_time1 = lng_time1 + .Timer1.Interval
            Loop
            ' The timer is stopped and disabled before Close so it does not keep running once the
            ' splash form is gone.
            .Timer1.Stop()
            .Timer1.Enabled = False
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' The selector chooses the relation: 0 is q0/q1 + q2/q3 = q4, 1 is (q0/q1)·(q2/q3) = q4, 2 is
    ''' q0/q1 − q2/q3 = q4, and 3 is (q0/q1)/(q2/q3) = q4. Each branch rearranges that relation for
    ''' the unknown.
    ''' </summary>
    Public Sub maths_fractions(ByVal intmathfrac As Integer)
        On Error GoTo L0
        With MainForm.DefInstance
            Select Case intmathfrac
                Case 0
                    If .TextBox_equ1.Text = "?" Then
                        ' Solves q0 = q1·(q4 − q2/q3), which is the numerator that makes the sum
                        ' correct.
                        sum1 = CStr(((((q4 * q3) * q1) - (q1 * q2)) / q3))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(q0 / (q4 - q2 / q3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr((((q4 * q3) * q1) - (q0 * q3)) / q1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr(q2 / (q4 - q0 / q1))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        ' Subtracting −q2/q3 adds it; for example, q0=1, q1=2, q2=1, q3=3 gives
                        ' 0.5 + 0.333… = 0.8333….
                        sum1 = CStr(((q0 / q1) - (-q2 / q3)))
                    End If
                Case 1
                    If .TextBox_equ1.Text = "?" Then
                        ' Solves q0 = q4·q1·q3/q2; for example, q4=0.5, q1=2, q3=3, q2=3 gives 1.
                        sum1 = CStr(((q4 * q3) * q1) / q2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(((q0 * q2)) / (q3 * q4))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(((q4 * q3) * q1) / q0)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr(((q0 * q2) / (q1 * q4)))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr(((q0 * q2) / (q3 * q1)))
                    End If
                Case 2
                    If .TextBox_equ1.Text = "?" Then
                        ' Str, unlike the CStr used in the other branches, puts a leading space
                        ' before non-negative results and always writes a period as the decimal
                        ' separator. This branch solves q0 = q1·(q4 + q2/q3).
                        sum1 = (Str(((((q4 * q3) * q1) - (-q1 * q2)) / q3)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(q0 / (q4 + q2 / q3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' Solves q2 = (q0/q1 − q4)·q3; for example, q0=1, q1=2, q4=0.25, q3=4
                        ' gives 1.
                        sum1 = CStr((q0 / q1 - q4) * q3)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr(q2 / (q0 / q1 - q4))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr(((q0 / q1) - (q2 / q3)))
                    End If
                Case 3
                    If .TextBox_equ1.Text = "?" Then
                        ' Solves q0 = q4·q1·q2/q3 for the quotient relation; for example, q4=1.5,
                        ' q1=2, q2=1, q3=1 gives 3.
                        sum1 = CStr(((q4 * q1) * q2) / q3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(((q0 * q3)) / (q2 * q4))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(((q3 * q0)) / (q1 * q4))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr((q4 * q1 * q2) / q0)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr(((q0 * q3)) / (q2 * q1))
                    End If
            End Select
        End With
        ' Leaves before the label so that a successful calculation never runs error_pro.
        Exit Sub
L0:     error_pro()
    End Sub
    Public Sub maths_derivatives(ByVal intmathder As Integer)
        Select Case intmathder
            Case 0

            Case 1

            Case 2

            Case 3

        End Select
    End Sub
    ''' <summary>
    ''' Each selector fixes a relation among q0 to q3, and the "?" box picks which of them to solve
    ''' for. Cases 0 and 5 both solve q0·q3 = q1·q2.
    ''' </summary>
    Public Sub maths_ratios(ByVal intmathder As Integer)
        On Error GoTo L0
        With MainForm.DefInstance
            Select Case intmathder
                Case 0
                    If .TextBox_equ1.Text = "?" Then
                        ' Solves q0 = q1·q2/q3; for example, q1=3, q2=4, q3=6 gives 2.
                        sum1 = CStr((q1 * q2) / q3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(((q3 * q0)) / q2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(((q3 * q0)) / q1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr(((q1 * q2) / q0))
                    End If

                Case 1
                    If .TextBox_equ1.Text = "?" Then
                        ' Case 1 solves q0·q2 = q1², so q1 is the geometric mean of q0 and q2. For
                        ' example, q0=2 and q2=8 give q1=4.
                        sum1 = CStr((q1 ^ 2) / q2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(Math.Sqrt((q2 * q0)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr((q1 ^ 2) / q0)
                    End If
                Case 2
                    If .TextBox_equ1.Text = "?" Then
                        ' Case 2 is the same relation with q2 as the squared term: q0·q1 = q2².
                        sum1 = CStr((q2 ^ 2) / q1)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr((q2 ^ 2) / q0)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(Math.Sqrt((q0 * q1)))
                    End If
                Case 3
                    If .TextBox_equ1.Text = "?" Then
                        ' Case 3 solves q0² + q1² = q2²; for example, q1=4 and q2=5 give q0=3. If
                        ' q1 exceeds q2, Math.Sqrt receives a negative number and returns NaN
                        ' rather than raising an error, so error_pro is not called.
                        sum1 = CStr(Math.Sqrt((q2 ^ 2 - q1 ^ 2)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(Math.Sqrt((q2 ^ 2 - q0 ^ 2)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' In VB, ^ binds tighter than unary minus, so −q1 ^ 2 is −(q1²) and the
                        ' whole expression is q0² + q1²; for example, 3 and 4 give 5.
                        sum1 = CStr(Math.Sqrt((q0 ^ 2 - (-q1 ^ 2))))
                    End If
                Case 4
                    If .TextBox_equ1.Text = "?" Then
                        ' Case 4 solves q1 = q0·√3/2 in either direction; for example, q0=2 gives
                        ' q1 ≈ 1.732.
                        sum1 = CStr(q1 * 2 / Math.Sqrt(3))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(q0 * Math.Sqrt(3) / 2)
                    End If
                Case 5
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = CStr(q2 * q1 / q3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr((q3 * q0) / q2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(q3 * q0 / q1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr(q1 * q2 / q0)
                    End If
                Case 6
                    If .TextBox_equ1.Text = "?" Then
                        ' Case 6 solves (q0 + q1)/q0 = q3/q2, rearranged as q0·q3 = q2·(q0 + q1).
                        ' This gives q0 = q2·q1/(q3 − q2); for example, q1=1, q2=4, q3=6 gives
                        ' q0=2.
                        sum1 = CStr(-q2 * q1 / (q2 - q3))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr((q0 * q3 - q2 * q0) / q2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' q0 − −q1 is q0 + q1; for example, q0=2, q1=1, q3=6 gives q2 = 12/3 = 4.
                        sum1 = CStr(q3 * q0 / (q0 - -q1))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr(q2 * (q0 - -q1) / q0)
                    End If
            End Select
        End With
        ' Returns before the handler so that error_pro runs only when a calculation raises an
        ' error.
        Exit Sub
L0:     error_pro()

    End Sub
End Module
