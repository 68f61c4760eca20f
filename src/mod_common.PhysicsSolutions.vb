' Solves one physics formula for whichever of its quantities the user marked as unknown. phyans
' picks the formula by the number ft. Within that case it tests MainForm's TextBox_equ1 to
' TextBox_equ5 in order and solves for the first box whose text is exactly "?". The known values
' come from val0 to val4, where val0 pairs with TextBox_equ1, val1 with TextBox_equ2, and so on;
' any value not passed defaults to 1. Numeric answers go to sum1, while answers with a sign choice
' or two roots are built as text in strans1, so a caller must know which of these two variables a
' case fills. Some formula numbers only call sd3 or sf3, and every path that reaches the end of
' the Select falls into error_handler.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module mod_common

    '-------------------------Physics-------Revised at 22-02-06-----------
    '--all the Formulas have been updated for new approach, i.e. equations with five variables also have been included
    '--in the pre-existed options in DB

    Public Sub phyans(ByVal ft As Integer, Optional ByVal val0 As Double = 1, Optional ByVal val1 As Double = 1, Optional ByVal val2 As Double = 1, Optional ByVal val3 As Double = 1, Optional ByVal val4 As Double = 1, Optional ByVal val5 As Double = 1)

        ' Runtime errors jump to error_handler. Double division by zero and square roots of
        ' negatives raise no error here; they leave Infinity or NaN in sum1 or in the text of
        ' strans1.
        On Error GoTo error_handler


        'phyans specific
        Dim endouble As Double
        Dim endouble1 As Double
        Dim endouble2 As Double


        ' Every "?" test reads the text boxes of the form's default instance, so the user's marks
        ' must be in place before phyans is called. If no box holds "?", no branch runs and sum1
        ' and strans1 keep their old values.
        With MainForm.DefInstance
            '---------physics---- ---------------------------------------

            Select Case ft

                '--------------------------------------------------------------------------------=
                'special relativity
                Case 104
                    'U = sqrt(x^2 + y^2*z^2) --equation.1_op.104

                    If .TextBox_equ1.Text = "?" Then
                        ' Solving for U with x=3, y=2 and z=2 gives sqrt(9 + 4·4) = 5.
                        sum1 = Math.Sqrt(((Val(val1) ^ 2)) + ((((Val(val2)) ^ 2) * (Val(val3) ^ 2))))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This rearranges to x = sqrt(U² - y²z²); with U=5, y=2 and z=2 it gives
                        ' sqrt(25 - 16) = 3. If y²z² exceeds U², sum1 becomes NaN.
                        sum1 = Math.Sqrt(((Val(val0) ^ 2)) - ((((Val(val2)) ^ 2) * (Val(val3) ^ 2))))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes y = sqrt((U² - x²)/z²), so z=0 yields Infinity or NaN
                        ' rather than an error.
                        sum1 = Math.Sqrt(((((Val(val0)) ^ 2) - ((Val(val1)) ^ 2)) / ((Val(val3)) ^ 2)))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This mirrors the branch above with y and z swapped, because they enter
                        ' the formula only through the product y²z².
                        sum1 = Math.Sqrt(((((Val(val0)) ^ 2) - ((Val(val1)) ^ 2)) / ((Val(val2)) ^ 2)))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 105

                    'V = -x * y^2 / 2
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is V = -x·y²/2, with val1 as x and val2 as y.
                        sum1 = (-Val(val1) * (Val(val2)) ^ 2) / 2
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes x = -2V/y².
                        sum1 = (-2 * Val(val0)) / (Val(val2) ^ 2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' The equation y² = -2V/x has roots of opposite sign, so only the
                        ' magnitude is computed and written to strans1 behind a "+ - " prefix;
                        ' sum1 is left untouched. V and x must have opposite signs, or the text
                        ' shows NaN.
                        strans1 = "+ - " & Math.Sqrt((-2 * Val(val0)) / Val(val1))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 106

                    'V = x * sqrt(2*y/z)
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is V = x·sqrt(2y/z); for example, x=3, y=8 and z=4 give
                        ' 3·sqrt(4) = 6.
                        sum1 = Val(val1) * Math.Sqrt((2 * Val(val2) / Val(val3)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / Math.Sqrt((2 * Val(val2) / Val(val3)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' Squaring V/x undoes the root: V=6, x=3 and z=4 give 2²·4/2 = 8.
                        sum1 = (Val(val0) / Val(val1)) ^ 2 * Val(val3) / 2
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = 2y/(V/x)²; V=6, x=3 and y=8 give 16/4 = 4.
                        sum1 = (2 * Val(val2)) / ((Val(val0) / Val(val1)) ^ 2)

                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 107

                    'V = 2*x*sin(y) / z
                    If .TextBox_equ1.Text = "?" Then
                        ' Angles are in radians, because Math.Sin takes the input as it is.
                        sum1 = (2 * Val(val1) * Math.Sin(Val(val2))) / Val(val3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) * Val(val3)) / (2 * Math.Sin(Val(val2)))
                    ElseIf .TextBox_equ3.Text = "?" Then

                        ' To solve for the angle y, it forms sin y = Vz/(2x) and computes arcsin
                        ' as Atan(k/sqrt(1 - k²)); k=0.5 gives Atan(0.577) ≈ 0.5236 rad (30°). For
                        ' |k| > 1 the root is NaN, while k=±1 divides by zero to ±Infinity, whose
                        ' Atan is ±π/2, so that edge still comes out right.
                        Dim k As Double

                        'Sin = x * y/(2*z)
                        k = (Val(val0) * Val(val3)) / (2 * (Val(val1)))
                        'arcsin(k) through atan
                        sum1 = Math.Atan(k / Math.Sqrt(-k * k + 1))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = 2x·sin y / V; V=0 gives Infinity rather than an error.
                        sum1 = (2 * Math.Sin((Val(val2))) * (Val(val1))) / (Val(val0))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 108

                    'V = x * sin(y) / z
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (Val(val1) * Math.Sin(Val(val2))) / Val(val3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes x = V·z/sin y, so an angle whose sine is zero makes the
                        ' result infinite.
                        sum1 = (Val(val0) * Val(val3)) / Math.Sin(Val(val2))
                    ElseIf .TextBox_equ3.Text = "?" Then

                        ' This uses the same arcsin-through-Atan step as case 107 without the
                        ' factor 2, so the angle lies in [-π/2, π/2] and the obtuse angle with the
                        ' same sine is not returned.
                        Dim k As Double

                        'Sin = x * y/z
                        k = (Val(val0) * Val(val3)) / (Val(val1))
                        'arcsin(k) through atan
                        sum1 = Math.Atan(k / Math.Sqrt(-k * k + 1))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = x·sin y / V.
                        sum1 = (Math.Sin((Val(val2))) * (Val(val1))) / (Val(val0))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 109

                    'V = x^2 * sin(2 * y) / z
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = ((Val(val1)) ^ 2 * Math.Sin(2 * Val(val2))) / Val(val3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' Because x appears squared, x = ±sqrt(Vz/sin 2y) goes to strans1 as text
                        ' and sum1 keeps its old value.
                        strans1 = "+ - " & Math.Sqrt((Val(val0) * Val(val3)) / Math.Sin(2 * Val(val2)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' For the angle, only a message is shown; this case changes neither sum1
                        ' nor strans1.
                        MsgBox("The Angle can not be Calculated for in this equation !!")
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = x²·sin(2y)/V, the same numerator as the V branch but
                        ' divided by V instead of z.
                        sum1 = ((Val(val1)) ^ 2 * Math.Sin(2 * Val(val2))) / Val(val0)
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 110

                    'V = x^2 * 2*sin(y)*cos(y) / (2*z)
                    If .TextBox_equ1.Text = "?" Then
                        ' Since 2·sin y·cos y equals sin 2y, this is x²·sin(2y)/(2z), half of case
                        ' 109 for the same inputs; for example, x=2, y=π/4 and z=1 give 4·1/2 = 2.
                        sum1 = ((Val(val1)) ^ 2 * 2 * Math.Sin(Val(val2)) * Math.Cos(Val(val2)) / (2 * Val(val3)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' Here x comes back as the positive root in sum1, unlike case 109, which
                        ' writes both signs as text.
                        sum1 = Math.Sqrt((Val(val0) * 2 * Val(val3)) / (2 * Math.Sin(Val(val2)) * Math.Cos(Val(val2))))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        MsgBox("The Angle can not be Calculated for in this equation !!")
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = x²·sin(2y)/(2V).
                        sum1 = ((Val(val1)) ^ 2 * 2 * Math.Sin(Val(val2)) * Math.Cos(Val(val2)) / (2 * Val(val0)))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 111

                    'V = sqrt(x^2 - 2*y*z)
                    If .TextBox_equ1.Text = "?" Then
                        ' The result carries a sign choice, so it is stored as text in strans1
                        ' behind a "+ -" prefix, which has no trailing space, unlike cases 105 and
                        ' 109.
                        strans1 = "+ -" & Math.Sqrt(((Val(val1)) ^ 2 - 2 * Val(val2) * Val(val3)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        strans1 = "+ -" & Math.Sqrt(((Val(val0)) ^ 2 + 2 * Val(val2) * Val(val3)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' VB gives ^ precedence over unary minus, so -(V)^2 is -(V²) and this
                        ' computes (x² - V²)/(2z); x=5, V=3 and z=2 give (25 - 9)/4 = 4.
                        sum1 = (((-(Val(val0)) ^ 2) + (Val(val1)) ^ 2) / (2 * Val(val3)))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This is the same as the branch above, except that the divisor is taken
                        ' from y instead of z.
                        sum1 = (((-(Val(val0)) ^ 2) + (Val(val1)) ^ 2) / (2 * Val(val2)))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 112

                    'r = x*y*sin(z) - s*(y^2)/2
                    If .TextBox_equ1.Text = "?" Then
                        ' Here val1 is x, val2 is y, val3 is z and val4 is s; the s·y²/2 term is
                        ' subtracted after the sine product.
                        sum1 = (Val(val1) * Val(val2) * Math.Sin(Val(val3)) - (Val(val4) * ((Val(val2)) ^ 2)) / 2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes x = (r + s·y²/2)/(y·sin z).
                        sum1 = (Val(val0) + ((Val(val4) * ((Val(val2)) ^ 2)) / 2)) / (Val(val2) * Math.Sin(Val(val3)))
                    ElseIf .TextBox_equ3.Text = "?" Then

                        ' Solving for y gives the quadratic -(s/2)·y² + (x·sin z)·y - r = 0, so a
                        ' = -s/2, b = x·sin z and c = -r.
                        Dim ss, c, d As Double

                        ' The discriminant b² - 4ac reduces to b² - 2sr. A negative value makes ss
                        ' NaN and both roots print as NaN; this case shows no message for that,
                        ' unlike case 116.
                        ss = Math.Sqrt((Val(val1) * Math.Sin(Val(val3))) ^ 2 - 4 * (-Val(val4) * -Val(val0) / 2))

                        ' The denominator is 2a = -s; with b=3, s=2 and r=2 the discriminant is 9
                        ' - 8 = 1, so c = (-3 + 1)/(-2) = 1.
                        c = (-(Val(val1) * Math.Sin(Val(val3))) + ss) / (2 * (Val(val4) * -1 / 2))

                        ' The other root is d = (-3 - 1)/(-2) = 2 for the same numbers; s=0 makes
                        ' both divisions Infinity or NaN.
                        d = (-(Val(val1) * Math.Sin(Val(val3))) - ss) / (2 * (Val(val4) * -1 / 2))

                        ' Both roots are joined into text, which goes to strans1, not sum1.
                        strans1 = c & " or " & d
                    ' To solve for z, it forms sin z = (s·y²/2 + r)/(x·y) and takes arcsin through
                    ' Atan, as in case 107.
                    ElseIf .TextBox_equ4.Text = "?" Then
                        'through trignometery

                        Dim c As Double

                        c = ((Val(val4) * (Val(val2) ^ 2) / 2) + (Val(val0))) / (Val(val1) * Val(val2))
                        sum1 = Math.Atan(c / Math.Sqrt(-c * c + 1))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        ' This computes s = 2(x·y·sin z - r)/y²; for example, x=1, y=2, sin z=1
                        ' and r=0 give s = 2·2/4 = 1.
                        sum1 = 2 * ((-Val(val0) + Val(val1) * Val(val2) * Math.Sin(Val(val3))) / (Val(val2) ^ 2))

                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 113

                    'R = x * y * cos(z) cartesian method
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is R = x·y·cos z, with the angle in radians.
                        sum1 = (Val(val1) * Val(val2) * Math.Cos(Val(val3)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) / (Val(val2) * Math.Cos(Val(val3))))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (Val(val0) / (Val(val1) * Math.Cos(Val(val3))))
                    ElseIf .TextBox_equ4.Text = "?" Then

                        ' To solve for z, it uses arccos(k) = π/2 - arcsin(k), where 2·Atan(1) is
                        ' π/2 and arcsin again goes through Atan. For example, k=0.5 gives -π/6 +
                        ' π/2 = π/3 (60°), and the result lies in [0, π].
                        Dim k As Double
                        k = (Val(val0) / (Val(val1) * Val(val2)))
                        sum1 = Math.Atan(-k / Math.Sqrt(-k * k + 1)) + 2 * Math.Atan(1)
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 114

                    'x = y-((-z)*w)
                    If .TextBox_equ1.Text = "?" Then
                        ' Subtracting (-z)·w is the same as adding z·w, so x = y + z·w; y=2, z=3
                        ' and w=4 give 14.
                        sum1 = Val(val1) - (-(Val(val2)) * Val(val3))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) - Val(val2) * Val(val3)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes z = (x - y)/w, so w=0 gives Infinity or NaN.
                        sum1 = (Val(val0) - Val(val1)) / Val(val3)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (Val(val0) - Val(val1)) / Val(val2)
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 115

                    'v = sqrt(x^2 - (-2*y*z))
                    If .TextBox_equ1.Text = "?" Then
                        ' The double negative makes this sqrt(x² + 2yz); x=3, y=2 and z=4 give
                        ' sqrt(9 + 16) = 5.
                        sum1 = Math.Sqrt((Val(val1) ^ 2 - (-2 * Val(val2) * Val(val3))))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes x = sqrt(v² - 2yz); v=5, y=2 and z=4 give 3.
                        sum1 = Math.Sqrt((Val(val0) ^ 2 - 2 * Val(val2) * Val(val3)))
                    ElseIf .TextBox_equ3.Text = "?" Then

                        ' This computes y = (v² - x²)/(2z); v=5, x=3 and z=4 give 16/8 = 2.
                        sum1 = (((Val(val0) ^ 2) - (Val(val1) ^ 2)) / (2 * Val(val3)))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (((Val(val0) ^ 2) - (Val(val1) ^ 2)) / (2 * Val(val2)))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 116

                    'x = y * z - (-0.5 * w * z^2)
                    If .TextBox_equ1.Text = "?" Then
                        ' With val1 as y, val2 as w and val3 as z, this is x = y·z + w·z²/2; y=1,
                        ' w=2 and z=2 give 2 + 4 = 6.
                        sum1 = (Val(val1) * Val(val3) - (-0.5 * Val(val2) * (Val(val3) ^ 2)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes y = (x - w·z²/2)/z.
                        sum1 = ((Val(val0) - ((0.5) * Val(val2) * (Val(val3) ^ 2))) / Val(val3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes w = (x - y·z)/(z²/2).
                        sum1 = (Val(val0) - Val(val1) * (Val(val3))) / ((0.5) * (Val(val3) ^ 2))
                    ElseIf .TextBox_equ4.Text = "?" Then


                        ' Solving for z gives (w/2)·z² + y·z - x = 0, whose discriminant y² -
                        ' 4(w/2)(-x) is written here as y² + 2w·x; for x=6, y=1 and w=2 it is 1 +
                        ' 24 = 25.
                        endouble = ((Val(val1) ^ 2) - (2 * Val(val2)) * -(Val(val0)))
                        ' A negative discriminant has no real roots, so a message is shown and the
                        ' sub exits here, which also skips the error_pro call at the end.
                        If endouble < 0 Then
                            MsgBox("Error ! Solution cannot be found, (Deta <0)", _
                            MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Physics")
                            Exit Sub
                        End If

                        ' Dividing by w is the same as dividing by 2a, since a = w/2; with the
                        ' numbers above, (-1 - 5)/2 = -3.
                        endouble1 = ((-Val(val1) - Math.Sqrt(endouble)) / (1 * Val(val2)))
                        ' Subtracting the negated root adds it: (-1 + 5)/2 = 2, and both 2 and -3
                        ' give x = 6 back. If w=0, both roots divide by zero.
                        endouble2 = ((-Val(val1) - -Math.Sqrt(endouble)) / (1 * Val(val2)))

                        ' The two roots joined with " or " are text, so they go to strans1.
                        strans1 = endouble1 & " or " & endouble2
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 117

                    'Define S-DIP-3
                    Call sd3(CInt(q0), CInt(q1), CInt(q2), 1, 1, 1)
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 118

                    'Find S-DIP-3
                    Call sf3(CInt(q0), CInt(q1), CInt(q2), 1, 1, 1)
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 119

                    'v = x ^ 2 / y
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = Val(val1) ^ 2 / Val(val2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Math.Sqrt(Val(val0) * Val(val2))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = Val(val1) ^ 2 / Val(val0)
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 120

                    'x = y * z ^ 2 / 2
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = (0.5) * (Val(val1) * ((Val(val2)) ^ 2))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / ((0.5) * ((Val(val2)) ^ 2))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = Math.Sqrt(Val(val0) / ((0.5) * Val(val1)))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 121

                    'x = y * z * w
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = Val(val1) * Val(val2) * Val(val3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / (Val(val2) * Val(val3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = Val(val0) / (Val(val1) * Val(val3))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = Val(val0) / (Val(val1) * Val(val2))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 122

                    ' Formula numbers 122 to 124 make this same call with every argument 1 and
                    ' compute nothing here.
                    Call sf3(1, 1, 1, 1, 1, 1)

                Case 123

                    Call sf3(1, 1, 1, 1, 1, 1)

                Case 124

                    Call sf3(1, 1, 1, 1, 1, 1)

                ' Cases 125 and 127 are identical: v = x·y·z/w², with val1 to val4 as x, y, z and
                ' w.
                Case 125

                    'Heat and ideal gases

                    'version a
                    'Find R
                    'v = x * y * z/w^2
                    If .TextBox_equ1.Text = "?" Then
                        ' For example, x=2, y=3, z=4 and w=2 give 24/4 = 6.
                        sum1 = (Val(val2) * Val(val1) * Val(val3)) / (Val(val4) ^ 2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' Each of x, y and z is found as v·w² divided by the other two.
                        sum1 = (Val(val0) * Val(val4) ^ 2) / (Val(val2) * Val(val3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4) ^ 2) / (Val(val1) * Val(val3))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4) ^ 2) / (Val(val2) * Val(val1))
                    ' Solving for w takes the positive root sqrt(x·y·z/v); with the numbers above
                    ' this is sqrt(24/6) = 2.
                    ElseIf .TextBox_equ5.Text = "?" Then
                        'fid alpha
                        'T = sqrt(y * x * z/PV)
                        sum1 = Math.Sqrt(((Val(val1) * Val(val2) * Val(val3)) / (Val(val0))))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 126

                    'version b
                    'Find R
                    'v = x * y^2
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is v = x·y², and y comes back below as the positive root
                        ' sqrt(v/x).
                        sum1 = Val(val1) * Val(val2) ^ 2
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / (Val(val2) ^ 2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = Math.Sqrt(Val(val0) / Val(val1))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 127

                    'version c
                    'Find R
                    'v = x * y * z/w^2
                    If .TextBox_equ1.Text = "?" Then
                        ' The solving here is the same as in case 125.
                        sum1 = (Val(val2) * Val(val1) * Val(val3)) / (Val(val4) ^ 2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4) ^ 2) / (Val(val2) * Val(val3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4) ^ 2) / (Val(val1) * Val(val3))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4) ^ 2) / (Val(val2) * Val(val1))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        'fid alpha
                        'T = sqrt(y * x * z /PV)
                        sum1 = Math.Sqrt(((Val(val1) * Val(val2) * Val(val3)) / (Val(val0))))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 128

                    'version d
                    'Find R
                    'v = x * y/z^2
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is v = x·y/z², and z comes back below as sqrt(x·y/v).
                        sum1 = (Val(val2) * Val(val1)) / (Val(val3) ^ 2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) * Val(val3) ^ 2) / Val(val2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (Val(val0) * Val(val3) ^ 2) / Val(val1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = Math.Sqrt(Val(val1) * Val(val2) / Val(val0))
                    End If
                    '----------------------------------------------------------

                Case 129, 273
                    'equation.3_op.129

                    'version 3
                    'Find R
                    'v = x * y * z/w
                    If .TextBox_equ1.Text = "?" Then
                        ' Formula numbers 129 and 273 share this branch: v = x·y·z/w has no
                        ' square, so the last branch gives w = x·y·z/v without a root.
                        sum1 = (Val(val2) * Val(val1) * Val(val3)) / Val(val4)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4)) / (Val(val2) * Val(val3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4)) / (Val(val1) * Val(val3))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4)) / (Val(val2) * Val(val1))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        'fid alpha
                        'T = y * x * z /PV
                        sum1 = (Val(val1) * Val(val2) * Val(val3)) / (Val(val0))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 130

                    ' Calling a Sub without the Call keyword behaves the same as the Call
                    ' statements in the other cases.
                    sd3(1, 1, 1, 1, 1, 1)

                Case 131

                    ' Formula numbers 118, 122 to 124, 131 and 139 reach sf3; all of them except
                    ' 118 pass every argument as 1.
                    Call sf3(1, 1, 1, 1, 1, 1)

                    '----------------------------------------------------------
                Case 132

                    '1/x = 1/y + 1/z
                    If .TextBox_equ1.Text = "?" Then
                        ' Subtracting -1/z adds it, so x = 1/(1/y + 1/z); y=3 and z=6 give 1/0.5 =
                        ' 2.
                        sum1 = 1 / ((1 / Val(val1)) - (-1 / Val(val2)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes y = 1/(1/x - 1/z); x=2 and z=6 give 1/(1/3) = 3, while x
                        ' equal to z divides by zero.
                        sum1 = 1 / ((1 / Val(val0)) - (1 / Val(val2)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = 1 / ((1 / Val(val0)) - (1 / Val(val1)))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 133

                    '1/x = (y - 1) * (1/z + 1/w)
                    If .TextBox_equ1.Text = "?" Then
                        ' This computes x = 1/((y - 1)(1/z + 1/w)); y=1.5 and z=w=20 give
                        ' 1/(0.5·0.1) = 20.
                        sum1 = 1 / ((Val(val1) - 1) * ((1 / Val(val2)) - (-1 / Val(val3))))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes y = 1 + 1/(x·(1/z + 1/w)), since subtracting a negative
                        ' adds it; x=20 and z=w=20 give 1 + 1/2 = 1.5.
                        sum1 = 1 - (-1 / (Val(val0) * ((1 / Val(val2)) - (-1 / Val(val3)))))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes z = 1/(1/(x(y - 1)) - 1/w); y=1 makes the inner term
                        ' infinite and the result 0.
                        sum1 = 1 / ((1 / (Val(val0) * (Val(val1) - 1))) - (1 / Val(val3)))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = 1 / ((1 / (Val(val0) * (Val(val1) - 1))) - (1 / Val(val2)))
                    End If


                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 134

                    ' This makes the same sd3 call with every argument 1 as cases 130, 135, 137
                    ' and 151.
                    Call sd3(1, 1, 1, 1, 1, 1)

                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 135

                    Call sd3(1, 1, 1, 1, 1, 1)

                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 136

                    'X = y/z + 1
                    If .TextBox_equ1.Text = "?" Then
                        ' The -(-1) adds 1, so X = y/z + 1; y=6 and z=3 give 3.
                        sum1 = (Val(val1) / Val(val2)) - (-1)

                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes y = (X - 1)·z; X=3 and z=3 give 6.
                        sum1 = (Val(val0) - 1) * Val(val2)

                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes z = y/(X - 1), so X=1 divides by zero.
                        sum1 = Val(val1) / (Val(val0) - 1)

                    End If

                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 137

                    Call sd3(1, 1, 1, 1, 1, 1)

                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 138

                    'Find Kb
                    'v = x * y/ (z*w)
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is v = x·y/(z·w), with val1 to val4 as x, y, z and w; x=6,
                        ' y=4, z=2 and w=3 give 4.
                        sum1 = (Val(val2) * Val(val1)) / (Val(val3) * Val(val4))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4) * Val(val3)) / (Val(val2))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (Val(val0) * Val(val4) * Val(val3)) / (Val(val1))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = x·y/(w·v); with the numbers above, 24/12 = 2.
                        sum1 = (Val(val1) * Val(val2)) / (Val(val4) * Val(val0))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = (Val(val1) * Val(val2)) / (Val(val3) * Val(val0))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 139

                    ' Like case 131, this only calls sf3 with every argument 1.
                    Call sf3(1, 1, 1, 1, 1, 1)

                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 140

                    '1/x = 1/y + 1/z
                    If .TextBox_equ1.Text = "?" Then
                        ' This is the same parallel-combination formula as case 132.
                        sum1 = 1 / ((1 / Val(val1)) - (-1 / Val(val2)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = 1 / ((1 / Val(val0)) - (1 / Val(val2)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = 1 / ((1 / Val(val0)) - (1 / Val(val1)))
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 141

                    'Find Eo
                    'Intercept = -y/2
                    If .TextBox_equ1.Text = "?" Then
                        ' Intercept = -y/2 and y = -2·intercept are exact inverses; y=4 gives -2.
                        sum1 = -(Val(val1)) / 2
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = -2 * Val(val0)
                    End If
                    '----------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 142

                    'Find lamba
                    'x = y * (sin(z) / sin(w))
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is x = y·sin z/sin w, with angles in radians; sin w = 0
                        ' makes the result infinite.
                        sum1 = Val(val1) * (Math.Sin(Val(val2)) / Math.Sin(Val(val3)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) * (Math.Sin(Val(val3)) / Math.Sin(Val(val2)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        Dim k As Double
                        ' This forms sin z = x·sin w/y and takes arcsin through Atan, so z comes
                        ' back in [-π/2, π/2].
                        k = (Val(val0) / Val(val1)) * Math.Sin(Val(val3))
                        'arcsin(k) through atan
                        sum1 = Math.Atan(k / Math.Sqrt(-k * k + 1))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        Dim k As Double
                        ' This forms sin w = y·sin z/x, mirroring the branch above.
                        k = (Val(val1) * Math.Sin(Val(val2))) / Val(val0)
                        'arcsin(k) through atan
                        sum1 = Math.Atan(k / Math.Sqrt(-k * k + 1))
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 143
                    'Find lamba
                    'v = 2*pi* sqrt( x / y)
                    If .TextBox_equ1.Text = "?" Then
                        ' Cases 143, 146 and 150 solve the same v = 2π·sqrt(x/y); x=4 and y=1 give
                        ' 4π ≈ 12.57.
                        sum1 = 2 * pi * (Val(val1) / Val(val2)) ^ 0.5
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes x = (v/2π)²·y; v=4π and y=1 give 4.
                        sum1 = ((Val(val0) / (2 * pi)) ^ 2) * Val(val2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes y = x·(2π/v)²; v=4π and x=4 give 1.
                        sum1 = (Val(val1)) * ((2 * pi) / Val(val0)) ^ 2
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 144
                    'Find lamba
                    'tan(v) = x*y^2 / z
                    If .TextBox_equ1.Text = "?" Then
                        ' Atan returns the angle in (-π/2, π/2); x=1, y=1 and z=1 give π/4.
                        sum1 = Math.Atan((Val(val1) * Val(val2) ^ 2) / Val(val3))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes x = tan v·z/y².
                        sum1 = (Math.Tan(Val(val0)) * Val(val3)) / (Val(val2) ^ 2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This returns y as the positive root sqrt(tan v·z/x).
                        sum1 = Math.Sqrt((Math.Tan(Val(val0)) * Val(val3)) / Val(val1))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = x·y²/tan v, so v=0 makes tan v zero and the result
                        ' infinite.
                        sum1 = (Val(val1) * Val(val2) ^ 2) / Math.Tan(Val(val0))
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 145
                    'Find lamba
                    'tan(v) = x / y
                    If .TextBox_equ1.Text = "?" Then
                        ' Dividing before Atan drops the signs of the parts, so x=-1 and y=-1 give
                        ' π/4, the same as x=1 and y=1.
                        sum1 = Math.Atan(Val(val1) / Val(val2))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Math.Tan(Val(val0)) * Val(val2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes y = x/tan v.
                        sum1 = Val(val1) / Math.Tan(Val(val0))
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 146
                    'Find lamba
                    'v = 2pi*sqrt(x/y)
                    If .TextBox_equ1.Text = "?" Then
                        ' This is the same formula as case 143.
                        sum1 = 2 * pi * (Val(val1) / Val(val2)) ^ 0.5
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = ((Val(val0) / (2 * pi)) ^ 2) * Val(val2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This equals case 143's y branch, written as x·(2π)²/v².
                        sum1 = (Val(val1) * (2 * pi) ^ 2) / (Val(val0) ^ 2)
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 147
                    'Find lamba
                    'v = x * sqrt(y/z)
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is v = x·sqrt(y/z); x=2, y=9 and z=1 give 6.
                        sum1 = (Val(val1) * (Val(val2) / Val(val3)) ^ 0.5)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / ((Val(val2) / Val(val3)) ^ 0.5)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes y = (v/x)²·z; v=6, x=2 and z=1 give 9.
                        sum1 = (Val(val0) / Val(val1)) ^ 2 * Val(val3)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes z = y·x²/v²; the same numbers give 9·4/36 = 1.
                        sum1 = Val(val2) * ((Val(val1) ^ 2) / (Val(val0) ^ 2))
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 148

                    'Hyperbolic
                    'find x
                    'x = sqr((y/z) * (a^2 - b^2))
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is x = sqrt((y/z)(a² - b²)), with val1 to val4 as y, z, a
                        ' and b; y=2, z=1, a=3 and b=1 give sqrt(16) = 4, and b larger than a in
                        ' size gives NaN.
                        sum1 = ((Val(val1) / Val(val2)) * (Val(val3) ^ 2 - Val(val4) ^ 2)) ^ 0.5
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes y = x²z/(a² - b²), so a and b of equal size divide by
                        ' zero.
                        sum1 = ((Val(val0) ^ 2 * Val(val2)) / (Val(val3) ^ 2 - Val(val4) ^ 2))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = (Val(val1) * (Val(val3) ^ 2 - Val(val4) ^ 2)) / Val(val0) ^ 2
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This computes a = sqrt(x²z/y + b²); x=4, z=1, y=2 and b=1 give sqrt(9) =
                        ' 3.
                        sum1 = Math.Sqrt(((Val(val0) ^ 2 * Val(val2) / Val(val1)) - (-(Val(val4) ^ 2))))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        ' This computes b = sqrt(a² - x²z/y), written as minus one times the
                        ' reversed difference; the same numbers give sqrt(9 - 8) = 1.
                        sum1 = Math.Sqrt(-1 * (((Val(val0) ^ 2 * Val(val2)) / Val(val1)) - ((Val(val3) ^ 2))))
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 149
                    'Coefficient of Friction
                    'find miu_k
                    'y= x*z(a^2/2b)
                    If .TextBox_equ1.Text = "?" Then
                        ' The formula is y = x·z·a²/(2b), with val1 to val4 as x, z, a and b; x=2,
                        ' z=3, a=2 and b=3 give 6·4/6 = 4.
                        sum1 = (Val(val1) * Val(val2)) * ((Val(val3) ^ 2) / (2 * Val(val4)))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) / (Val(val2) * (Val(val3) ^ 2 / (2 * Val(val4)))))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = Val(val0) / ((Val(val1)) * (Val(val3) ^ 2 / (2 * Val(val4))))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' This returns a as the positive root sqrt(2y·b/(x·z)); y=4, b=3, x=2 and
                        ' z=3 give sqrt(24/6) = 2.
                        sum1 = (((2 * Val(val0) * Val(val4)) / (Val(val1) * Val(val2)))) ^ 0.5
                    ElseIf .TextBox_equ5.Text = "?" Then
                        ' This computes b = x·z·a²/(2y); the same numbers give 24/8 = 3.
                        sum1 = (Val(val1) * Val(val2) * (Val(val3) ^ 2)) / (2 * Val(val0))
                    End If
                    '------------------------------------------------------------------------------

                Case 150
                    'Find lamba
                    'v = 2pi* sqrt(x / y)
                    If .TextBox_equ1.Text = "?" Then
                        ' This is the same formula as cases 143 and 146.
                        sum1 = 2 * pi * ((Val(val1) / Val(val2)) ^ 0.5)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = ((Val(val0) / (2 * pi)) ^ 2) * Val(val2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = ((Val(val1) * (2 * pi) ^ 2) / Val(val0) ^ 2)
                    End If

                ' Nothing is solved here; like cases 130, 134, 135 and 137, this only calls sd3
                ' with every argument 1.
                Case 151

                    Call sd3(1, 1, 1, 1, 1, 1)


                    '----------------------------------------------------------
                Case 152

                    'diffraction grating
                    'n = 1/x
                    If .TextBox_equ1.Text = "?" Then

                        ' The formula n = 1/x works the same in both directions; x=0 gives
                        ' Infinity rather than an error.
                        sum1 = 1 / Val(val1)

                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = 1 / Val(val0)

                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 153
                    'diffraction grating
                    'photons
                    'v = 2pi*y 
                    If .TextBox_equ1.Text = "?" Then


                        ' The formula is v = 2π·y; y=1 gives about 6.283.
                        sum1 = 2 * pi * Val(val1)

                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / (2 * pi)

                    End If
                    '------------------------------------------------------------------------------

                Case 154
                    'Find lamba
                    'v = sqrt( x / y)
                    If .TextBox_equ1.Text = "?" Then


                        ' The formula is v = sqrt(x/y); x=8 and y=2 give 2.
                        sum1 = ((Val(val1) / Val(val2)) ^ 0.5)

                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' This computes x = v²·y; v=2 and y=2 give 8.
                        sum1 = (Val(val0) ^ 2) * Val(val2)

                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This computes y = x/v².
                        sum1 = (Val(val1)) / (Val(val0) ^ 2)

                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 155
                    'v = x * y^2 * z
                    If .TextBox_equ1.Text = "?" Then


                        ' The formula is v = x·y²·z; x=2, y=3 and z=1 give 18.
                        sum1 = (Val(val1) * Val(val2) ^ 2) * Val(val3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / ((Val(val2) ^ 2 * Val(val3)))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This returns y as the positive root sqrt(v/(x·z)); v=18, x=2 and z=1
                        ' give 3.
                        sum1 = Math.Sqrt((Val(val0) / ((Val(val1) * Val(val3)))))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = Val(val0) / ((Val(val1) * Val(val2) ^ 2))
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 156
                    'v = x * y^2 / z
                    If .TextBox_equ1.Text = "?" Then


                        ' The formula is v = x·y²/z.
                        sum1 = (Val(val1) * Val(val2) ^ 2) / Val(val3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = (Val(val0) * Val(val3)) / Val(val2) ^ 2
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' This returns only the positive root y = sqrt(v·z/x).
                        sum1 = (Math.Sqrt(Val(val0) * Val(val3) / Val(val1)))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = (Val(val1) * Val(val2) ^ 2) / Val(val0)
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 157
                    'v = 2pi*x*y
                    If .TextBox_equ1.Text = "?" Then


                        ' The formula is v = 2π·x·y; each inverse branch divides v by 2π and the
                        ' other factor.
                        sum1 = 2 * pi * Val(val1) * Val(val2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / (2 * pi * Val(val2))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = Val(val0) / (2 * pi * Val(val1))
                    End If
                    '------------------------------------------------------------------------------

                    '--------------------------------------------------------------------------------=
                Case 158
                    'v = 2pi*x
                    If .TextBox_equ1.Text = "?" Then


                        ' The formula v = 2π·x is the same pair as in case 153.
                        sum1 = 2 * pi * Val(val1)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = Val(val0) / (2 * pi)

                    End If
                    '------------------------------------------------------------------------------

            End Select

        End With

' The Select ends directly at this label, so error_pro runs after every call that reaches the end,
' not only after a runtime error; only case 116's early exit skips it.
error_handler:
        error_pro()
    End Sub

End Module
