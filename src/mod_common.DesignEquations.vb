' Evaluates one of a fixed set of design formulas, chosen by the integer code passed in, and
' leaves the answer in the shared variable sum1. The inputs are the values q0 to q6, which are
' declared outside this routine. The quantity to solve for is marked by the exact text "?" in one
' of the main form's equation text boxes. Most cases solve only when the first box holds "?";
' otherwise they show a message and set sum1 to 0. A few cases rearrange the same formula for
' whichever box holds "?", and then read q0 as the known value of the first box, so the q values
' and the "?" must be in place before the call.
Imports System.Math

Partial Module mod_common

    ''' <summary>
    ''' designft selects the formula. There is no Case Else, so a code with no case, such as 359,
    ''' 360 or 376, leaves sum1 unchanged and goes straight on to error_pro.
    ''' </summary>
    Sub design_equ(ByVal designft As Integer)

        ' A runtime error in any case jumps directly to L0 and skips the rest of that case, so
        ' sum1 keeps whatever value it held before the failing statement.
        On Error GoTo L0

        ' a, b, c and d hold intermediate terms for only two cases: b for case 363, and a, c and d
        ' for case 395.
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim d As Double

        ' Each case reads the Text of the form's default instance boxes and compares it with "?"
        ' exactly, so " ?", "?? " or an empty box does not select a branch.
        With MainForm.DefInstance

            ' The cases are not in numeric order (400 sits between 392 and 393, and the 350s
            ' follow 399). Select Case matches by value, so this order has no effect, and each
            ' code appears in only one case.
            Select Case designft


                ' b is computed before the box check, so its divisions run even when the message
                ' path is taken. Worked example with q1 = 2, q2 = 1, q3 = 2, q4 = 1: 4 - 1 = 3;
                ' the numerator is 8 - 2 = 6; the inner denominator is 4 * (2 / pi^2) - 1 = 0.8106
                ' - 1 = -0.1894; 6 / -0.1894 = -31.67; so b = 3 - 31.67 = -28.67.
                Case 363 '*******************************************************************************

                    '' For equation
                    '' T= (q1)^2-1+((2*(q1)^2-q2*q3)/((q1)^2*(2*q2/(PI*q4)^2)-1)), solved for t
                    b = Pow(q1, 2.0#) - 1.0# + (2.0# * Pow(q1, 2.0#) - q2 * q3) / (Pow(q1, 2.0#) * (2.0# * q2 / Pow(pi * q4, 2.0#)) - 1.0#)
                    If (.TextBox_equ1.Text = "?") Then
                        ' The value of the equation above, b. A zero inner denominator gives
                        ' Infinity, not an error.
                        sum1 = CDbl(b)

                    Else
                        ' Single-answer cases end this way: a message naming the only solvable
                        ' quantity, then sum1 = 0. The caller therefore gets 0 both here and when
                        ' a formula really evaluates to zero.
                        MsgBox("Only e is solved for in this equation ")
                        sum1 = 0
                    End If


                Case 379 '*******************************************************************************

                    '''' For equation
                    'sn = so(1000 / bsk) , solved for so
                    If (.TextBox_equ1.Text = "?") Then
                        ' Example: q1 = 5 and q2 = 250 give 5 * 1000 / 250 = 20. With q2 = 0 the
                        ' division is a floating-point division, so the result is Infinity (or NaN
                        ' if q1 is also 0), and no error is raised.
                        sum1 = CDbl(q1 * 1000 / q2)
                    Else
                        MsgBox("Only Sno is solved for in this equation ")
                        sum1 = 0
                    End If


                Case 380 '*******************************************************************************

                    '' For equation
                    ''T=qv/(20*qn + q) , solved for t
                    If (.TextBox_equ1.Text = "?") Then
                        ' Example: q1 = 10, q2 = 3 and q3 = 2 give 30 / (40 + 10) = 0.6. The
                        ' denominator becomes zero when q1 equals -20 * q3.
                        sum1 = CDbl(q1 * q2 / (20 * q3 + q1))
                    Else
                        MsgBox("Only t is solved for in this equation ")
                        sum1 = 0
                    End If

                Case 381 '*******************************************************************************

                    '' For equation
                    ''r=2*Sqr(2*qz*q-q^2), solved for r
                    If (.TextBox_equ1.Text = "?") Then
                        ' Pow with exponent 0.5 is a square root. The radicand is q2 * (2 * q1 -
                        ' q2), which is negative, giving NaN, when q2 is larger than 2 * q1 for
                        ' positive values. Example: q1 = 5, q2 = 2 gives 20 - 4 = 16, root 4,
                        ' result 8.
                        sum1 = CDbl(2 * Pow((2 * q1 * q2 - q2 ^ 2), 0.5))
                    Else
                        MsgBox("Only w is solved for in this equation ")
                        sum1 = 0
                    End If

                Case 382 '*******************************************************************************

                    '' For equation
                    ''Ud = Pow(q1)^2 *Z2(1-z1)/18*Z*Z0 , solved for Ud

                    If (.TextBox_equ1.Text = "?") Then
                        ' q1 enters squared, so its sign is lost, and the sign of the result
                        ' follows q2 * (q3 - q4) / q5. Example: q1 = 3, q2 = 2, q3 = 5, q4 = 2, q5
                        ' = 1 gives 9 * 2 * 3 / 18 = 3.
                        sum1 = Pow(q1, 2) * q2 * (q3 - q4) / (18 * q5)
                    Else
                        MsgBox("Only Ud is solved for in this equation ")
                        sum1 = 0
                    End If

                Case 383 '*******************************************************************************

                    '' For equation
                    ''Z2(and Z1)  = (P1-P2)*e/(2*r*pi*H) + P1 - e/(2*r*pi*H) , solved for Z1
                    If (.TextBox_equ1.Text = "?") Then
                        ' The result moves from q2 toward q1 by the fraction q3 / q4. Example: q1
                        ' = 10, q2 = 4, q3 = 1, q4 = 3 gives 6 / 3 + 4 = 6. A q4 of 0 gives
                        ' Infinity or NaN.
                        sum1 = CDbl((q1 - q2) * q3 / q4 + q2)
                    Else
                        MsgBox("Only z2 is solved for in this equation")
                        sum1 = 0
                    End If
                Case 384 '*******************************************************************************

                    '' For equation
                    ''1/hc = 1/h + RCg/Z  , solved for hco
                    If (.TextBox_equ1.Text = "?") Then
                        ' The two reciprocal terms 1 / q1 and q2 / (q3 * q4) are added and the sum
                        ' is inverted. Example: q1 = 2, q2 = 1, q3 = 2, q4 = 1 gives 1 / (0.5 +
                        ' 0.5) = 1. With q1 = 0, 1 / q1 is Infinity and the result is 0.
                        sum1 = CDbl(1 / (1 / q1 + q2 / (q3 * q4)))
                    Else
                        MsgBox("Only hcg is solved for in this equation")
                        sum1 = 0
                    End If
                Case 385 '*******************************************************************************

                    '' For equation
                    'dL  = (t2 - t1)/ln((t3-t1)/(t3-t2)) , solved for dL
                    If (.TextBox_equ1.Text = "?") Then
                        ' Log is the natural logarithm. Example: q1 = 80, q2 = 20, q3 = 100 gives
                        ' 60 / Log(80 / 20) = 60 / 1.386 = 43.28. When q1 equals q2, the numerator
                        ' and the Log are both 0 and the result is NaN. q3 must lie on the same
                        ' side of q1 and q2 so that the ratio is positive.
                        sum1 = CDbl((q1 - q2) / Log((q3 - q2) / (q3 - q1)))
                    Else
                        MsgBox("Only dTlm is solved for in this equation")
                        sum1 = 0
                    End If


                Case 386 '*******************************************************************************

                    '' For equation
                    'hc = 0.76*λTn*(v*P)^1/3  , solved for (hc)_2
                    If (.TextBox_equ1.Text = "?") Then
                        ' 1 / 3 is a floating-point division (0.333...), not an integer one. A
                        ' negative bracket raised to that power is NaN, so q2 - q3 must keep the
                        ' bracket non-negative. Example: q1 = 1 with the bracket equal to 8 gives
                        ' 0.76 * 2 = 1.52.
                        sum1 = CDbl(0.76 * q1 * Pow(q2 * (q2 - q3) * q4 / (q5 * q6), 1 / 3))
                    Else
                        MsgBox("Only (hc)s is solved for in this equation")
                        sum1 = 0
                    End If

                Case 387 '*******************************************************************************

                    '' For equation

                    'hcn =0.95*λTn*(v*P)^1/3  , solved for hcn
                    If (.TextBox_equ1.Text = "?") Then
                        ' This uses the same bracket as case 386 with the factor 0.95. With q1 = 1
                        ' and the bracket equal to 8, the result is 1.9.
                        sum1 = CDbl(0.95 * q1 * Pow(q2 * (q2 - q3) * q4 / (q5 * q6), 1 / 3))
                    Else
                        MsgBox("Only (hc)l is solved for in this equation")
                        sum1 = 0
                    End If
                Case 388 '*******************************************************************************

                    '' For equation
                    'Re = 4*qm/(Π*D*η)  , solved for Re
                    If (.TextBox_equ1.Text = "?") Then
                        ' Only two inputs are read, and no pi appears in this expression. Example:
                        ' q1 = 3, q2 = 2 gives 4 * 3 / 2 = 6.
                        sum1 = CDbl(4 * q1 / q2)
                    Else
                        MsgBox("Only Rec is solved for in this equation")
                        sum1 = 0
                    End If

                Case 389 '*******************************************************************************

                    '' For equation
                    'Z(PL) =qv/S(PL)*Π*D*d  , solved for D
                    If (.TextBox_equ1.Text = "?") Then
                        ' Example: q1 = pi, q2 = 1, q3 = 1 gives pi / pi = 1. A q2 or q3 of zero
                        ' gives Infinity or NaN.
                        sum1 = CDbl(q1 / (q2 * pi * q3))
                    Else
                        MsgBox("Only Zv is solved for in this equation")
                        sum1 = 0
                    End If
                Case 390 '*******************************************************************************

                    '' For equation
                    'hclo =0.926*λTn*(v*P)^1/3  , solved for (hc)_2
                    If (.TextBox_equ1.Text = "?") Then
                        ' This uses the same bracket as cases 386 and 387; only the leading factor
                        ' 0.926 differs. With q1 = 1 and the bracket equal to 8, the result is
                        ' 1.852.
                        sum1 = CDbl(0.926 * q1 * Pow(q2 * (q2 - q3) * q4 / (q5 * q6), 1 / 3))
                    Else
                        MsgBox("Only (hc)v is solved for in this equation")
                        sum1 = 0
                    End If

                Case 391 '*******************************************************************************

                    '' For equation
                    'jh=0.0284*Pow(Re)^0.67*Pr^1/3*(μ/μs)^-0.14  , solved for jh
                    If (.TextBox_equ1.Text = "?") Then
                        ' Here the leading coefficient comes from q1, not from a fixed number. (q4
                        ' / q5) ^ -0.14 is Infinity when q4 is 0 and NaN when the ratio is
                        ' negative. Example: q1 = 1, q2 = 1, q3 = 1, q4 = q5 gives 1.
                        sum1 = CDbl(q1 * Pow(q2, 0.67) * q3 ^ (1 / 3) * (q4 / q5) ^ (-0.14))
                    Else
                        MsgBox("Only jh is solved for in this equation")
                        sum1 = 0
                    End If

                Case 392 '*******************************************************************************

                    '' For equation
                    'Nu = 1.86*Pow(Re*Pr)^0.33*(d/L)^0.33*(μn/μs)^0.14  , solved for Nu
                    If (.TextBox_equ1.Text = "?") Then
                        ' Each factor is raised to a fractional power, so a negative product or
                        ' ratio gives NaN. Example: q1 * q2 = 1, q3 = q4 and q5 = q6 give exactly
                        ' 1.86.
                        sum1 = CDbl(1.86 * Pow((q1 * q2), 0.33) * Pow((q3 / q4), 0.33) * Pow((q5 / q6), 0.14))
                    Else
                        MsgBox("Only Nu is solved for in this equation")
                        sum1 = 0
                    End If
                Case 400 '*******************************************************************************

                    '' For equation
                    'E= C*Exp(D*Pow(ln(Krv))^2)  , solved for E
                    'ln(E/(C))= Pow(D*ln(Krv),2)
                    'Pow(D*ln(Krv),2)=-ln((E/(C)))
                    'Pow(D*ln(Krv),2)=-ln((E/( 0.0225)))
                    'Pow(D*ln(Krv),2)=ln((0.0225/E))
                    'D*ln(Krv)=Sqrt(ln((0.0225/E)))
                    'ln(Krv)=(Sqrt(ln((0.0225/E))))/C
                    'Krv=Exp((Sqrt(ln((0.0225/E))))/C)             
                    If (.TextBox_equ1.Text = "?") Then
                        ' Only q1 is read, and 0.0225 appears both as the multiplier and in the
                        ' exponent. Log(q1)^2 is never negative, so for positive q1 the result
                        ' lies between 0 and 0.0225, and equals 0.0225 at q1 = 1. q1 = 0 gives an
                        ' infinite square, so Exp returns 0. A negative q1 gives NaN.
                        sum1 = CDbl(0.0225 * Exp(-0.0225 * Log(q1) ^ 2))
                    Else
                        MsgBox("Only E is solved for in this equation")
                        sum1 = 0
                    End If

                Case 393 '*******************************************************************************

                    '' For equation
                    'St= 0.000319*Pow(Krv)^-0.205*(qm)^-0.505  , solved for St
                    If (.TextBox_equ1.Text = "?") Then
                        ' Both exponents are negative, so a q2 or q3 of 0 gives Infinity and a
                        ' negative value gives NaN. Example: q1 = 1, q2 = 1, q3 = 1 gives 1.
                        sum1 = CDbl(q1 * Pow(q2, (-0.205)) * Pow(q3, (-0.505)))
                    Else
                        MsgBox("Only St is solved for in this equation")
                        sum1 = 0
                    End If

                Case 394 '*******************************************************************************

                    '' For equation
                    'Nu =0.023*Pow(Re)^0.8*Pr^0.33*Pow(μn/μs)^0.14
                    If (.TextBox_equ1.Text = "?") Then
                        ' This has the same shape as case 392, but the coefficient comes from q1.
                        ' Example: q1 = 0.023, q2 = 1, q3 = 1 and q4 = q5 give 0.023.
                        sum1 = CDbl(q1 * Pow(q2, 0.8) * Pow(q3, 0.33) * Pow((q4 / q5), 0.14))
                    Else
                        MsgBox("Only Nu is solved for in this equation")
                        sum1 = 0
                    End If
                Case 395 '*******************************************************************************

                    '' For equation
                    'ηn =  sqr(1+Pow(θ-e)^2)*ln((1-ε)/(1-η*ε))/(θ-1)*ln(2-ε*(θ+1-sqr(1+Pow(θ-1)^2)))/(2-ε*(θ+1+sqr(1+Pow(θ-1)^2)))
                    'solved for Ft
                    'Ft= (sqr(1+Pow(θ-e)^2)*ln((1-ε)/(1-η*ε)))/((θ-1)*ln(2-ε*(θ+1-sqr(1+Pow(θ-1)^2)))/(2-ε*(θ+1+sqr(1+Pow(θ-1)^2))))
                    'Ft = a/(b-c)
                    'a=sqr(1+Pow(θ-e)^2)*ln((1-ε)/(1-η*ε))
                    'b=(θ-1)*ln(2-ε*(θ+1-sqr(1+Pow(θ-1)^2)))
                    'c=(θ-1)*ln(2-ε*(θ+1+sqr(1+Pow(θ-1)^2)))


                    If (.TextBox_equ1.Text = "?") Then
                        ' c - d is (q1 - 1) times the log of the quotient of the two arguments. At
                        ' q1 = 1 both a and c - d are 0 and the result is NaN. Each Log argument
                        ' must be positive, or NaN results.
                        a = (Sqrt(q1 ^ 2 + 1) * Log((1 - q2) / (1 - q1 * q2)))
                        c = (q1 - 1) * Log(2 - q2 * (q1 + 1 - Sqrt(Pow(q1, 2) + 1)))
                        d = (q1 - 1) * Log(2 - q2 * (q1 + 1 + Sqrt(Pow(q1, 2) + 1)))
                        ' The first Log needs q1 * q2 below 1 for positive inputs. Worked example:
                        ' q1 = 2, q2 = 0.2 gives a = 2.236 * Log(0.8 / 0.6) = 0.6433; c =
                        ' Log(1.8472) = 0.6137; d = Log(0.9528) = -0.0484; result 0.6433 / 0.6620
                        ' = 0.972.
                        sum1 = CDbl(a / (c - d))

                    Else
                        MsgBox("Only Ft is solved for in this equation")
                        sum1 = 0
                    End If

                Case 396 '*******************************************************************************

                    '' For equation
                    'R = (t(hatched T)/hot side temp. change)/(t(hollow T)/cold side temp. change)
                    If (.TextBox_equ1.Text = "?") Then
                        ' Example: q1 = 100, q2 = 60, q3 = 50, q4 = 30 gives 40 / 20 = 2. When q3
                        ' equals q4, the result is Infinity or NaN.
                        sum1 = CDbl((q1 - q2) / (q3 - q4))
                    Else
                        MsgBox("Only R is solved for in this equation")
                        sum1 = 0
                    End If
                Case 397 '*******************************************************************************

                    '' For equation
                    'L  = ((t2 - t1-(T2-T1))/ln((t2-t1)/(T2-T1))
                    ' t2 - t1 ( =a)
                    If (.TextBox_equ1.Text = "?") Then
                        ' Example: differences of 60 and 20 give (60 - 20) / Log 3 = 40 / 1.0986 =
                        ' 36.41. Equal differences give 0 / 0 = NaN, and differences of opposite
                        ' sign make the Log NaN.
                        sum1 = CDbl((q1 - q2 - (q3 - q4)) / Log((q1 - q2) / (q3 - q4)))
                    Else
                        MsgBox("Only dTlm is solved for in this equation")
                        sum1 = 0
                    End If
                Case 398 '*******************************************************************************

                    '' For equation
                    'ln(D2/D1) = Db*Sqr(v2/v1)^1/4
                    ' D2/D1 = Exp(Db*(V2/V1)^1/4)
                    ' D2 = D1*Exp(Db*Sqr(V2/V1)^1/4)

                    If (.TextBox_equ1.Text = "?") Then
                        ' The ratio q2 / q3 is raised to the power 1 / q4. Example: q1 = 2, q2 =
                        ' 16, q3 = 1, q4 = 4 gives 2 * 16^0.25 = 4. A q4 of 0 makes the exponent
                        ' infinite.
                        sum1 = CDbl(q1 * Pow((q2 / q3), (1 / q4)))
                    Else
                        MsgBox("Only Db is solved for in this equation")
                        sum1 = 0
                    End If

                Case 399 '*******************************************************************************

                    '' For equation
                    'ln(D2/D1) = Nt*(v2/v1)^n
                    ' D2/D1 = Exp(Nt*(V2/V1)^n)
                    ' D2 = D1*Exp(Nt*Sqr(V2/V1)^n
                    If (.TextBox_equ1.Text = "?") Then
                        ' This is the same shape as case 398, but q4 is the exponent itself.
                        ' Example: q1 = 3, q2 = 4, q3 = 1, q4 = 0.5 gives 3 * 2 = 6.
                        sum1 = CDbl(q1 * Pow((q2 / q3), q4))
                    Else
                        MsgBox("Only Nt is solved for in this equation")
                        sum1 = 0
                    End If

                Case 350 '*******************************************************************************

                    '' For equation
                    'Pw = 1/2 p1 q1 c
                    If (.TextBox_equ1.Text = "?") Then
                        ' 1 / 2 is a floating-point division and yields 0.5. Only q3 is squared,
                        ' because ^ binds before *. Example: q1 = 2, q2 = 3, q3 = 4 gives 0.5 * 2
                        ' * 3 * 16 = 48.
                        sum1 = CDbl(1 / 2 * q1 * q2 * q3 ^ 2)
                    Else
                        MsgBox("Only Pw is solved for in this equation")
                        sum1 = 0
                    End If
                Case 351 '*******************************************************************************

                    '' For equation
                    'Wv = 240 λ Pw (b1+0.8b2) Z Z0
                    If (.TextBox_equ1.Text = "?") Then
                        ' q2 is read twice: as a factor and inside the bracket. Example: q1 = 1,
                        ' q2 = 2, q3 = 1, q4 = 1 gives 240 * 2 * (1 + 1.6) = 1248.
                        sum1 = CDbl(240 * q1 * q2 * (q3 + 0.8 * q2) * q4)
                    Else
                        MsgBox("Only Wv is solved for in this equation")
                        sum1 = 0
                    End If
                Case 352 '*******************************************************************************

                    '' For equation
                    'Wm = Π Dp bp (b1+0.8) Np Z Z0
                    If (.TextBox_equ1.Text = "?") Then
                        ' Six inputs are used, q2 appears twice, and the product is scaled by
                        ' 0.001. Example: all inputs equal to 1 give pi * 1.8 * 0.001 = 0.00565.
                        sum1 = CDbl(q1 * pi * q2 * q3 * q4 * (q5 + 0.8 * q2) * q6 * 0.001)
                    Else
                        MsgBox("Only Wv is solved for in this equation")
                        sum1 = 0
                    End If
                Case 353 '*******************************************************************************

                    '' For equation
                    'Km = Kd 
                    If (.TextBox_equ1.Text = "?") Then
                        ' This is one of the two-way cases. Example: q1 = 8 gives 4.
                        sum1 = CDbl(0.5 * q1)
                    Else

                        ' This branch reverses the first: q0 is the known result, and dividing by
                        ' 0.5 undoes the halving, so q0 = 4 gives 8. It runs for any first-box
                        ' text other than "?" and shows no message.
                        sum1 = CDbl(q0 / 0.5)
                    End If

                Case 354 '*******************************************************************************

                    '' For equation
                    'S2 = 1/2 (s1+s0-sqr((s1-s0)^2+4*e^2))
                    If (.TextBox_equ1.Text = "?") Then
                        ' The radicand is a sum of squares, so Sqrt never receives a negative
                        ' argument, and this result never exceeds the one from case 355. Example:
                        ' q1 = 3, q2 = 1, q3 = 0 gives 0.5 * (4 - 2) = 1.
                        sum1 = CDbl(0.5 * (q1 + q2 - Sqrt(Pow((q1 - q2), 2) + 4 * q3 ^ 2)))
                    Else
                        MsgBox("Only S2 is solved for in this equation")
                        sum1 = 0
                    End If
                Case 355 '*******************************************************************************

                    '' For equation
                    'S1 = 1/2 (s1+s0+sqr((s1-s0)^2+4*e^2))
                    If (.TextBox_equ1.Text = "?") Then
                        ' With the same inputs as case 354 (q1 = 3, q2 = 1, q3 = 0), this gives
                        ' 0.5 * (4 + 2) = 3. The two results always add up to q1 + q2.
                        sum1 = CDbl(1 / 2 * (q1 + q2 + Sqrt(Pow((q1 - q2), 2) + 4 * q3 ^ 2)))
                    Else
                        MsgBox("Only S1 is solved for in this equation")
                        sum1 = 0
                    End If
                Case 356 '*******************************************************************************

                    '' For equation
                    '' Sb= B/e*(p/2+r)


                    If (.TextBox_equ1.Text = "?") Then
                        ' With q1 = 100, q2 = 2, q3 = 4 and q4 = 3: 100/2*5 = 250.
                        sum1 = CDbl(q1 / q2 * (q3 / 2 + q4))
                    Else
                        MsgBox("Only Sb is solved for in this equation")
                        sum1 = 0
                    End If
                Case 357 '*******************************************************************************

                    '' For equation
                    'Iv = ΠD^4/64(1-e4)

                    If (.TextBox_equ1.Text = "?") Then
                        ' Example: q1 = 2, q2 = 0 gives pi * 16 / 64, about 0.785. A q2 larger in
                        ' magnitude than q1 gives a negative result.
                        sum1 = CDbl(pi * (q1 ^ 4 - q2 ^ 4) / 64)
                    Else
                        MsgBox("Only Iv is solved for in this equation")
                        sum1 = 0
                    End If

                Case 358 '*******************************************************************************

                    '' For equation
                    'r/C = b/(Π(r+e)*e)  , solved for e
                    If (.TextBox_equ1.Text = "?") Then
                        ' The denominator is zero, giving Infinity or NaN, when q3 is 0 or q2
                        ' equals -q3. Example: q1 = 2 * pi, q2 = 1, q3 = 1 gives 1.
                        sum1 = CDbl(q1 / (pi * (q2 + q3) * q3))
                    Else
                        MsgBox("Only e is solved for in this equation")
                        sum1 = 0
                    End If

                Case 361 '*******************************************************************************

                    '' For equation
                    'δ1/b = 2em(b^2)/ (P^2Sqr(3(1-u^4))) solved for em , substituting em for exsimilator
                    If (.TextBox_equ1.Text = "?") Then
                        ' The root term is NaN when |q4| is above 1, and it is 0 (so the result is
                        ' Infinity) when |q4| is 1. Example: q1 = 1, q2 = 1, q3 = 1, q4 = 0 gives
                        ' 2 / Sqrt 3, about 1.155.
                        sum1 = CDbl((2 * q1 * Pow(q2, 2)) / (Pow(q3, 2) * Sqrt(3 * (1 - Pow(q4, 2)))))
                    Else
                        MsgBox("Only e is solved for in this equation")
                        sum1 = 0
                    End If


                Case 362 '*******************************************************************************

                    '' For equation
                    'Vac = 24em(b/p)^2 , solved for
                    'em = Vac*(p)^3/24*b
                    'p = 24*em*b/(Vac)^1/3
                    'b = Vac*(p)^3/24*em


                    If (.TextBox_equ1.Text = "?") Then
                        ' Each branch isolates a different term of q0 = 24 * q1 * q2 / q3^3: box 2
                        ' gives q1, box 3 gives q2, and box 4 gives q3 as a cube root. Only the
                        ' first box holding "?" counts, and with no "?" sum1 is left unchanged.
                        ' Example: q1 = 1, q2 = 1, q3 = 2 gives 24 / 8 = 3; with q0 = 3, box 4
                        ' gives (24 / 3)^(1/3) = 2.
                        sum1 = CDbl(24 * q1 * q2 / (q3 ^ 3))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        sum1 = CDbl((q0 * q3 ^ 3) / (24 * q2))
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl((q0 * q3 ^ 3) / (24 * q1))
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        sum1 = CDbl((24 * q1 * q2 / q0) ^ (1 / 3))

                    End If
                Case 364 '*******************************************************************************

                    '' For equation
                    'Vac = Vp*e*b^2/(2*b^2*ep+Vp*(b^2-v^2))
                    If (.TextBox_equ1.Text = "?") Then
                        ' 0.2 is subtracted from q3 inside the bracket. Example: q1 = 1, q2 = 1,
                        ' q3 = 1.2, q4 = 1, q5 = 1 gives 1.2 / (2 + 1) = 0.4.
                        sum1 = CDbl(q1 * q2 * q3 / (2 * q4 * q5 + q1 * (q3 - 0.2)))
                    Else
                        MsgBox("Only e is solved for in this equation")
                        sum1 = 0
                    End If

                Case 365 '*******************************************************************************

                    '' For equation
                    'A = J*L*πj/(2*j^2*e+j*(πj-0.2)) , solved for A
                    'A = Jπj/(2j^2e-0.2j)
                    'f = Jπj/(2ej-0.2)
                    If (.TextBox_equ1.Text = "?") Then
                        ' The box 3 branch inverts this formula for q2; boxes 2, 4 and 5 only show
                        ' a message. Example: q1 = 1, q2 = 3, q3 = 1, q4 = 1 gives 3 / 1.8 =
                        ' 1.667, and q0 = 1.667 gives back 1.667 * 1.8 / 1 = 3.
                        sum1 = CDbl(q1 * q2 / (2 * q3 * q4 - 0.2 * q1))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        MsgBox("Pi is not solved for in this equation")
                        sum1 = 0
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl(q0 * (2 * q3 * q4 - 0.2 * q1) / q1)
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        MsgBox("J is not solved for in this equation")
                        sum1 = 0
                    ElseIf (.TextBox_equ5.Text = "?") Then
                        MsgBox("f is not solved for in this equation")
                        sum1 = 0
                    End If

                Case 366 '*******************************************************************************

                    '' For equation
                    'A = Jπj/(4e-j) , solved for A
                    'f = Jπj/(4e-j)
                    If (.TextBox_equ1.Text = "?") Then
                        ' This follows the same scheme as case 365 with the denominator 4 * q3 -
                        ' q1, which is zero when q1 equals 4 * q3. Example: q1 = 2, q2 = 3, q3 = 1
                        ' gives 6 / 2 = 3, and box 3 with q0 = 3 gives 3 * 2 / 2 = 3.
                        sum1 = CDbl(q1 * q2 / (4 * q3 - q1))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        MsgBox("Pi is not solved for in this equation")
                        sum1 = 0
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl(q0 * (4 * q3 - q1) / q1)
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        MsgBox("f is not solved for in this equation")
                        sum1 = 0
                    End If
                Case 367 '*******************************************************************************

                    '' For equation
                    'A = Jπj/(2e-j) , solved for A
                    'f = Jπj/(2e-j)
                    If (.TextBox_equ1.Text = "?") Then
                        ' The denominator 2 * q3 - q1 is zero when q1 equals 2 * q3. Example: q1 =
                        ' 1, q2 = 2, q3 = 1 gives 2 / 1 = 2, and box 3 with q0 = 2 returns q2 = 2.
                        sum1 = CDbl(q1 * q2 / (2 * q3 - q1))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        MsgBox("Pi is not solved for in this equation")
                        sum1 = 0
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl(q0 * (2 * q3 - q1) / q1)
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        MsgBox("f is not solved for in this equation")
                        sum1 = 0
                    End If
                Case 369 '*******************************************************************************

                    '' For equation
                    'A = Jπj/(2e(2-j/L)/(1-j/L)) , solved for S2
                    'f = Jπj/(2e(2-j/L)/(1-j/L))
                    If (.TextBox_equ1.Text = "?") Then
                        ' q4 = q5 makes the second factor infinite. Example: q1 = q2 = q3 = 1, q4
                        ' = 2, q5 = 1 gives 0.5 * 3 / 1 = 1.5.
                        sum1 = CDbl((q1 * q2) / (2 * q3) * ((2 * q4 - q5) / (q4 - q5)))
                    Else
                        MsgBox("Only S2 is solved for in this equation")
                        sum1 = 0
                    End If
                Case 370 '*******************************************************************************

                    '' For equation
                    'A = Jπj/(2e(2+j/L)/(1+j/L)) , solved for S2
                    'f = Jπj/(2e(2+j/L)/(1+j/L))
                    If (.TextBox_equ1.Text = "?") Then
                        ' This mirrors case 369 with plus signs. Example: q1 = q2 = q3 = 1, q4 =
                        ' 2, q5 = 1 gives 0.5 * 5 / 3, about 0.833.
                        sum1 = CDbl((q1 * q2) / (2 * q3) * ((2 * q4 + q5) / (q4 + q5)))
                    Else
                        MsgBox("Only S2 is solved for in this equation")
                        sum1 = 0
                    End If

                Case 371 '*******************************************************************************

                    '' For equation
                    'A = Jπj/(e(1-(j)c/(2(C+jc)) , solved for S2
                    'f = Jπj/(e(1-(j)c/(2(C+jc))
                    If (.TextBox_equ1.Text = "?") Then
                        ' q2 appears both in the outer factor and in the correction term. Example:
                        ' all five inputs equal to 1 give 1 * (1 - 1 / 4) = 0.75.
                        sum1 = CDbl((q1 * q2) / q3 * (1 - (q2 * q4 / (2 * (q5 + q2 * q4)))))
                    Else
                        MsgBox("Only S2 is solved for in this equation")
                        sum1 = 0
                    End If
                Case 372 '*******************************************************************************

                    '' For equation
                    'f = Jπj/(e(1-(j)c/(2(C+jc))
                    If (.TextBox_equ1.Text = "?") Then
                        ' The correction is 1 - 0.5 * q2 / q4, which is zero when q2 equals 2 *
                        ' q4. Example: all inputs equal to 1 give 0.5.
                        sum1 = CDbl(q1 * q2 / q3 * (1 - 0.5 * (q2 / q4)))
                    Else
                        MsgBox("Only S2 is solved for in this equation")
                        sum1 = 0
                    End If
                Case 373 '*******************************************************************************

                    '' For equation
                    'vp = Jv^2/(2p.e) , solved for J
                    If (.TextBox_equ1.Text = "?") Then
                        ' The branches solve q0 = q1 * q2^2 / (2 * q3 * q4) for q1, q2 (positive
                        ' root only), q3 and q4, in that order for boxes 2 to 5. Example: q1 = 2,
                        ' q2 = 3, q3 = 1, q4 = 1 gives 9, and box 3 with q0 = 9 gives Sqrt(18 / 2)
                        ' = 3.
                        sum1 = CDbl(q1 * Pow(q2, 2) / (2 * q3 * q4))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        sum1 = CDbl((2 * q0 * q3 * q4) / (Pow(q2, 2)))
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl(Sqrt(2 * q0 * q3 * q4 / q1))
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        sum1 = CDbl((q1 * Pow(q2, 2)) / (2 * q0 * q4))
                    ElseIf (.TextBox_equ5.Text = "?") Then
                        sum1 = CDbl((q1 * Pow(q2, 2)) / (2 * q0 * q3))
                    End If


                Case 374 '*******************************************************************************

                    '' For equation
                    'F1 = Jv/(xcos(t)) , solved for J
                    If (.TextBox_equ1.Text = "?") Then
                        ' q4 is passed to Cos as radians, so q4 near pi / 2 makes the result very
                        ' large. Boxes 2 to 4 solve for q1, q2 and q3. Example: q1 = 1, q2 = 2, q3
                        ' = 1, q4 = 0 gives 2.
                        sum1 = CDbl((q1 * q2) / (q3 * Cos(q4)))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        sum1 = CDbl((q0 * q3 * Cos(q4)) / (q2))
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl((q0 * q3 * Cos(q4)) / (q1))
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        sum1 = CDbl((q1 * q2) / (q0 * Cos(q4)))
                    ElseIf (.TextBox_equ5.Text = "?") Then
                        ' This quotient equals Cos(q4); Acos gives the angle in radians, as the
                        ' other branches read it.
                        sum1 = CDbl(Acos((q1 * q2) / (q0 * q3)))

                    End If

                Case 375 '*******************************************************************************

                    '' For equation
                    'F1 = Jv/(2xcos(t)) , solved for J
                    If (.TextBox_equ1.Text = "?") Then
                        sum1 = CDbl(q1 * q2 / (2 * q3 * Cos(q4)))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        sum1 = CDbl((2 * q0 * q3 * Cos(q4)) / (q2))
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl((2 * q0 * q3 * Cos(q4)) / (q1))
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        sum1 = CDbl((q1 * q2) / (2 * q0 * Cos(q4)))
                    ElseIf (.TextBox_equ5.Text = "?") Then
                        ' Acos returns an angle from 0 to pi, and it gives NaN if the quotient
                        ' lies outside -1 to 1. Example: q1 * q2 equal to 2 * q0 * q3 gives
                        ' Acos(1) = 0.
                        sum1 = CDbl(Acos((q1 * q2) / (2 * q0 * q3)))

                    End If
                Case 378 '*******************************************************************************

                    '' For equation
                    'F = (πl-πa)/2 , solved for πl
                    If (.TextBox_equ1.Text = "?") Then
                        ' Example: q1 = 10, q2 = 4 gives 3. Box 2 with q0 = 3 gives 2 * 3 + 4 =
                        ' 10, and box 3 gives -6 + 10 = 4.
                        sum1 = CDbl((q1 - q2) / 2)
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        sum1 = CDbl((2 * q0 + q2))
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl((-2 * q0 + q1))
                    End If
                    'πl = 2F+πa
                    'πa = πl-2F


                Case 368 '*******************************************************************************

                    '' For equation
                    'F1 = πBu/2 , solved for 
                    'F1 = n Jn v^2/2 => πBu = nJn v^2
                    'πBu  = πU
                    If (.TextBox_equ1.Text = "?") Then
                        ' Boxes 2 to 4 solve q0 = q1 * q2 / (2 * q3) for q1, q2 and q3. Example:
                        ' q1 = 4, q2 = 3, q3 = 2 gives 3, and box 4 with q0 = 3 gives 12 / 6 = 2.
                        sum1 = CDbl((q1 * q2) / (2 * q3))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        sum1 = CDbl(2 * q0 * q3 / q2)
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl(2 * q0 * q3 / q1)
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        sum1 = CDbl((q1 * q2) / (2 * q0))
                    End If

                Case 377 '*******************************************************************************

                    '' For equation
                    'F1 = πU/4 , solved for 
                    'F1 = nJn v^2/4 => πU  = nJn v^2/4
                    'πU  = πUn
                    If (.TextBox_equ1.Text = "?") Then
                        ' This uses a quarter instead of the half in case 368. Example: q1 = 4, q2
                        ' = 4, q3 = 1 gives 4, and box 2 with q0 = 4 gives 4 * 4 * 1 / 4 = 4.
                        sum1 = CDbl((q1 * q2) / (4 * q3))
                    ElseIf (.TextBox_equ2.Text = "?") Then
                        sum1 = CDbl(4 * q0 * q3 / q2)
                    ElseIf (.TextBox_equ3.Text = "?") Then
                        sum1 = CDbl(4 * q0 * q3 / q1)
                    ElseIf (.TextBox_equ4.Text = "?") Then
                        sum1 = CDbl(q1 * q2 / (4 * q0))
                    End If


            End Select

        End With

' This label is reached both through On Error and by falling through after End With, because
' nothing exits before it. error_pro therefore runs after every evaluation, whether it failed or
' not.
L0:
        Call error_pro()

    End Sub


End Module
