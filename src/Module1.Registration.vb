Imports System.Reflection

Partial Module Module1
    ''' <summary>
    ''' Every Crypt and DeCrypt call shown passes this value as the password. Stored registration
    ''' codes and the encoded WKID dates are both produced through it.
    ''' </summary>
    Public Const CryptKey As String = "WEBMAIL2CONTACT"

    ''' <summary>
    ''' The password's character codes are summed and scaled into Ctot, but EncryptPassword is then
    ''' set to 9, so the shifts below use 9. Each character moves by a fixed amount that depends on
    ''' its position and repeats every six characters: +5, -3, +10, -2, +9, -7. For example, "AB"
    ''' becomes 65+5=70 "F" and 66-3=63 "?". With ReadableCheck, a result outside 33..126 is
    ''' wrapped: a space in position 4 gives 32-2=30, and 30+33=63 "?". Without ReadableCheck, Chr
    ''' is applied to the raw shifted code.
    ''' </summary>
    Function Crypt(ByRef TextToEncrypt As Object, ByRef EncryptPassword As Object, Optional ByVal ReadableCheck As Boolean = True) As String
        ' StartDl holds the current character code and EndDl indexes the password. Ctot holds
        ' first the password sum and then each shifted code. tmp is the position counter, which
        ' runs 1..5 and then 0, so it picks the shift.
        Dim Ctot, StartDl, EndDl, WCounter, tmp As Integer
        ' The result is built by appending one character per input character, so the output has
        ' the same length as the input.
        Dim ResultString As String

10:     Try

20:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod().Name, True)

30:         WCounter = 0 'wcounter is the working counter
40:         StartDl = 0
50:         EndDl = 0
60:         Ctot = 0 'character total
70:         tmp = 0
80:         ResultString = ""

90:         For EndDl = 1 To Len(EncryptPassword)
100:            StartDl = Asc(Mid(EncryptPassword, EndDl, 1))
110:            Ctot = Ctot + StartDl
120:        Next

            ' Do a salt
130:        Ctot = Int((Ctot * 0.1) / 6)
140:        EncryptPassword = Ctot
150:        EncryptPassword = 9

160:        tmp = 0
170:        For WCounter = 1 To Len(TextToEncrypt)
180:            StartDl = Asc(Mid(TextToEncrypt, WCounter, 1))
190:            tmp = tmp + 1

200:            If tmp = 6 Then tmp = 0

210:            Ctot = 0
220:            If tmp = 0 Then Ctot = StartDl - (EncryptPassword - 2)
230:            If tmp = 1 Then Ctot = StartDl + (EncryptPassword - 5)
240:            If tmp = 2 Then Ctot = StartDl - (EncryptPassword - 4)
250:            If tmp = 3 Then Ctot = StartDl + (EncryptPassword - 2)
260:            If tmp = 4 Then Ctot = StartDl - (EncryptPassword - 3)
270:            If tmp = 5 Then Ctot = StartDl + (EncryptPassword - 5)

280:            Ctot = Ctot + tmp

290:            If ReadableCheck = True Then
300:                If Ctot > 32 And Ctot < 127 Then
310:                    ResultString = ResultString & Chr(Ctot)
320:                Else
330:                    If Ctot < 33 Then
340:                        ResultString = ResultString & Chr(Ctot + 33)
350:                    ElseIf Ctot - 126 < 33 Then
360:                        ResultString = ResultString & Chr(Ctot - 126 + 33)
370:                    Else
380:                        ResultString = ResultString & Chr(Ctot - 126)
390:                    End If
400:                End If
410:            Else
420:                ResultString = ResultString & Chr(Ctot)
430:            End If
440:        Next

450:        Crypt = ResultString


460:    Catch ex As Exception
470:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' A failure returns an empty string. ValidateSerialNumber only compares when RegCode
            ' is non-empty, so a failed Crypt never matches a stored code.
            Crypt = ""
480:    End Try

    End Function

    ''' <summary>
    ''' Mirrors Crypt, with each offset's sign reversed and tmp subtracted instead of added. For
    ''' example, "6" (54) in position 1 gives 54-4-1=49 "1", which is what Crypt turned into "6".
    ''' Empty input returns "" at once. Used with ReadableCheck False for the WKID dates, where no
    ''' wrapping is applied. Its entry log line is written according to InDebugMode rather than
    ''' always.
    ''' </summary>
    Function DeCrypt(ByRef TextToEncrypt As Object, ByRef EncryptPassword As Object, Optional ByVal ReadableCheck As Boolean = True) As String
        Dim Ctot, StartDl, EndDl, WCounter, tmp As Integer
        Dim ResultString As String

10:     Try

20:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod().Name, InDebugMode)

30:         WCounter = 0 'wcounter is the working counter
40:         StartDl = 0
50:         EndDl = 0
60:         Ctot = 0 'character total
70:         tmp = 0
80:         ResultString = ""

90:         If TextToEncrypt = "" Then
100:            DeCrypt = ""
110:            Exit Function
120:        End If

130:        For EndDl = 1 To Len(EncryptPassword)
140:            StartDl = Asc(Mid(EncryptPassword, EndDl, 1))
150:            Ctot = Ctot + StartDl
160:        Next

            ' Do a salt
170:        Ctot = Int((Ctot * 0.1) / 6)
180:        EncryptPassword = Ctot
190:        EncryptPassword = 9

200:        tmp = 0
210:        For WCounter = 1 To Len(TextToEncrypt)
220:            StartDl = Asc(Mid(TextToEncrypt, WCounter, 1))
230:            tmp = tmp + 1

240:            If tmp = 6 Then tmp = 0

250:            Ctot = 0
260:            If tmp = 0 Then Ctot = StartDl + (EncryptPassword - 2)
270:            If tmp = 1 Then Ctot = StartDl - (EncryptPassword - 5)
280:            If tmp = 2 Then Ctot = StartDl + (EncryptPassword - 4)
290:            If tmp = 3 Then Ctot = StartDl - (EncryptPassword - 2)
300:            If tmp = 4 Then Ctot = StartDl + (EncryptPassword - 3)
310:            If tmp = 5 Then Ctot = StartDl - (EncryptPassword - 5)

320:            Ctot = Ctot - tmp

330:            If ReadableCheck = True Then
340:                If Ctot > 32 And Ctot < 127 Then
350:                    ResultString = ResultString & Chr(Ctot)
360:                Else
370:                    If Ctot < 33 Then
380:                        ResultString = ResultString & Chr(Ctot + 33)
390:                    ElseIf Ctot - 126 < 33 Then
400:                        ResultString = ResultString & Chr(Ctot - 126 + 33)
410:                    Else
420:                        ResultString = ResultString & Chr(Ctot - 126)
430:                    End If
440:                End If
450:            Else
460:                ResultString = ResultString & Chr(Ctot)
470:            End If
480:        Next

490:        DeCrypt = ResultString


500:    Catch ex As Exception
510:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' A failed decode yields "", which CheckInGracePeriod handles exactly as a missing
            ' WKID value.
            DeCrypt = ""
520:    End Try

    End Function
    ''' <summary>
    ''' RegFname, RegLname and RegeMail from the module globals are joined, uppercased and stripped
    ''' of spaces, then encoded with CryptKey and compared with RegCode. GetRegData must run first
    ''' to fill these globals. The middle initial is not part of this string. An empty RegCode or a
    ''' mismatch leaves the result False.
    ''' </summary>
    Function ValidateSerialNumber() As Boolean

10:     Try
20:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod().Name, True)

30:         If RegCode = "" Then
40:             ValidateSerialNumber = False
50:         ElseIf Crypt(UCase(Replace((RegFname) & UCase(RegLname) & UCase(RegeMail), " ", "")), CryptKey) = RegCode And RegCode <> "" Then
60:             ValidateSerialNumber = True
70:         End If

80:     Catch ex As Exception
90:         WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' Any error counts as not registered.
            ValidateSerialNumber = False
100:    End Try

    End Function
    ''' <summary>
    ''' Loads the registration fields from RegistryRegKey and the notification settings from
    ''' RegistrySettingsKey into module globals. SMSNumber is read from RegistryRegKey. Numeric
    ''' flags become True for any nonzero value, while EMNoticeVcard is compared against the string
    ''' "0". A missing or "0" DebugMode is written back as "0", so the value exists after the first
    ''' run. DefaultsSet is True for any non-empty stored value. An error stops loading part-way,
    ''' leaving later globals unchanged.
    ''' </summary>
    Sub GetRegData()
        ' DebugMode is kept as a string so that both an absent value and "0" can be tested.
        Dim DebugMode As String

10:     Try

20:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod().Name, True)

40:         RegFname = CStr(My.Computer.Registry.GetValue(RegistryRegKey, "FName", ""))
50:         RegMI = CStr(My.Computer.Registry.GetValue(RegistryRegKey, "MI", ""))
60:         RegLname = CStr(My.Computer.Registry.GetValue(RegistryRegKey, "LName", ""))
70:         RegeMail = CStr(My.Computer.Registry.GetValue(RegistryRegKey, "Email", ""))
80:         RegCode = CStr(My.Computer.Registry.GetValue(RegistryRegKey, "RegCode", ""))
90:         SMSCarrier = CStr(My.Computer.Registry.GetValue(RegistrySettingsKey, "SMSCarrier", ""))
100:        SMSCustom = IIf(My.Computer.Registry.GetValue(RegistrySettingsKey, "SMSCustom", 0) = 0, False, True)
110:        SMSEMAddress = CStr(My.Computer.Registry.GetValue(RegistrySettingsKey, "SMSEMAddress", ""))
120:        SMSSend = IIf(My.Computer.Registry.GetValue(RegistrySettingsKey, "SMSSend", 0) = 0, False, True)
130:        EMNotice = IIf(My.Computer.Registry.GetValue(RegistrySettingsKey, "EMNotice", 0) = 0, False, True)
140:        EMNoticeAddress = CStr(My.Computer.Registry.GetValue(RegistrySettingsKey, "EMNoticeAddress", ""))
150:        EMAttachVC = IIf(My.Computer.Registry.GetValue(RegistrySettingsKey, "EMNoticeVcard", "0") = "0", False, True)
160:        SMSNumber = CStr(My.Computer.Registry.GetValue(RegistryRegKey, "SMSNumber", ""))

170:        DebugMode = My.Computer.Registry.GetValue(RegistrySettingsKey, "DebugMode", "")
180:        If DebugMode = "" Or DebugMode = "0" Then
190:            InDebugMode = False
200:            My.Computer.Registry.SetValue(RegistrySettingsKey, "DebugMode", "0")
210:        Else
220:            InDebugMode = True
230:        End If

240:        If My.Computer.Registry.GetValue(RegistryRegKey, "DefaultsSet", "") = "" Then
250:            DefaultsSet = False
260:        Else
270:            DefaultsSet = True
280:        End If


290:    Catch ex As Exception
300:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
310:    End Try
    End Sub
    ''' <summary>
    ''' A beta build returns at once: it never expires, reports 999 days left and is not registered.
    ''' Otherwise, when both WKID copies are missing, today's date is encoded into both, which
    ''' starts the trial. With a RegCode present, the state changes only if ValidateRegistration
    ''' accepts the code. Without one, TrialDaysLeft is 14 minus the days elapsed. For example, a
    ''' start 10 days ago gives 4, and 15 days gives -1 and expired. Exactly 14 days gives 0 but
    ''' does not expire. The trial also expires when the two WKID copies differ or the stored text
    ''' is not a date.
    ''' </summary>
    Sub CheckInGracePeriod()
        ' Both values hold dates written with CStr(DateValue(Now)), so IsDate and DateValue must
        ' read them in the same culture that wrote them.
        Dim Wdt, HiddenKeyVal As String

10:     Try

20:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod().Name, True)

30:         If BetaCode = True Then
40:             SWExpired = False
50:             TrialDaysLeft = 999
60:             SWRegistered = False
70:             Exit Sub
80:         Else

90:         End If

110:        Wdt = DeCrypt(My.Computer.Registry.GetValue(RegistryRegKey, "WKID", ""), CryptKey, False)
120:        WriteLogFile("OrigLoadDate: " & Wdt, InDebugMode)

130:        HiddenKeyVal = DeCrypt(My.Computer.Registry.GetValue(RegistryHiddenRegKey, "WKID", ""), CryptKey, False)
140:        WriteLogFile("HiddenKeyVal: " & HiddenKeyVal, InDebugMode)
            'Does the hidden key exist, and is it different. If so, then the dev made a change to the registry and we will expire the version
150:        If Wdt = "" And HiddenKeyVal = "" Then
160:            WriteLogFile(" Crypt(CStr(DateValue(Now)): " & Crypt(CStr(DateValue(Now)), CryptKey, False), InDebugMode)
170:            WriteLogFile(" CStr(DateValue(Now): " & CStr(DateValue(Now)), InDebugMode)

180:            My.Computer.Registry.SetValue(RegistryRegKey, "WKID", Crypt(CStr(DateValue(Now)), CryptKey, False))
190:            My.Computer.Registry.SetValue(RegistryHiddenRegKey, "WKID", Crypt(CStr(DateValue(Now)), CryptKey, False))
200:            Wdt = CStr(DateValue(Now))
210:            HiddenKeyVal = Wdt
220:        End If
230:        If RegCode <> "" Then
240:            If ValidateRegistration(RegFname, RegMI, RegLname, RegeMail, RegCode, False) = True Then
250:                SWRegistered = True
260:                SWExpired = False
270:                TrialDaysLeft = 999
280:            End If
290:        Else
300:            SWRegistered = False
310:            If IsDate(Wdt) Then
320:                TrialDaysLeft = 14 - DateDiff(DateInterval.Day, DateValue(Wdt), DateValue(Now))
330:                If DateDiff(DateInterval.Day, DateValue(Wdt), DateValue(Now)) > 14 Then
340:                    SWExpired = True
350:                ElseIf HiddenKeyVal <> Wdt Then
360:                    SWExpired = True
370:                Else
380:                    SWExpired = False
390:                End If

400:            Else
410:                SWExpired = True
420:            End If
430:        End If

450:    Catch ex As Exception
460:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
470:    End Try
    End Sub
    Function ValidateRegistration(ByVal TBFname As String, ByVal TBMI As String, ByVal TBLName As String, ByVal TBEmail As String, ByVal TBRegCode As String, ByVal WriteRegData As Boolean) As Boolean

10:     Try

20:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod().Name, True)
30:         Debug.Print(DeCrypt(TBRegCode, CryptKey))
40:         If Crypt(UCase(Trim(Replace(TBFname, " ", "")) & _
                           Trim(Replace(TBMI, " ", "")) & _
                           Trim(Replace(TBLName, " ", "")) & _
                           Trim(Replace(TBEmail, " ", ""))), CryptKey) = Trim((TBRegCode)) Then
50:             If WriteRegData = True Then
60:                 My.Computer.Registry.SetValue(RegistryRegKey, "FName", TBFname)
70:                 My.Computer.Registry.SetValue(RegistryRegKey, "MI", TBMI)
80:                 My.Computer.Registry.SetValue(RegistryRegKey, "LName", TBLName)
90:                 My.Computer.Registry.SetValue(RegistryRegKey, "Email", TBEmail)
100:                My.Computer.Registry.SetValue(RegistryRegKey, "RegCode", TBRegCode)
110:                GetRegData()
120:            End If
130:            ValidateRegistration = True
140:            SWExpired = False
150:        Else
160:            ValidateRegistration = False
170:        End If

180:    Catch ex As Exception
190:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
200:    End Try
    End Function
End Module
