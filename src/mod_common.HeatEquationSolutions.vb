' Solves one rearranged equation for whichever single quantity the user has marked unknown,
' choosing the equation by number. The caller passes the known values in h_1 to h_5, in the order
' of the form's equation text boxes, and an equation number in heat_ans. The routine then looks
' for the first text box holding "?" and writes the solved value into the shared variable sum1
' instead of returning it, so the caller must read sum1 afterwards. When no equation number
' matches, or no checked box holds "?", sum1 keeps whatever value it had before the call.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Friend Module mod_common


    ''' <summary>
    ''' Each optional h_ parameter defaults to 1, so an equation that uses fewer than five
    ''' quantities can ignore the rest. The h_ slot for the unknown box still receives a value, but
    ''' no branch reads it, because each branch uses only the other slots.
    ''' </summary>
    Public Sub heat_equs_solutions(ByVal heat_ans As Integer, Optional ByVal h_1 As Double = 1, Optional ByVal h_2 As Double = 1, Optional ByVal h_3 As Double = 1, Optional ByVal h_4 As Double = 1, Optional ByVal h_5 As Double = 1)
        ' Any run-time error, such as CDbl on non-numeric text in the branch that reads the boxes
        ' directly, jumps to PROC_ERR. Double division by zero raises no error here: it gives
        ' Infinity or NaN, which is then stored in sum1.
        On Error GoTo PROC_ERR
        ' The text boxes are read only to find which one holds "?". Apart from the branch that
        ' parses the boxes itself, the numbers come from the parameters.
        With MainForm.DefInstance
            ' Several equation numbers share the same algebra and so repeat the same branch body.
            ' The cases are not in numeric order, so search for a number rather than scanning for
            ' it in sequence.
            Select Case heat_ans
                Case 54
                    ' Boxes are tested in order from equ1, and the first "?" decides the branch.
                    ' If a second box also holds "?", it is ignored.
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1 = 1/(1 - h2/h3). With h2=1 and h3=4, h1 = 1/0.75 = 1.333,
                        ' and the next two branches recover h2=1 and h3=4 from it.
                        sum1 = 1 / (1 - h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = -(1 / h_1 - 1) * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = -h_2 / (1 / h_1 - 1)

                    End If
                Case 55
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1 = (h2 - h3)/(h2 - h4). The other branches are rearrangements
                        ' of this for h3 and h4.
                        sum1 = (h_2 - h_3) / (h_2 - h_4)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' For this equation the h2 branch only shows a message, so sum1 is left
                        ' unchanged.
                        MsgBox("h2 value can not be found in this equation")
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = -h_1 * (h_2 - h_4) + h_2
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = -((h_2 - h_3) / h_1) + h_2

                    End If
                Case 56
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If
                Case 57
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1 = 1/(h2/h3 - 1). With h2=3 and h3=1, h1 = 0.5, and the h2
                        ' branch gives (2 + 1)*1 = 3.
                        sum1 = 1 / (h_2 / h_3 - 1)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (1 / h_1 + 1) * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_2 / (1 / h_1 + 1)

                    End If
                Case 58
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1 = (h2 - h3)/(h4 - h2). It mirrors the equation-55 form, with
                        ' the denominator's sign flipped.
                        sum1 = (h_2 - h_3) / (h_4 - h_2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' The equ2 branch shows a message and computes nothing, so sum1 keeps its
                        ' prior value.
                        MsgBox("h1 value can not be found in this equation")
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_2 - h_1 * (h_4 - h_2)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (h_2 - h_3) / h_1 + h_2

                    End If
                Case 59
                    If .TextBox_equ1.Text = "?" Then
                        ' Simple ratio h1 = h2/h3, so h2 = h1*h3 and h3 = h2/h1. The same body
                        ' recurs for many other equation numbers below.
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If
                Case 60
                    If .TextBox_equ1.Text = "?" Then
                        ' Difference h1 = h2 - h3, and each branch isolates one term.
                        sum1 = h_2 - h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 + h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = -h_1 + h_2

                    End If
                Case 61
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 - h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 + h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = -h_1 + h_2

                    End If
                Case 62
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 - h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 + h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = -h_1 + h_2

                    End If
                Case 63
                    If .TextBox_equ1.Text = "?" Then
                        ' Product h1 = h2*h3, and the other two branches divide h1 by the known
                        ' factor.
                        sum1 = h_2 * h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 / h_3

                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / h_2
                    End If
                Case 64
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1 = h2 + h3*h4. Solving for h3 or h4 divides (h1 - h2) by the
                        ' other factor.
                        sum1 = h_2 + h_3 * h_4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 - h_3 * h_4
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = (h_1 - h_2) / h_4
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = (h_1 - h_2) / h_3
                    End If
                Case 65
                    If .TextBox_equ1.Text = "?" Then
                        ' Sum h1 = h2 + h3.
                        sum1 = h_2 + h_3
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 - h_3
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 - h_2

                    End If
                Case 66
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1 = h2*(h3 - h4). With h2=2, h3=5 and h4=1, h1 = 8, and the h4
                        ' branch gives 5 - 8/2 = 1.
                        sum1 = h_2 * (h_3 - h_4)
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 / (h_3 - h_4)
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 / h_2 + h_4
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = -(h_1 / h_2) + h_3
                    End If
                Case 67
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1*h4 = h2*h3, and each branch isolates one of the four.
                        sum1 = h_2 * h_3 / h_4
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 * h_4 / h_3
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 * h_4 / h_2
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = h_2 * h_3 / h_1
                    End If
                Case 68
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1 = h2*h3/h4^2. With h2=2, h3=8 and h4=2, h1 = 4.
                        sum1 = h_2 * h_3 / h_4 ^ 2
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 * h_4 ^ 2 / h_3
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 * h_4 ^ 2 / h_2
                    ElseIf .TextBox_equ4.Text = "?" Then

                        ' Only the positive root is returned. If h2*h3/h1 is negative, Math.Sqrt
                        ' yields NaN rather than raising an error.
                        sum1 = Math.Sqrt(h_2 * h_3 / h_1)
                    End If
                Case 69
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = (h_2 / h_1)

                    End If
                Case 70
                    If .TextBox_equ1.Text = "?" Then

                        ' Relation h1 = h2/(h3*h4*h5). Every branch that solves for a factor in
                        ' the denominator divides h2 by the product of the others.
                        sum1 = h_2 / (h_3 * h_4 * h_5)
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 * h_3 * h_4 * h_5
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_2 / (h_1 * h_4 * h_5)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = h_2 / (h_1 * h_3 * h_5)
                    ElseIf .TextBox_equ5.Text = "?" Then

                        sum1 = h_2 / (h_1 * h_3 * h_4)
                    End If


                Case 71
                    If .TextBox_equ1.Text = "?" Then

                        sum1 = h_2 * h_3 / h_4

                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 * h_4 / h_3
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 * h_4 / h_2
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = h_2 * h_3 / h_1
                    End If
                Case 72
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                Case 73
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                ' Four equation numbers share the relation h1 = h2/(h3*h4).
                Case 74, 246, 277, 282

                    If .TextBox_equ1.Text = "?" Then

                        sum1 = (h_2 / (h_3 * h_4))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (h_1 * h_3 * h_4)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / (h_4 * h_1))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (h_2 / (h_3 * h_1))
                    End If

                Case 75
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                Case 76
                    ' Unlike the other cases, this one ignores the parameters and parses the five
                    ' boxes itself. It keeps the relation equ1*equ3 = equ2*equ4*equ5. Boxes are
                    ' checked in the order equ1, equ3, equ5, equ2, equ4, so that is the order of
                    ' precedence if more than one holds "?".
                    If .TextBox_equ1.Text = "?" Then

                        ' CDbl on empty or non-numeric text raises an error, which sends control
                        ' to PROC_ERR.
                        sum1 = CDbl(.TextBox_equ5.Text) * CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ2.Text) / CDbl(.TextBox_equ3.Text)
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = CDbl(.TextBox_equ5.Text) * CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ2.Text) / CDbl(.TextBox_equ1.Text)
                    ElseIf .TextBox_equ5.Text = "?" Then

                        ' With equ1=6, equ3=4, equ4=2 and equ2=3, equ5 = 24/6 = 4.
                        sum1 = CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text) / (CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ2.Text))
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text) / (CDbl(.TextBox_equ5.Text) * CDbl(.TextBox_equ4.Text))
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text) / (CDbl(.TextBox_equ5.Text) * CDbl(.TextBox_equ2.Text))
                    End If
                Case 77
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                Case 81
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                Case 82
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 / h_3

                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / h_2
                    End If

                Case 84
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 / h_3

                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / h_2
                    End If

                Case 85
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 / h_3

                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / h_2
                    End If
                Case 83
                    If .TextBox_equ1.Text = "?" Then

                        ' Relation h1 = h2*h3*(h5 - h4). It is the same body for equations 83, 87,
                        ' 88, 95 and 96.
                        sum1 = h_2 * h_3 * (h_5 - h_4)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 / (h_3 * (h_5 - h_4))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / (h_2 * (h_5 - h_4))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' With h1=30, h2=2, h3=3 and h5=15, h4 = 15 - 30/6 = 10. The h5 branch
                        ' adds h1/(h2*h3) to h4 instead.
                        sum1 = -h_1 / (h_2 * h_3) + h_5
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = h_1 / (h_2 * h_3) + h_4

                    End If

                Case 87
                    If .TextBox_equ1.Text = "?" Then

                        sum1 = h_2 * h_3 * (h_5 - h_4)
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 / (h_3 * (h_5 - h_4))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / (h_2 * (h_5 - h_4))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = -h_1 / (h_2 * h_3) + h_5
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = h_1 / (h_2 * h_3) + h_4

                    End If

                Case 88
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3 * (h_5 - h_4)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 / (h_3 * (h_5 - h_4))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / (h_2 * (h_5 - h_4))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = -h_1 / (h_2 * h_3) + h_5
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = h_1 / (h_2 * h_3) + h_4

                    End If

                Case 91
                    If .TextBox_equ1.Text = "?" Then

                        ' Relation h1*h5 = h2*h3*h4. Here h5 sits in the denominator, unlike the
                        ' five-factor product above.
                        sum1 = h_2 * h_3 * h_4 / h_5
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_5 / (h_3 * h_4)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 * h_5 / (h_2 * h_4)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = h_1 * h_5 / (h_2 * h_3)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = h_2 * h_3 * h_4 / h_1
                    End If
                Case 89
                    If .TextBox_equ1.Text = "?" Then

                        sum1 = h_2 * h_3 / h_4
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 * h_4 / h_3
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 * h_4 / h_2
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = h_2 * h_3 / h_1
                    End If

                Case 92
                    If .TextBox_equ1.Text = "?" Then

                        sum1 = h_2 * h_3 / h_4
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 * h_4 / h_3
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 * h_4 / h_2
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = h_2 * h_3 / h_1
                    End If

                ' Equations 86, 263 and 265 share h1 = h2*h3*h4.
                Case 86, 263, 265

                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3 * h_4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (h_1 / (h_4 * h_3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_1 / (h_4 * h_2))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (h_1 / (h_2 * h_3))
                    End If


                Case 78
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                Case 100
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                Case 79
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (h_2 / h_3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (h_2 / h_1)

                    End If

                Case 80
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 / h_3

                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / h_2
                    End If

                Case 93
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3 / h_4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_4 / h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 * h_4 / h_2
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = h_2 * h_3 / h_1
                    End If

                Case 94

                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3 / h_4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_1 * h_4 / h_3
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 * h_4 / h_2
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = h_2 * h_3 / h_1
                    End If

                Case 95
                    If .TextBox_equ1.Text = "?" Then

                        sum1 = h_2 * h_3 * (h_5 - h_4)
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 / (h_3 * (h_5 - h_4))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / (h_2 * (h_5 - h_4))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = -h_1 / (h_2 * h_3) + h_5
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = h_1 / (h_2 * h_3) + h_4

                    End If

                Case 96
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = h_2 * h_3 * (h_5 - h_4)
                    ElseIf .TextBox_equ2.Text = "?" Then

                        sum1 = h_1 / (h_3 * (h_5 - h_4))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 / (h_2 * (h_5 - h_4))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = -h_1 / (h_2 * h_3) + h_5
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = h_1 / (h_2 * h_3) + h_4

                    End If

                Case 97

                    If .TextBox_equ1.Text = "?" Then
                        ' Difference h1 = h2 - h3.
                        sum1 = h_2 - h_3
                    ElseIf .TextBox_equ2.Text = "?" Then

                        ' Subtracting the negated h3 is the same as h1 + h3.
                        sum1 = h_1 - (-h_3)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_2 - h_1

                    End If

                Case 98
                    If .TextBox_equ1.Text = "?" Then
                        ' Relation h1*h2 = h3*h4, and each branch divides the opposite product by
                        ' the partner factor.
                        sum1 = h_3 * h_4 / h_2
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = h_3 * h_4 / h_1
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = h_1 * h_2 / h_4
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = h_1 * h_2 / h_3
                    End If

                Case 99
                    If .TextBox_equ1.Text = "?" Then


                        ' Relation h1*h2^h5 = h3*h4^h5. With h2=2, h3=8, h4=4 and h5=2, h1 =
                        ' 8*16/4 = 32. The exponent h5 is not solved for, so a "?" in equ5 leaves
                        ' sum1 unchanged.
                        sum1 = h_3 * h_4 ^ h_5 / h_2 ^ h_5
                    ElseIf .TextBox_equ2.Text = "?" Then

                        ' This takes the h5-th root of h3/h1. With h1=32, h3=8, h4=4 and h5=2, h2
                        ' = 4*0.5 = 2. A negative ratio with a fractional exponent gives NaN.
                        sum1 = h_4 * (h_3 / h_1) ^ (1 / h_5)
                    ElseIf .TextBox_equ3.Text = "?" Then

                        sum1 = h_1 * h_2 ^ h_5 / h_4 ^ h_5
                    ElseIf .TextBox_equ4.Text = "?" Then

                        sum1 = h_2 * (h_1 / h_3) ^ (1 / h_5)
                    End If
                Case 90
                    If .TextBox_equ1.Text = "?" Then
                        ' Subtracting the negated terms makes this 1/h1 = 1/h2 + h3/h4 + 1/h5.
                        ' With h2=2, h3=1, h4=4 and h5=4, the sum is 0.5 + 0.25 + 0.25 = 1, so h1
                        ' = 1.
                        sum1 = 1 / (1 / h_2 - -h_3 / h_4 - -1 / h_5)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = 1 / (1 / h_1 - h_3 / h_4 - 1 / h_5)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' The h3 and h4 branches isolate the h3/h4 term, 1/h1 - 1/h2 - 1/h5, and
                        ' then multiply by h4 or divide h3 by it.
                        sum1 = (1 / h_1 - 1 / h_2 - 1 / h_5) * h_4
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = h_3 / (1 / h_1 - 1 / h_2 - 1 / h_5)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        ' It takes the reciprocal of what remains after removing 1/h2 and h3/h4
                        ' from 1/h1. If that remainder is zero, the result is Infinity.
                        sum1 = 1 / (1 / h_1 - h_3 / h_4 - 1 / h_2)
                    End If

            End Select
        End With

' No Exit Sub comes before this label, so execution reaches it after a normal finish as well as
' after a trapped error.
PROC_ERR:

        ' As a result, error_pro runs on every call, after sum1 has been set or left unchanged.
        Call error_pro()
    End Sub

End Module
