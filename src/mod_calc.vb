' Holds a small unit-conversion class and an infix expression evaluator for the calculator. The
' evaluator first condenses function names to single letters, then scans the text into parallel
' arrays of operands and operators, evaluating each parenthesised group through a recursive call.
' It then collapses those arrays in passes: powers first, then products, quotients and the
' function letters S, C and T, and finally sums and differences. Trig results depend on the
' module-level trig string and on the visibility and text of controls on Calculator.DefInstance.
' The caller must set do_once before a call whose text still spells out function names.
Option Strict Off
Option Explicit On
Imports System.Drawing.Color
''' <summary>
''' Scales a value by one factor: the caller sets mdoubinput (the value) and mdouboutput (the
''' factor) before calling either function.
''' </summary>
Public Class unitcalculations
    Public mdoubresult As Double
    Public mdoubinput As Double
    Public mdouboutput As Double
    ''' <summary>
    ''' Multiplies value by factor, e.g. input 2 with factor 1000 gives 2000.
    ''' </summary>
    Public Function unitresultsi() As Double
        'si to nonsi
        unitresultsi = mdoubinput * mdouboutput
    End Function
    ''' <summary>
    ''' Divides value by factor, e.g. 2000 with factor 1000 gives 2; a zero factor yields Infinity
    ''' or NaN under Double division rather than raising an error.
    ''' </summary>
    Public Function initresultnsi() As Double
        'non si to si
        initresultnsi = mdoubinput / mdouboutput
    End Function
End Class

''' <summary>
''' EvaluateExp reads do_once: when True, its first pass condenses three-letter function names, then
''' resets it to False, so the recursive calls for parenthesised groups never condense again.
''' </summary>
Module calcmod
    'modified button and digit is pressed flag
    Public do_once As Boolean
    ''' <summary>
    ''' Chooses the "normal" or "hype" branch for S, C and T; any other value matches neither
    ''' branch, leaving cur_val unchanged.
    ''' </summary>
    Public trig As String
    'This Function Evaluates simple expressions with only +,-,*,/,^,(,),S,C,T,symbols
    Public Function EvaluateExp(ByVal Expression As String, ByRef Result As Double, ByVal OffSet As Short, ByVal ObjSrc As Object, ByVal ObjDes As Object) As Boolean
        ' Ops and ArgInfo are filled together from index 1: ArgInfo(n) is the operator written
        ' after Ops(n), and the last operand has none. For example, 1+2*3 gives Ops 1,2,3 and
        ' ArgInfo +,*.
        Dim Ops() As Double
        Dim ArgInfo() As String

        Dim Exp As String 'Used to hold expressions
        Dim XExp As String 'Used to hold expressions
        Dim SubExp As String 'Used to hold the expression inside parentheses
        Dim ExpLen As Short 'Used to hold length of an expression
        Dim NewExpression As Boolean 'This variable is used to see if a new expression is going to be computed
        Dim ExpResult As Double 'If a subexpression is evaluated then this variable will hold the result
        Dim i, j, k As Short 'Pointers
        Dim Ch As String 'Ch is used as a character holder
        Dim Minus, ParentDone As Boolean 'Minus is used as a sign for negative numbers, ParentDone is used for identifying if parentheses are done or not
        ' These are Byte values, so an expression longer than 255 characters overflows the
        ' parenthesis scan and ends up in ParserError.
        Dim ParentCount, ParentCount2, ParentPos As Byte 'Counters used for parentheses counting
        Dim NumInput As String 'This variable is used to hold numbers before the operations are performed
        Dim CurColor As Integer 'This tells current backcolor of parentheses
        ' Declared once per call, so a function letter whose branch matches nothing reuses the
        ' previous value, which starts at 0.
        Dim cur_val As Double
        Dim cur_rad As Double
        Dim start_on_parent As Boolean
        Dim DecSym As Boolean 'Decimal symbol flag
        'Prepare to capture errors
        On Error GoTo ParserError
        Expression = Trim(Expression)
        ExpLen = Len(Expression)
        XExp = ""

        ' With do_once set, each S, C or T (either case) is upper-cased and the next two
        ' characters are skipped, so sin(30)+cos0 becomes S(30)+C0; the For adds one more to i,
        ' placing it past the three-letter name.
        For i = 1 To ExpLen
            Ch = Mid(Expression, i, 1)
            If do_once = True Then
                Select Case Ch
                    Case "S", "s"
                        Ch = UCase(Ch)
                        i = i + 2
                    Case "C", "c"
                        Ch = UCase(Ch)
                        i = i + 2
                    Case "T", "t"
                        Ch = UCase(Ch)
                        i = i + 2
                End Select
            End If

            XExp = XExp & Ch
        Next


        do_once = False
        Exp = Trim(XExp)
        ExpLen = Len(Exp)
        ' Stays False for every early exit below; only a complete evaluation sets it True.
        EvaluateExp = False
        j = 0 'Pointer
        k = 0
        NumInput = ""
        Result = 0 'Result of the expression
        Minus = False
        ParentDone = False
        DecSym = False

        NewExpression = True
        'Start checking the syntax.
        'If Expression length is zero then alert
        If ExpLen = 0 Then
            ' An empty group such as () also reaches this check through the recursive call, and
            ' its False return aborts the outer call as well.
            MsgBox("No expression has been entered to be evaluated", vbExclamation + vbOKOnly, "Error in Syntax") 'No expression to be evaluated
            Exit Function
        End If

        ' Single left-to-right scan: digits build NumInput, and each operator stores the pending
        ' operand and operator at calcing; groups are skipped by moving j past their closing
        ' parenthesis.
        For j = 1 To ExpLen 'This loop is going to check character by character
            ch = Mid(Exp, j, 1)
            Select Case ch
                Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "."
                    ' A second point in the same number is rejected; DecSym clears only once the
                    ' number is stored.
                    If ch = "." Then
                        If DecSym Then
                            MsgBox("Invalid decimal point existing.", vbExclamation + vbOKOnly, "Error in Syntax")
                            Exit Function
                        End If
                        DecSym = True
                    End If
                    NumInput = NumInput & ch
                    'The logic for the following part may be considered strange
                    If ParentDone Then
                        If NewExpression Then
                            ch = "*"
                            GoTo calcing
                        Else
                            MsgBox("Error in expression : Operation(*,-,+ etc) must exist after the Parenthesis.", vbExclamation + vbOKOnly, "Error in Syntax")
                            Exit Function
                        End If
                    End If
                Case "("
                    'Parenthesis start deciding
                    'Do a check if operation is existing then automatically set a multiplication operation
                    If j > 1 Then

                        ' A group preceded by a digit or ")" also implies multiplication: 2(3)
                        ' stores 2 with *, and start_on_parent makes calcing jump back to LastEdit
                        ' to scan the group.
                        If Not IsOperation(Mid(Exp, j - 1, 1)) Then
                            If NewExpression Then
                                ch = "*"
                                start_on_parent = True
                                GoTo calcing
                            Else
                                MsgBox("Error in expression : Operation(*,-,+ etc) must exist before the Parenthesis.", vbExclamation + vbOKOnly, "Error in Syntax")
                                Exit Function
                            End If
                        End If
                    End If
LastEdit:
                    ' Counts opening parentheses, including this one, against closing ones until
                    ' they balance. For (1+(2))*3 the balance is reached at position 7, giving
                    ' SubExp 1+(2).
                    ParentCount = 1 'counter for noting parentheses
                    ParentCount2 = 0

                    For ParentPos = j + 1 To ExpLen
                        If Mid(Exp, ParentPos, 1) = "(" Then ParentCount = ParentCount + 1
                        If Mid(Exp, ParentPos, 1) = ")" Then ParentCount2 = ParentCount2 + 1
                        'If parentheses exit with parentheses balance then go deep inside parentheses
                        If Mid(Exp, ParentPos, 1) = ")" And ParentCount2 = ParentCount Then
                            'The subexpression to be calculated must be evaluated.
                            'Recursion may be considered as a solution
                            SubExp = Mid(Exp, j + 1, ParentPos - 1 - j)
                            ' OffSet plus j keeps colour positions relative to the top-level text;
                            ' a failed inner call has already shown its message.
                            If EvaluateExp(SubExp, ExpResult, CType(j + OffSet, Short), ObjSrc, ObjDes) = False Then Exit Function 'Recall
                            ParentDone = True
                            Exit For
                        End If
                    Next

                    ' The scan hit the end of the text without balancing, so the opener is
                    ' flagged.
                    If ParentDone = False Then 'If parenthesis are wrong then warn the user.
                        MsgBox("Missing parenthesis ')' .", vbExclamation + vbOKOnly, "Error in Syntax")
                        SetColor(ObjSrc, CType(OffSet + j, Short), ColorTranslator.ToOle(Red), CType(True, Boolean))
                        Exit Function
                    End If
                    'Initialize parathesis as well as start position for obtaining the strings inside them
                    j = ParentPos


                    ' j now points at the closing parenthesis, so the next character read is the
                    ' one after it; clearing the flag stops calcing from jumping back to LastEdit.
                    start_on_parent = False
                ' Any ")" reached here has no opener, because balanced groups are skipped as a
                ' whole.
                Case ")"
                    MsgBox("Missing parenthesis '(' .", vbExclamation + vbOKOnly, "Error in Syntax")
                    SetColor(ObjSrc, CType(OffSet + j, Short), ColorTranslator.ToOle(Red), CType(True, Boolean))
                    Exit Function
                Case "*", "/", "+", "-", "^", "S", "s", "T", "C"

                    'If Value preceded operation is empty then the sign was entered!
                    If NumInput = "" And ParentDone = False Then
                        If ch = "-" Or ch = "+" Then
                            If ch = "-" Then Minus = Not Minus

                            ' GoTo Loops skips calcing, so a sign never adds a slot to Ops.
                            SetColor(ObjSrc, CType(OffSet + j, Short), &HB000, CType(True, Boolean))
                            GoTo Loops
                        ElseIf ch = "S" Or ch = "T" Or ch = "C" Then

                        Else
                            MsgBox("A number must exist before the operation ( " & ch & " ).", vbExclamation + vbOKOnly, "Error in Syntax")
                            Exit Function
                        End If
                    End If
                    'If last char is an operater then alert the user.
                    If j = ExpLen Then
                        MsgBox("A number must exist after the operation( " & ch & " ).", vbExclamation + vbOKOnly, "Error in Syntax")
                        Exit Function
                    End If
                    SetColor(ObjSrc, CType(OffSet + j, Short), &HC000C0, CType(True, Boolean)) 'This color is for operations

                    'Start Computing!
calcing:

                    ' Reached from the operator case or by a jump for implied multiplication; it
                    ' stores one operand and the operator that follows it.
                    k = k + 1
                    ReDim Preserve Ops(k), ArgInfo(k)
                    ' A negated base before ^ becomes a separate -1 factor, so the power binds
                    ' first: -2^2 gives Ops -1,2,2 with *,^ and evaluates to -4.
                    If Minus And ch = "^" Then
                        ' Option Strict Off lets this string convert to the Double -1.
                        Ops(k) = "-1"
                        ArgInfo(k) = "*"
                        Minus = False
                        ' Copies a preceding / or ^ so the -1 is applied the same way: 8/-2^2
                        ' gives Ops 8,-1,2,2 with /,/,^, so 8/-1/4 = -2.
                        If k > 1 Then
                            Select Case ArgInfo(k - 1)
                                Case "/"
                                    ArgInfo(k) = "/"
                                Case "^"
                                    ArgInfo(k) = "^"
                            End Select
                        End If
                        ' Jumping back adds a second slot that holds the actual base.
                        GoTo calcing
                    End If

                    ' The operand is the result of the group just closed.
                    If ParentDone Then
                        'If parenthesis are existing then add the result obtained from subexpression to the latest input

                        Ops(k) = ExpResult
                        If Minus Then Ops(k) = -Ops(k)
                        'This part of the code is used to determine parenthesis' color

                        Randomize()

                        ' Each channel falls between 50 and 200; both parentheses of the group get
                        ' the same colour.
                        CurColor = RGB(CType(CType(Rnd(), Single) * 150 + 50, Integer), CType(CType(Rnd(), Single) * 150 + 50, Integer), CType(CType(Rnd(), Single) * 150 + 50, Integer))
                        ' j is the character after ")", so j-1 is the closing parenthesis and
                        ' j-Len(SubExp)-2 its opener; for (ab)* with j=5, that gives 1 and 4.
                        SetColor(ObjSrc, CType(OffSet + j - Len(SubExp) - 2, Short), CurColor, CType(True, Boolean))
                        SetColor(ObjSrc, CType(OffSet + j - 1, Short), CurColor, CType(True, Boolean))
                        ParentDone = False
                    Else
                        'The input is a normal input, neither parameter nor in parentheses
                        Ops(k) = Val(NumInput)
                        If Minus Then Ops(k) = -Ops(k)
                        NumInput = ""
                        DecSym = False
                    End If
                    Minus = False
                    ArgInfo(k) = ch 'This variable is used to identify the operations
                    'If a parenthesis follows then it is evaluated now
                    If start_on_parent Then GoTo LastEdit

                Case Else
                    MsgBox("Invalid input has been entered( " & ch & " ).", vbExclamation + vbOKOnly, "Error in Syntax")
                    Exit Function
            End Select

Loops:
        Next 'loop for reading character by character

        ' Stores the last operand, which has no operator after it, so Ops ends one slot longer
        ' than ArgInfo.
        k = k + 1
        ReDim Preserve Ops(k)
        'This routine grabs the last entry
        If ParentDone Then
            Ops(k) = ExpResult
            If Minus Then Ops(k) = -Ops(k)
            Randomize()
            CurColor = RGB(CType(CType(Rnd(), Single) * 150 + 50, Integer), CType(CType(Rnd(), Single) * 150 + 50, Integer), CType(CType(Rnd(), Single) * 150 + 50, Integer))
            SetColor(ObjSrc, CType(OffSet + j - Len(SubExp) - 2, Short), CurColor, CType(True, Boolean))
            SetColor(ObjSrc, CType(OffSet + j - 1, Short), CurColor, CType(True, Boolean))
        ElseIf (NumInput <> "") Then
            Ops(k) = Val(NumInput)
            If Minus Then Ops(k) = -Ops(k)
        Else
            ' The text ended on a sign or operator with nothing left to store.
            If Minus Then
                MsgBox("Negative sign has been entered without a number, correct expression.", vbExclamation + vbOKOnly, "Error in Syntax")
                Exit Function
            Else
                MsgBox("An Unknown Error has occurred, Recheck the expression.", vbExclamation + vbOKOnly, "Error in Syntax")
                Exit Function
            End If
        End If

        ' k now counts operators, so every ArgInfo(j) has operands Ops(j) and Ops(j+1).
        k = k - 1
        'First Take care of powers
        For j = 1 To k
            If ArgInfo(j) = "^" Then
                Ops(j + 1) = Ops(j) ^ Ops(j + 1)
            End If
        Next
        ' Copies each power result back over its base, so every slot in a power chain holds the
        ' final value before * and / read it.
        For j = k To 1 Step -1
            If ArgInfo(j) = "^" Then
                Ops(j) = Ops(j + 1)
            End If
        Next
        'Start calculations with parenthesis and powers and trig
        For j = 1 To k
            Select Case ArgInfo(j)
                Case "^"
                    ' Carries the running value across a power, whose slots already share one
                    ' result.
                    Ops(j + 1) = Ops(j)
                Case "*"
                    ' In 3*2*S30, the slot holding 0 after the second * becomes 0, which is why
                    ' the function cases read Ops(j-1) rather than Ops(j).
                    Ops(j + 1) = Ops(j) * Ops(j + 1)
                Case "/"
                    Ops(j + 1) = Ops(j) / Ops(j + 1)
                Case "S"
                    Select Case trig
                        Case "normal"
                            'If radians selected
                            If Calculator.DefInstance.lrad.Visible And Calculator.DefInstance.cccos.Text = "cosx" Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_val = Math.Sin(Ops(j + 1))
                                Else
                                    ' Computes arcsine as Atan(x / Sqrt(1 - x^2)); for |x| > 1,
                                    ' Math.Pow of a negative number gives NaN.
                                    cur_val = Math.Atan(Ops(j + 1) / (Math.Pow(-1 * Ops(j + 1) * Ops(j + 1) + 1, 0.5)))
                                End If
                            ElseIf Calculator.DefInstance.ldeg.Visible And Calculator.DefInstance.cccos.Text = "cosx" Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_rad = Ops(j + 1) * pi / 180
                                    cur_val = Math.Sin(cur_rad)
                                Else
                                    cur_rad = Ops(j + 1) * (pi / 180)
                                    ' The arcsine is taken of the raw argument, and the radian
                                    ' result is then multiplied by 180 / pi.
                                    cur_rad = Math.Atan(Ops(j + 1) / (Math.Pow(-1 * Ops(j + 1) * Ops(j + 1) + 1, 0.5)))
                                    cur_val = cur_rad * 180 / pi
                                End If
                            End If
                        ' The hyperbolic branches apply no angle scaling, so degree and radian
                        ' modes give the same values.
                        Case "hype"
                            If Calculator.DefInstance.lrad.Visible And Calculator.DefInstance.hyp.Visible Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    ' sinh(x) = (e^x - e^-x) / 2; the inverse below is ln(x +
                                    ' Sqrt(x^2 + 1)), defined for any x.
                                    cur_val = (Math.Exp(Ops(j + 1)) - Math.Exp(-1 * Ops(j + 1))) / 2
                                Else
                                    cur_val = Math.Log(Ops(j + 1) + (Math.Pow(Ops(j + 1) * 1 * Ops(j + 1) + 1, 0.5)))
                                End If
                            ElseIf Calculator.DefInstance.ldeg.Visible And Calculator.DefInstance.hyp.Visible Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_rad = Ops(j + 1)
                                    cur_val = (Math.Exp(cur_rad) - Math.Exp(-cur_rad)) / 2
                                Else
                                    cur_rad = Ops(j + 1)
                                    cur_val = Math.Log(cur_rad + (Math.Pow(cur_rad * cur_rad + 1, 0.5)))
                                End If
                            End If
                    End Select

                    ' Merges the function value into the term: the first operator takes it as is,
                    ' after * or / it is combined with the running term in Ops(j-1), and after +
                    ' or - it starts a new term. For example, 2*S30 gives 2 times the sine. After
                    ' ^ or another letter, nothing matches and Ops(j+1) keeps the raw argument.
                    Select Case j - 1
                        Case Is <= 0
                            Ops(j + 1) = cur_val
                        Case Is >= 1
                            Select Case ArgInfo(j - 1)
                                Case "*"
                                    Ops(j + 1) = Ops(j - 1) * cur_val
                                Case "/"
                                    Ops(j + 1) = Ops(j - 1) / cur_val
                                Case "+", "-"
                                    Ops(j + 1) = cur_val
                            End Select
                    End Select


                Case "C"
                    Select Case trig
                        Case "normal"
                            If Calculator.DefInstance.lrad.Visible And Calculator.DefInstance.cccos.Text = "cosx" Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_val = Math.Cos(Ops(j + 1))
                                Else
                                    ' Arccosine is the arcsine form shifted by pi/2, so x = 0
                                    ' gives pi/2.
                                    cur_val = (Math.Atan(-1 * Ops(j + 1) / (Math.Pow(-1 * Ops(j + 1) * Ops(j + 1) + 1, 0.5)))) + pi / 2
                                End If
                            ElseIf Calculator.DefInstance.ldeg.Visible And Calculator.DefInstance.cccos.Text = "cosx" Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_rad = Ops(j + 1) * pi / 180 'convert to rads
                                    cur_val = Math.Cos(cur_rad)
                                Else
                                    cur_rad = Ops(j + 1) * 180 / pi
                                    ' Uses the same arccosine form on the raw argument, with the
                                    ' result multiplied by 180 / pi.
                                    cur_rad = Math.Atan(-1 * Ops(j + 1) / (Math.Pow(-1 * Ops(j + 1) * Ops(j + 1) + 1, 0.5))) + pi / 2
                                    cur_val = cur_rad * 180 / pi
                                End If
                            End If
                        Case "hype"
                            If Calculator.DefInstance.lrad.Visible And Calculator.DefInstance.hyp.Visible Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    ' cosh(x) = (e^x + e^-x) / 2; the inverse ln(x + Sqrt(x^2 -
                                    ' 1)) gives NaN for x < 1.
                                    cur_val = (Math.Exp(Ops(j + 1)) + Math.Exp(-1 * Ops(j + 1))) / 2
                                Else
                                    cur_val = Math.Log(Ops(j + 1) + (Math.Pow(Ops(j + 1) * 1 * Ops(j + 1) - 1, 0.5)))
                                End If
                            ElseIf Calculator.DefInstance.ldeg.Visible And Calculator.DefInstance.hyp.Visible Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_rad = Ops(j + 1)
                                    cur_val = (Math.Exp(cur_rad) + Math.Exp(-cur_rad)) / 2
                                Else
                                    cur_rad = Ops(j + 1)
                                    cur_val = Math.Log(cur_rad + (Math.Pow(cur_rad * cur_rad - 1, 0.5)))
                                End If
                            End If
                    End Select
                    Select Case j - 1
                        Case Is <= 0
                            Ops(j + 1) = cur_val
                        Case Is >= 1
                            Select Case ArgInfo(j - 1)
                                Case "*"
                                    Ops(j + 1) = Ops(j - 1) * cur_val
                                Case "/"
                                    Ops(j + 1) = Ops(j - 1) / cur_val
                                Case "+", "-"
                                    Ops(j + 1) = cur_val
                            End Select
                    End Select


                Case "T"
                    Select Case trig
                        Case "normal"
                            If Calculator.DefInstance.lrad.Visible And Calculator.DefInstance.cccos.Text = "cosx" Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_val = Math.Tan(Ops(j + 1))
                                Else
                                    ' Math.Atan accepts any argument, so inverse tangent needs no
                                    ' domain check.
                                    cur_val = Math.Atan(Ops(j + 1))
                                End If
                            ElseIf Calculator.DefInstance.ldeg.Visible And Calculator.DefInstance.cccos.Text = "cosx" Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_rad = Ops(j + 1) * pi / 180 'convert to rads
                                    cur_val = Math.Tan(cur_rad)
                                Else
                                    cur_rad = Math.Atan(Ops(j + 1))
                                    cur_val = cur_rad * 180 / pi
                                End If
                            End If
                        Case "hype"
                            If Calculator.DefInstance.lrad.Visible And Calculator.DefInstance.hyp.Visible Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    ' Subtracting a negative makes the denominator e^x + e^-x,
                                    ' giving tanh.
                                    cur_val = (Math.Exp(Ops(j + 1)) - Math.Exp(-1 * Ops(j + 1))) / (Math.Exp(Ops(j + 1)) - -(Math.Exp(-Ops(j + 1))))
                                Else
                                    ' The inverse tangent form needs |x| < 1: x = 1 divides by
                                    ' zero, giving Infinity, and |x| > 1 takes the log of a
                                    ' negative, giving NaN.
                                    cur_val = Math.Log((1 + Ops(j + 1)) / (1 - Ops(j + 1))) / 2
                                End If
                            ElseIf Calculator.DefInstance.ldeg.Visible And Calculator.DefInstance.hyp.Visible Then
                                If Not Calculator.DefInstance.inv.Visible Then
                                    cur_rad = Ops(j + 1)
                                    cur_val = (Math.Exp(cur_rad) - Math.Exp(-1 * cur_rad)) / (Math.Exp(cur_rad) - -(Math.Exp(-cur_rad)))
                                Else
                                    cur_rad = Ops(j + 1)
                                    cur_val = Math.Log((1 + cur_rad) / (1 - cur_rad)) / 2
                                End If
                            End If
                    End Select
                    Select Case j - 1
                        Case Is <= 0
                            Ops(j + 1) = cur_val
                        Case Is >= 1
                            Select Case ArgInfo(j - 1)
                                Case "*"
                                    Ops(j + 1) = Ops(j - 1) * cur_val
                                Case "/"
                                    Ops(j + 1) = Ops(j - 1) / cur_val
                                Case "+", "-"
                                    Ops(j + 1) = cur_val
                            End Select
                    End Select

            End Select
        Next
        ' Copies each accumulated value back leftwards so the first slot of every +/- term holds
        ' the whole term.
        For j = k To 1 Step -1
            Select Case ArgInfo(j)
                Case "^"
                    Ops(j) = Ops(j + 1)
                Case "*"
                    Ops(j) = Ops(j + 1)
                Case "/"
                    Ops(j) = Ops(j + 1)
                Case "S", "C", "T"
                    Ops(j) = Ops(j + 1)
            End Select
        Next
        ' The first term starts the sum.
        Result = Ops(1)
        'This is to calculate the last calculations
        For j = 1 To k
            Select Case ArgInfo(j)
                Case "+"
                    Result = Result + Ops(j + 1)
                Case "-"
                    Result = Result - Ops(j + 1)
            End Select
        Next
        EvaluateExp = True
        Exit Function
ParserError:
        ' Runtime errors, such as the Byte overflow, end here and return False.
        MsgBox(Err.Description & Space(20), vbCritical + vbOKOnly, "Error!")
        Exit Function
    End Function


    ''' <summary>
    ''' Exact, case-sensitive match against the eight operator characters held at indexes 1 to 8;
    ''' lowercase letters do not count as operators.
    ''' </summary>
    Private Function IsOperation(ByVal Exp As String) As Boolean
        Dim OpSym(8) As String, i As Byte
        OpSym(1) = "*"
        OpSym(2) = "/"
        OpSym(3) = "+"
        OpSym(4) = "-"
        OpSym(5) = "^"
        OpSym(6) = "S"
        OpSym(7) = "C"
        OpSym(8) = "T"
        IsOperation = False
        For i = 1 To 8
            If Exp = OpSym(i) Then
                IsOperation = True
                Exit Function
            End If
        Next
    End Function

    Private Sub TraceError(ByVal Obj As Object, ByVal Position As Short, Optional ByVal Sel As Boolean = False)

    End Sub

    ''' <summary>
    ''' Callers pass OffSet plus the index in the current text, so Position counts from the start of
    ''' the top-level, already condensed expression.
    ''' </summary>
    Private Sub SetColor(ByVal Obj As Object, ByVal Position As Short, ByVal Color As Integer, Optional ByVal Bold As Boolean = False)

    End Sub
End Module
