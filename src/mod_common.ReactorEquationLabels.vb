' Sets up the equation-input area of MainForm for a chosen reactor equation. reactorcstr maps an
' equation number to three things: how many label and text-box rows to reveal, the caption for
' each revealed label, and a picture file name. It hands the revealing to equations_text_true,
' which turns on the first n rows, and it leaves the picture name in filename. Neither method
' hides rows or clears text boxes, so rows shown by an earlier call stay visible unless something
' else resets them first.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.math
Partial Module mod_common
    ''' <summary>
    ''' Makes the first nu_mber label/text-box pairs visible, starting at row 1. Each case repeats
    ''' the rows of the case before it plus one more, so the visible rows always form an unbroken
    ''' block from 1 to nu_mber. It only ever sets Visible to True, so rows above nu_mber keep
    ''' whatever visibility they already had. A value of 0 or above 10 matches no case and changes
    ''' nothing.
    ''' </summary>
    Private Sub equations_text_true(ByVal nu_mber As Byte) ' funciton display true and set the text, below the image
        With MainForm.DefInstance
            ' Example: nu_mber = 4 shows Lab_equs1 to Lab_equs4 and TextBox_equ1 to TextBox_equ4,
            ' while Lab_equs5 onward are not touched.
            Select Case nu_mber
                Case Is = 1
                    .Lab_equs1.Visible = True
                    .TextBox_equ1.Visible = True
                Case Is = 2
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True

                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                Case Is = 3
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                Case Is = 4
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .Lab_equs4.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                    .TextBox_equ4.Visible = True
                Case Is = 5
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .Lab_equs4.Visible = True
                    .Lab_equs5.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                    .TextBox_equ4.Visible = True
                    .TextBox_equ5.Visible = True
                Case Is = 6
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .Lab_equs4.Visible = True
                    .Lab_equs5.Visible = True
                    .Lab_equs6.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                    .TextBox_equ4.Visible = True
                    .TextBox_equ5.Visible = True
                    .TextBox_equ6.Visible = True
                Case Is = 7
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .Lab_equs4.Visible = True
                    .Lab_equs5.Visible = True
                    .Lab_equs6.Visible = True
                    .Lab_equs7.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                    .TextBox_equ4.Visible = True
                    .TextBox_equ5.Visible = True
                    .TextBox_equ6.Visible = True
                    .TextBox_equ7.Visible = True
                Case Is = 8
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .Lab_equs4.Visible = True
                    .Lab_equs5.Visible = True
                    .Lab_equs6.Visible = True
                    .Lab_equs7.Visible = True
                    .Lab_equs8.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                    .TextBox_equ4.Visible = True
                    .TextBox_equ5.Visible = True
                    .TextBox_equ6.Visible = True
                    .TextBox_equ7.Visible = True
                    .TextBox_equ8.Visible = True
                Case Is = 9
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .Lab_equs4.Visible = True
                    .Lab_equs5.Visible = True
                    .Lab_equs6.Visible = True
                    .Lab_equs7.Visible = True
                    .Lab_equs8.Visible = True
                    .Lab_equs9.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                    .TextBox_equ4.Visible = True
                    .TextBox_equ5.Visible = True
                    .TextBox_equ6.Visible = True
                    .TextBox_equ7.Visible = True
                    .TextBox_equ8.Visible = True
                    .TextBox_equ9.Visible = True
                ' Ten is the highest count handled here; any larger value falls outside every
                ' case.
                Case Is = 10
                    .Lab_equs1.Visible = True
                    .Lab_equs2.Visible = True
                    .Lab_equs3.Visible = True
                    .Lab_equs4.Visible = True
                    .Lab_equs5.Visible = True
                    .Lab_equs6.Visible = True
                    .Lab_equs7.Visible = True
                    .Lab_equs8.Visible = True
                    .Lab_equs9.Visible = True
                    .Lab_equs10.Visible = True
                    .TextBox_equ1.Visible = True
                    .TextBox_equ2.Visible = True
                    .TextBox_equ3.Visible = True
                    .TextBox_equ4.Visible = True
                    .TextBox_equ5.Visible = True
                    .TextBox_equ6.Visible = True
                    .TextBox_equ7.Visible = True
                    .TextBox_equ8.Visible = True
                    .TextBox_equ9.Visible = True
                    .TextBox_equ10.Visible = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Chooses the input layout for equation receq: the row count passed to equations_text_true,
    ''' the caption for each revealed label and the picture name. Cases 1 to 6 use vbreactb.wmf and
    ''' cases 8 to 14 use vbreactcstr.wmf. Only the labels of the revealed rows get new text; the
    ''' captions of other rows and the contents of every text box stay as they were.
    ''' </summary>
    Public Sub reactorcstr(ByVal receq As Byte)
        ' This default is set before the Select, so any receq with no case (0, 7, or 15 and above)
        ' ends with the blank picture while the form's controls stay unchanged.
        filename = "\picclear.wmf" ' no picture to display
        With MainForm.DefInstance
            Select Case receq
                Case Is = 1
                    ' The count passed here must match the number of captions set below. A smaller
                    ' count would leave captioned rows hidden, and a larger one would show rows
                    ' still carrying captions from an earlier equation.
                    equations_text_true(3)
                    .Lab_equs1.Text = "Fao ="
                    .Lab_equs2.Text = "Vo ="
                    .Lab_equs3.Text = "Cao ="
                    ' The name stays in filename after the Sub returns.
                    filename = "\vbreactb.wmf"
                Case Is = 2
                    equations_text_true(3)
                    .Lab_equs1.Text = "t ="
                    .Lab_equs2.Text = "Nao ="
                    .Lab_equs3.Text = "Xa ="
                    filename = "\vbreactb.wmf"
                Case Is = 3
                    equations_text_true(4)
                    .Lab_equs1.Text = "V ="
                    .Lab_equs2.Text = "Vo ="
                    .Lab_equs3.Text = "Ea ="
                    .Lab_equs4.Text = "Xa ="
                    filename = "\vbreactb.wmf"
                Case Is = 4
                    equations_text_true(3)
                    .Lab_equs1.Text = "Ca ="
                    .Lab_equs2.Text = "Na ="
                    .Lab_equs3.Text = "V ="
                    filename = "\vbreactb.wmf"
                Case Is = 5
                    equations_text_true(5)
                    .Lab_equs1.Text = "Cao ="
                    .Lab_equs2.Text = "Nao ="
                    .Lab_equs3.Text = "Xa ="
                    .Lab_equs4.Text = "Vo ="
                    .Lab_equs5.Text = "Ea ="
                    filename = "\vbreactb.wmf"
                Case Is = 6
                    equations_text_true(4)
                    .Lab_equs1.Text = "Ca ="
                    .Lab_equs2.Text = "Cao ="
                    .Lab_equs3.Text = "Xa ="
                    .Lab_equs4.Text = "Ea ="
                    filename = "\vbreactb.wmf"

                ' There is no Case 7, so receq = 7 matches nothing: no rows are revealed, no
                ' captions change, and filename keeps the blank-picture default set above.
                Case Is = 8
                    equations_text_true(3)
                    .Lab_equs1.Text = "Fa ="
                    .Lab_equs2.Text = "Fao ="
                    .Lab_equs3.Text = "Xa ="
                    filename = "\vbreactcstr.wmf"
                Case Is = 9
                    ' Worked example: receq = 9 reveals rows 1 to 4 with the captions "V =", "Fao
                    ' =", "Xa =" and "-ra =", and sets vbreactcstr.wmf as the picture. Rows 5 to
                    ' 10 are neither shown nor hidden.
                    equations_text_true(4)
                    .Lab_equs1.Text = "V ="
                    .Lab_equs2.Text = "Fao ="
                    .Lab_equs3.Text = "Xa ="
                    .Lab_equs4.Text = "-ra ="
                    filename = "\vbreactcstr.wmf"
                Case Is = 10
                    equations_text_true(4)
                    .Lab_equs1.Text = "Ts ="
                    .Lab_equs2.Text = "Cao ="
                    .Lab_equs3.Text = "Xa ="
                    .Lab_equs4.Text = "-ra ="
                    filename = "\vbreactcstr.wmf"
                ' Cases 10, 11 and 12 all start with the Ts caption but differ in the rows after
                ' it and in row count (4, 3 and 3).
                Case Is = 11
                    equations_text_true(3)
                    .Lab_equs1.Text = "Ts ="
                    .Lab_equs2.Text = "v ="
                    .Lab_equs3.Text = "Vo ="
                    filename = "\vbreactcstr.wmf"
                Case Is = 12
                    equations_text_true(3)
                    .Lab_equs1.Text = "Ts ="
                    .Lab_equs2.Text = "V ="
                    .Lab_equs3.Text = "v ="
                    filename = "\vbreactcstr.wmf"
                Case Is = 13
                    equations_text_true(5)
                    .Lab_equs1.Text = "Tm ="
                    .Lab_equs2.Text = "V ="
                    .Lab_equs3.Text = "Vo ="
                    .Lab_equs4.Text = "Ea ="
                    .Lab_equs5.Text = "Xa ="
                    filename = "\vbreactcstr.wmf"
                Case Is = 14
                    ' Five rows is the largest layout chosen in this Sub, so rows 6 to 10 are
                    ' never turned on here, even though equations_text_true handles up to ten.
                    equations_text_true(5)
                    .Lab_equs1.Text = "V ="
                    .Lab_equs2.Text = "Fao ="
                    .Lab_equs3.Text = "Xa2 ="
                    .Lab_equs4.Text = "Xa1 ="
                    .Lab_equs5.Text = "-ra ="
                    filename = "\vbreactcstr.wmf"
            End Select
        End With
    End Sub
End Module
