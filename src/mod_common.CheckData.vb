Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic

Partial Module mod_common
	
	
	''' <summary>
	''' Any byte_sit other than 1 checks only for empty boxes.
	''' </summary>
	Sub check_data(ByVal byte_sit As Byte)
		
        ' Checks the ten equation text boxes on the main form and reports through two shared
        ' module variables instead of a return value. Each visible box that is empty, or in mode 1
        ' holds exactly "?", sets data_error to True and copies its text into dataerror. The empty
        ' checks for boxes 1 to 10 run first, then the "?" checks, so the last failing box in that
        ' order decides what dataerror holds.
        With MainForm.DefInstance
            ' Hidden boxes are skipped even when empty. Text is compared exactly with no trimming,
            ' so a box holding only spaces passes.
            If .TextBox_equ1.Visible And .TextBox_equ1.Text = "" Then
                ' dataerror receives only the failing box's text, which here is always the empty
                ' string. A later failure overwrites it, so it does not say which box failed.
                dataerror = .TextBox_equ1.Text
                ' data_error is only ever set to True in this routine and never cleared, so a True
                ' from an earlier call survives a later call on valid input. Likewise, dataerror
                ' keeps its old value when nothing fails.
                data_error = True
            End If
            If .TextBox_equ2.Visible And .TextBox_equ2.Text = "" Then
                dataerror = .TextBox_equ2.Text
                data_error = True
            End If
            If .TextBox_equ3.Visible And .TextBox_equ3.Text = "" Then
                dataerror = .TextBox_equ3.Text
                data_error = True
            End If
            If .TextBox_equ4.Visible And .TextBox_equ4.Text = "" Then
                dataerror = .TextBox_equ4.Text
                data_error = True
            End If
            If .TextBox_equ5.Visible And .TextBox_equ5.Text = "" Then
                dataerror = .TextBox_equ5.Text
                data_error = True
            End If
            If .TextBox_equ6.Visible And .TextBox_equ6.Text = "" Then
                dataerror = .TextBox_equ6.Text
                data_error = True
            End If
            If .TextBox_equ7.Visible And .TextBox_equ7.Text = "" Then
                dataerror = .TextBox_equ7.Text
                data_error = True
            End If
            If .TextBox_equ8.Visible And .TextBox_equ8.Text = "" Then
                dataerror = .TextBox_equ8.Text
                data_error = True
            End If
            If .TextBox_equ9.Visible And .TextBox_equ9.Text = "" Then
                dataerror = .TextBox_equ9.Text
                data_error = True
            End If
            ' And, rather than AndAlso, means Text is read even on hidden boxes. A hidden box can
            ' still never fail.
            If .TextBox_equ10.Visible And .TextBox_equ10.Text = "" Then
                dataerror = .TextBox_equ10.Text
                data_error = True
            End If

            ' In mode 1 a lone "?" also counts as missing. All boxes are still checked after the
            ' first failure, so the flag reflects any failure.
            Select Case byte_sit
                ' Any other byte value, including 0, leaves the Select with nothing more done.
                Case 1
                    ' Only an exact single "?" matches; text such as "?1" or " ?" passes.
                    If .TextBox_equ1.Visible And .TextBox_equ1.Text = "?" Then
                        ' These checks run after the empty checks, so a "?" here replaces an
                        ' earlier empty result. For example, with box 2 empty and box 5 holding
                        ' "?", dataerror ends as "?".
                        dataerror = .TextBox_equ1.Text
                        data_error = True
                    End If

                    If .TextBox_equ2.Visible And .TextBox_equ2.Text = "?" Then
                        dataerror = .TextBox_equ2.Text
                        data_error = True
                    End If

                    If .TextBox_equ3.Visible And .TextBox_equ3.Text = "?" Then
                        dataerror = .TextBox_equ3.Text
                        data_error = True
                    End If

                    If .TextBox_equ4.Visible And .TextBox_equ4.Text = "?" Then
                        dataerror = .TextBox_equ4.Text
                        data_error = True
                    End If

                    If .TextBox_equ5.Visible And .TextBox_equ5.Text = "?" Then
                        dataerror = .TextBox_equ5.Text
                        data_error = True
                    End If

                    If .TextBox_equ6.Visible And .TextBox_equ6.Text = "?" Then
                        dataerror = .TextBox_equ6.Text
                        data_error = True
                    End If

                    If .TextBox_equ7.Visible And .TextBox_equ7.Text = "?" Then
                        dataerror = .TextBox_equ7.Text
                        data_error = True
                    End If

                    If .TextBox_equ8.Visible And .TextBox_equ8.Text = "?" Then
                        dataerror = .TextBox_equ8.Text
                        data_error = True
                    End If

                    If .TextBox_equ9.Visible And .TextBox_equ9.Text = "?" Then
                        dataerror = .TextBox_equ9.Text
                        data_error = True
                    End If

                    If .TextBox_equ10.Visible And .TextBox_equ10.Text = "?" Then
                        ' Box 10 is tested last, so in mode 1 its "?" always wins over any earlier
                        ' failure stored in dataerror.
                        dataerror = .TextBox_equ10.Text
                        data_error = True
                    End If

            End Select
        End With

	End Sub
	
End Module
