' Turns the current Visual Basic Err state into a message box whose wording depends on the error
' number. Callers must run error_pro inside an error handler before Err is cleared or reset, since
' it reads Err.Number and Err.Description directly.
Option Strict Off
Option Explicit On
Module mod_error
    Sub error_pro()
        Dim lineA As String
        ' Shared text for the overflow case only. Err.Number and Err.Description are appended with
        ' no separator, so number 6 runs straight into its description.
        lineA = "Error : Calculation overflow Error has occured. This error is generally caused by incorrect data, Hence try to " & " adjust your data entered, contact www.helpdesk.example , if this problem persists, quote the following error number & Description.. "
        Select Case Err.Number
            Case 6
                MsgBox(lineA & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            Case 11
                MsgBox("Error : Calculation division by zero has occured, This error is generally caused by incorrect data, Hence try to " & " adjust your data entered, contact www.helpdesk.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            Case 13
                MsgBox("Error : Incompatable data error has occured, This error is generally caused by incorrect data, Hence try to " & " adjust your data entered, contact www.helpdesk.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            ' Both file-related numbers share one message.
            Case 52, 53
                MsgBox("Error : File cannot be found or Incorrect file number, ensure the file you are looking " & "for exists !, contact www.helpdesk.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
                Exit Sub
            ' Error 5 gets mathematical wording, and control then leaves the Select like the other
            ' branches.
            Case 5
                MsgBox("A illegal Mathematical error has occurred, Re - check data entered and ensure Mathematically" & " the numbers can be solved for !, contact www.helpdesk.example , if this problem persists, quote the" & " following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
            ' Catch-all for the remaining numbers up to 10000. Zero, negative or larger numbers
            ' match no case, so no message appears.
            Case 1 To 4, 7 To 10, 12, 14 To 51, 54 To 10000
                MsgBox("Error : Undetermined error has occured, contact www.helpdesk.example , if this problem persists, quote the following error number & Description.. " & Err.Number & Err.Description, MsgBoxStyle.Information)
        End Select
    End Sub
End Module
