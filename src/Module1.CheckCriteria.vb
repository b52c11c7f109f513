' Decides whether a value taken from an email meets one database criterion, using a
' case-insensitive comparison whose mode is chosen by the Compare text; the result is a Boolean,
' and entry and any exception are written to the log.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Text.RegularExpressions

Partial Module Module1


    Public Function CheckCriteria(ByVal eMailValue As String, ByVal DBValue As String, ByVal Compare As String) As Boolean
        Dim iStep As Integer = 10
        Try
            iStep = 20 : Call WriteLogFile("Entering: " & System.Reflection.MethodInfo.GetCurrentMethod.Name, True)

            ' Because the criterion is trimmed before the test, a blank or spaces-only criterion
            ' accepts any email value, whatever the mode.
            iStep = 30 : If Trim(DBValue) = "" Then ' empty string should match
                iStep = 40 : CheckCriteria = True
                iStep = 50 : Exit Function
            End If

            ' Modes must equal these labels after uppercasing, spelling included; an unknown mode
            ' matches no case, and the function returns False.
            iStep = 70 : Select Case UCase(Compare)
                Case "MATCH ENTIRE STRING"
                    iStep = 80 : If UCase(eMailValue) = UCase(DBValue) Then
                        iStep = 90 : CheckCriteria = True
                        iStep = 100
                    Else
                        iStep = 110 : CheckCriteria = False
                        iStep = 120
                    End If
                    iStep = 130
                Case "BEGINING OF LINE"
                    ' The second test also finds the criterion right after any CRLF, so "Hi" &
                    ' vbCrLf & "Subject: x" against "subject" returns True.
                    iStep = 140 : If Left(UCase(eMailValue), Len(DBValue)) = UCase(DBValue) Then
                        iStep = 150 : CheckCriteria = True
                        iStep = 160
                    ElseIf InStr(UCase(eMailValue), vbCrLf & UCase(DBValue)) <> 0 Then
                        iStep = 170 : CheckCriteria = True
                        iStep = 180
                    Else
                        iStep = 190 : CheckCriteria = False
                        iStep = 200
                    End If
                    iStep = 210
                Case "ANYWHERE IN STRING"
                    iStep = 220 : If InStr(UCase(eMailValue), UCase(DBValue)) <> 0 Then
                        iStep = 230 : CheckCriteria = True
                        iStep = 240
                    Else
                        iStep = 250 : CheckCriteria = False
                        iStep = 260
                    End If
                    iStep = 270
            End Select
            iStep = 280
        Catch myError As Exception
            ' After logging, the function returns whatever was assigned before the exception, or
            ' False if nothing was.
            iStep = 290 : Call WriteLogFile("Error Sub: " & System.Reflection.MethodInfo.GetCurrentMethod.Name & ", Message: " & myError.Message & ",  ERL: " & CStr(Err.Erl), True)
            iStep = 300
        End Try
    End Function

End Module
