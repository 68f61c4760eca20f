Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Partial Module mod_common
    ''' <summary>
    ''' Shows the input fields for formula number eeq and writes each field's symbol into its label.
    ''' </summary>
    Public Sub elect_eqs(ByVal eeq As Integer)
        ' Any run-time error inside the Select jumps to the label error_pro, so a bad form state
        ' reaches the shared handler instead of the caller.
        On Error GoTo error_pro
        ' Every label write targets the single default instance of MainForm, not a form passed in
        ' by the caller.
        With MainForm.DefInstance
            ' Each case calls equations_text_true with the number of quantities in the formula,
            ' then sets exactly that many labels, starting at Lab_equs1.
            Select Case eeq
                ' A value of eeq that matches no Case below, such as 0 or any number above 55,
                ' skips every branch: equations_text_true is not called, no label text is written,
                ' and control reaches Exit Sub normally.
                Case 55
                    ' Case 55 is the only case with six fields, so it is the only one that uses
                    ' Lab_equs6.
                    equations_text_true(6)
                    ' The six labels are written in one fixed order, so for this formula field 1
                    ' shows C and field 6 shows r1; each symbol text carries its own trailing "=",
                    ' which is what the user sees beside the field.
                    .Lab_equs1.Text = "C="
                    .Lab_equs2.Text = "Eo="
                    .Lab_equs3.Text = "Er="
                    .Lab_equs4.Text = "l="
                    .Lab_equs5.Text = "r2="
                    .Lab_equs6.Text = "r1="
                ' Case 54 keeps C, Eo and Er in the first three fields as case 55 does, but
                ' replaces l, r2 and r1 with A and a, which is why it asks equations_text_true for
                ' five fields, not six.
                Case 54
                    equations_text_true(5)
                    .Lab_equs1.Text = "C="
                    .Lab_equs2.Text = "Eo="
                    .Lab_equs3.Text = "Er="
                    .Lab_equs4.Text = "A="
                    .Lab_equs5.Text = "a="
                Case 53
                    equations_text_true(4)
                    .Lab_equs1.Text = "P="
                    .Lab_equs2.Text = "V="
                    .Lab_equs3.Text = "I="
                    .Lab_equs4.Text = "@="
                Case 52
                    equations_text_true(4)
                    .Lab_equs1.Text = "Q="
                    .Lab_equs2.Text = "V="
                    .Lab_equs3.Text = "I="
                    .Lab_equs4.Text = "@="
                Case 51
                    ' Case 51 asks for two fields, so only Lab_equs1 and Lab_equs2 receive text
                    ' from this call.
                    equations_text_true(2)
                    .Lab_equs1.Text = "I="
                    .Lab_equs2.Text = "Iph="
                ' Cases 48 and 50 set identical labels, and so do 49 and 51. The labels alone do
                ' not tell these formulas apart.
                Case 50
                    equations_text_true(2)
                    .Lab_equs1.Text = "V="
                    .Lab_equs2.Text = "Vph="
                Case 49
                    equations_text_true(2)
                    .Lab_equs1.Text = "I="
                    .Lab_equs2.Text = "Iph="
                Case 48
                    equations_text_true(2)
                    .Lab_equs1.Text = "V="
                    .Lab_equs2.Text = "Vph="
                Case 47
                    equations_text_true(3)
                    .Lab_equs1.Text = "Q="
                    .Lab_equs2.Text = "I="
                    .Lab_equs3.Text = "X="
                Case 46
                    equations_text_true(4)
                    .Lab_equs1.Text = "Q="
                    .Lab_equs2.Text = "V="
                    .Lab_equs3.Text = "I="
                    .Lab_equs4.Text = "@="
                Case 45
                    equations_text_true(3)
                    .Lab_equs1.Text = "P="
                    .Lab_equs2.Text = "I="
                    .Lab_equs3.Text = "R="
                Case 44
                    equations_text_true(4)
                    .Lab_equs1.Text = "P="
                    .Lab_equs2.Text = "V="
                    .Lab_equs3.Text = "I="
                    .Lab_equs4.Text = "@="
                ' Case 43 reuses z and @ from the neighbouring cases but puts X in field 1, so the
                ' first field is not always a voltage or current symbol.
                Case 43
                    equations_text_true(3)
                    .Lab_equs1.Text = "X="
                    .Lab_equs2.Text = "z="
                    .Lab_equs3.Text = "@="
                Case 42
                    equations_text_true(3)
                    .Lab_equs1.Text = "S="
                    .Lab_equs2.Text = "V="
                    .Lab_equs3.Text = "I="
                Case 41
                    equations_text_true(3)
                    .Lab_equs1.Text = "I="
                    .Lab_equs2.Text = "V="
                    .Lab_equs3.Text = "z="
                Case 40
                    equations_text_true(3)
                    .Lab_equs1.Text = "V="
                    .Lab_equs2.Text = "I="
                    .Lab_equs3.Text = "z="
                ' Case 39 uses two fields, Y first and z second.
                Case 39
                    equations_text_true(2)
                    .Lab_equs1.Text = "Y="
                    .Lab_equs2.Text = "z="

                ' The symbol "@max=" appears in field 1 for case 38 but in field 3 for case 37, so
                ' a given symbol does not keep one position across formulas.
                Case 38
                    equations_text_true(4)
                    .Lab_equs1.Text = "@max="
                    .Lab_equs2.Text = "l="
                    .Lab_equs3.Text = "d="
                    .Lab_equs4.Text = "B="
                Case 37
                    equations_text_true(4)
                    .Lab_equs1.Text = "Vi="
                    .Lab_equs2.Text = "w="
                    .Lab_equs3.Text = "@max="
                    .Lab_equs4.Text = "t="
                ' Cases 36, 37 and 34 all put Vi in field 1 but differ after it: 36 uses B, l, v;
                ' 37 uses w, @max, t; 34 uses only N and d@/dt, for three fields.
                Case 36
                    equations_text_true(4)
                    .Lab_equs1.Text = "Vi="
                    .Lab_equs2.Text = "B="
                    .Lab_equs3.Text = "l="
                    .Lab_equs4.Text = "v="
                Case 34
                    equations_text_true(3)
                    .Lab_equs1.Text = "Vi="
                    .Lab_equs2.Text = "N="
                    .Lab_equs3.Text = "d@/dt="
                ' Cases 33 and 32 both take four fields with B second; 33 ends with l and I, while
                ' 32 ends with A and Uo.
                Case 33
                    equations_text_true(4)
                    .Lab_equs1.Text = "Fl="
                    .Lab_equs2.Text = "B="
                    .Lab_equs3.Text = "l="
                    .Lab_equs4.Text = "I="
                Case 32
                    equations_text_true(4)
                    .Lab_equs1.Text = "Fm="
                    .Lab_equs2.Text = "B="
                    .Lab_equs3.Text = "A="
                    .Lab_equs4.Text = "Uo="
                Case 31
                    equations_text_true(3)
                    .Lab_equs1.Text = "Wm="
                    .Lab_equs2.Text = "L="
                    .Lab_equs3.Text = "I="
                Case 30
                    equations_text_true(4)
                    .Lab_equs1.Text = "Wm="
                    .Lab_equs2.Text = "N="
                    .Lab_equs3.Text = "I="
                    .Lab_equs4.Text = "@="
                Case 29
                    equations_text_true(3)
                    .Lab_equs1.Text = "S="
                    .Lab_equs2.Text = "F="
                    .Lab_equs3.Text = "@="
                Case 28
                    equations_text_true(3)
                    .Lab_equs1.Text = "L="
                    .Lab_equs2.Text = "N="
                    .Lab_equs3.Text = "I="

                ' Case 27 lists H, B, Ur and Uo, sharing B and Uo with case 32 but in different
                ' positions.
                Case 27
                    equations_text_true(4)
                    .Lab_equs1.Text = "H="
                    .Lab_equs2.Text = "B="
                    .Lab_equs3.Text = "Ur="
                    .Lab_equs4.Text = "Uo="
                Case 26
                    equations_text_true(3)
                    .Lab_equs1.Text = "L="
                    .Lab_equs2.Text = "N="
                    .Lab_equs3.Text = "S="
                Case 25
                    equations_text_true(4)
                    .Lab_equs1.Text = "L="
                    .Lab_equs2.Text = "N="
                    .Lab_equs3.Text = "@="
                    .Lab_equs4.Text = "I="
                Case 24
                    equations_text_true(4)
                    .Lab_equs1.Text = "@="
                    .Lab_equs2.Text = "N="
                    .Lab_equs3.Text = "I="
                    .Lab_equs4.Text = "S="

                ' Cases 23 and 29 share F and S, but 23 puts @ first and S third, while 29 puts S
                ' first and @ third.
                Case 23
                    equations_text_true(3)
                    .Lab_equs1.Text = "@="
                    .Lab_equs2.Text = "F="
                    .Lab_equs3.Text = "S="
                Case 22
                    equations_text_true(3)
                    .Lab_equs1.Text = "B="
                    .Lab_equs2.Text = "@="
                    .Lab_equs3.Text = "A="
                Case 21
                    equations_text_true(3)
                    .Lab_equs1.Text = "J="
                    .Lab_equs2.Text = "I="
                    .Lab_equs3.Text = "A="

                Case 20
                    equations_text_true(4)
                    .Lab_equs1.Text = "W="
                    .Lab_equs2.Text = "I="
                    .Lab_equs3.Text = "R="
                    .Lab_equs4.Text = "t="
                ' Cases 19 and 20 also set identical labels.
                Case 19
                    equations_text_true(4)
                    .Lab_equs1.Text = "W="
                    .Lab_equs2.Text = "V="
                    .Lab_equs3.Text = "R="
                    .Lab_equs4.Text = "t="
                Case 18
                    equations_text_true(4)
                    .Lab_equs1.Text = "W="
                    .Lab_equs2.Text = "I="
                    .Lab_equs3.Text = "V="
                    .Lab_equs4.Text = "t="
                ' Cases 1 to 17 are listed after 18 to 55. Select Case matches by value, so the
                ' listed order does not change which case runs.
                Case 1
                    ' Case 1 uses three fields, Reff then R1 and R2; cases 2 and 3 keep R1 and R2
                    ' as their last two fields.
                    equations_text_true(3)
                    .Lab_equs1.Text = "Reff="
                    .Lab_equs2.Text = "R1="
                    .Lab_equs3.Text = "R2="
                Case 2
                    ' Case 2 leads with E2 and E, case 3 with I2 and I, each followed by R1 and R2
                    ' in fields 3 and 4.
                    equations_text_true(4)
                    .Lab_equs1.Text = "E2="
                    .Lab_equs2.Text = "E="
                    .Lab_equs3.Text = "R1="
                    .Lab_equs4.Text = "R2="
                Case 3
                    equations_text_true(4)
                    .Lab_equs1.Text = "I2="
                    .Lab_equs2.Text = "I="
                    .Lab_equs3.Text = "R1="
                    .Lab_equs4.Text = "R2="
                ' Cases 4, 5 and 6 all lead with P in three fields; the other two are E and I, E
                ' and R, then R and I.
                Case 4
                    equations_text_true(3)
                    .Lab_equs1.Text = "P="
                    .Lab_equs2.Text = "E="
                    .Lab_equs3.Text = "I="
                Case 5
                    equations_text_true(3)
                    .Lab_equs1.Text = "P="
                    .Lab_equs2.Text = "E="
                    .Lab_equs3.Text = "R="
                Case 6
                    equations_text_true(3)
                    .Lab_equs1.Text = "P="
                    .Lab_equs2.Text = "R="
                    .Lab_equs3.Text = "I="
                ' Cases 7 and 9 both end with C and E and differ only in field 1, Ec versus q.
                Case 7
                    equations_text_true(3)
                    .Lab_equs1.Text = "Ec="
                    .Lab_equs2.Text = "C="
                    .Lab_equs3.Text = "E="
                Case 8
                    equations_text_true(3)
                    .Lab_equs1.Text = "Tc="
                    .Lab_equs2.Text = "R="
                    .Lab_equs3.Text = "C="
                Case 9
                    equations_text_true(3)
                    .Lab_equs1.Text = "q="
                    .Lab_equs2.Text = "C="
                    .Lab_equs3.Text = "E="
                ' Field 3 holds the whole rate "dE/dt" as one input, as case 14 does with "dI/dt"
                ' and case 34 with "d@/dt".
                Case 10
                    equations_text_true(3)
                    .Lab_equs1.Text = "I="
                    .Lab_equs2.Text = "C="
                    .Lab_equs3.Text = "dE/dt="
                Case 11
                    equations_text_true(3)
                    .Lab_equs1.Text = "Xc="
                    .Lab_equs2.Text = "f="
                    .Lab_equs3.Text = "C="
                Case 12
                    equations_text_true(3)
                    .Lab_equs1.Text = "EI="
                    .Lab_equs2.Text = "L="
                    .Lab_equs3.Text = "I="
                Case 13
                    equations_text_true(3)
                    .Lab_equs1.Text = "TI="
                    .Lab_equs2.Text = "L="
                    .Lab_equs3.Text = "R="
                Case 14
                    equations_text_true(3)
                    .Lab_equs1.Text = "E="
                    .Lab_equs2.Text = "L="
                    .Lab_equs3.Text = "dI/dt="
                Case 15
                    equations_text_true(3)
                    .Lab_equs1.Text = "Xl="
                    .Lab_equs2.Text = "f="
                    .Lab_equs3.Text = "L="
                ' Case 16 puts f in field 1, while case 15 has f in field 2 after Xl; both use L,
                ' but only 16 adds C.
                Case 16
                    equations_text_true(3)
                    .Lab_equs1.Text = "f="
                    .Lab_equs2.Text = "L="
                    .Lab_equs3.Text = "C="
                Case 17
                    ' Each label here pairs two symbols in one field, for example "Es(Ns)=".
                    equations_text_true(4)
                    ' Field 1 pairs Es with Ns and field 2 pairs Ep with Np, while fields 3 and 4
                    ' pair a turn count with a current.
                    .Lab_equs1.Text = "Es(Ns)="
                    .Lab_equs2.Text = "Ep(Np)="
                    .Lab_equs3.Text = "Ns(Ip)="
                    .Lab_equs4.Text = "Np(Is)="
            End Select
        End With
        ' Exit Sub keeps a successful run from falling through into the handler below.
        Exit Sub
' Err still holds the failed statement's error when error_pro runs, since nothing between the jump
' and the call resets it; label writes made before the failure stay on the form.
error_pro:
        ' This calls the shared error routine, which has the same name as the line label above.
        ' There is no Resume, so after it returns the Sub ends and the remaining labels stay
        ' unset.
        error_pro()
    End Sub
End Module
