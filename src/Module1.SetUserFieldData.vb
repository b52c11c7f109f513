' Copies one value into one property of the module-level oContact object, picking the property by
' the OutlookMap label. Each branch asks GetEmailAttrib for the value, passing UFieldName,
' OutlookMapAttrib and OutlookMapEOS through unchanged along with the fixed flags False and True.
' oContact is not declared here, so the caller must have assigned it before calling, and must save
' it afterwards if the change is to persist, since nothing here saves it. Any exception is caught
' and logged rather than passed back to the caller.
Imports Outlook = Microsoft.Office.Interop.Outlook



Partial Module Module1

    ''' <summary>
    ''' Called once per mapped field, and it returns nothing, so the caller cannot tell whether a
    ''' value was written. The numeric line labels let Err.Erl in the Catch block report the last
    ''' label reached before a failure. For example, an error while assigning CompanyName logs ERL
    ''' 300, and an error inside the Select Case evaluation logs 30.
    ''' </summary>
    Sub SetUserFieldData(ByVal UFieldName As String, ByVal OutlookMap As String, ByVal OutlookMapAttrib As String, ByVal OutlookMapEOS As String)
10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:         Select Case OutlookMap
                ' Each Case label is compared with the whole OutlookMap text, and at most one
                ' branch runs per call. A label must match the literal exactly, including spaces
                ' and apostrophes. "Assistant's Name" has a space, while "Manager'sName" further
                ' down does not.
                Case "Account"
40:                 oContact.Account = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
50:
                ' The value from GetEmailAttrib goes straight into the property with no check or
                ' conversion here. If the property needs a date and the value cannot become one,
                ' the assignment throws, and the Catch block logs the error with ERL 60 (or 120
                ' for Birthday).
                Case "Anniversary"
60:                 oContact.Anniversary = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
70:
                Case "Assistant's Name"
80:                 oContact.AssistantName = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
90:
                Case "Assistant's Phone"
100:                oContact.AssistantTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
110:
                Case "Birthday"
120:                oContact.Birthday = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
130:
                ' Unlike every other branch, Body is appended to rather than replaced, so repeated
                ' calls build up lines. If Body holds "Note A" and the value is "B", the result is
                ' "Note A" & vbCrLf & "B". If Body is empty the result is just "B", with no
                ' leading line break. An empty value still adds a trailing vbCrLf when Body
                ' already has text.
                Case "Body"
140:                oContact.Body = oContact.Body & IIf(oContact.Body = "", "", vbCrLf) & GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
150:
                Case "BusinessFax"
160:                oContact.BusinessFaxNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
170:
                Case "BusinessHomePage"
180:                oContact.BusinessHomePage = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
190:
                Case "BusinessPhone2"
200:                oContact.Business2TelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
210:
                Case "Callback"
220:                oContact.CallbackTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
230:
                Case "CarPhone"
240:                oContact.CarTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
250:
                ' Categories is replaced as a whole by the returned text, so categories already on
                ' the contact are not kept.
                Case "Categories"
260:                oContact.Categories = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
270:
                Case "Children"
280:                oContact.Children = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
290:
                Case "Company"
300:                oContact.CompanyName = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
310:
                Case "CompanyMainPhone"
320:                oContact.CompanyMainTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
330:
                Case "Department"
340:                oContact.Department = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
350:
                ' The three e-mail labels write to separate slots, so a caller can fill
                ' Email1Address to Email3Address in any order without one overwriting another.
                Case "E-mail"
360:                oContact.Email1Address = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
370:
                Case "E-mail2"
380:                oContact.Email2Address = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
390:
                Case "E-mail3"
400:                oContact.Email3Address = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
410:
                Case "FTPSite"
420:                oContact.FTPSite = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
430:
                Case "GovernmentIDNumber"
440:                oContact.GovernmentIDNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
450:
                Case "Hobbies"
460:                oContact.Hobby = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
470:

                ' Both "HomeAddress" and "HomeAddressStreet" write HomeAddressStreet. If both
                ' labels are mapped, whichever the caller processes last wins.
                Case "HomeAddress"
480:                oContact.HomeAddressStreet = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
490:
                Case "HomeAddressCity"
500:                oContact.HomeAddressCity = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
510:
                Case "HomeAddressCountry"
520:                oContact.HomeAddressCountry = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
530:
                Case "HomeAddressPOBox"
540:                oContact.HomeAddressPostOfficeBox = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
550:
                Case "HomeAddressPostalCode"
560:                oContact.HomeAddressPostalCode = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
570:
                Case "HomeAddressState"
580:                oContact.HomeAddressState = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
590:
                Case "HomeAddressStreet"
600:                oContact.HomeAddressStreet = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
610:

                ' The fax and phone branches store the returned text as given, and no formatting
                ' or validation is applied here.
                Case "HomeFax"
620:                oContact.HomeFaxNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
630:
                Case "HomePhone"
640:                oContact.HomeTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
650:
                Case "HomePhone2"
660:                oContact.Home2TelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
670:

                Case "ISDN"
680:                oContact.ISDNNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
690:
                Case "JobTitle"
700:                oContact.JobTitle = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
710:
                ' This label has no space after the apostrophe, so a mapping written "Manager's
                ' Name" falls through to Case Else and is silently skipped.
                Case "Manager'sName"
720:                oContact.ManagerName = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
730:
                ' Mileage receives the returned value as is, like the other plain-text branches.
                Case "Mileage"
740:                oContact.Mileage = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
750:
                Case "MobilePhone"
760:                oContact.MobileTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
770:
                Case "OfficeLocation"
780:                oContact.OfficeLocation = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
790:
                Case "OrganizationalIDNumber"
800:                oContact.OrganizationalIDNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
810:

                ' As with the home address, "OtherAddress" and "OtherAddressStreet" both target
                ' OtherAddressStreet, so the later call overwrites the earlier one.
                Case "OtherAddress"
820:                oContact.OtherAddressStreet = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
830:
                Case "OtherAddressCity"
840:                oContact.OtherAddressCity = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
850:
                Case "OtherAddressCountry"
860:                oContact.OtherAddressCountry = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
870:
                Case "OtherAddressPOBox"
880:                oContact.OtherAddressPostOfficeBox = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
890:
                Case "OtherAddressPostalCode"
900:                oContact.OtherAddressPostalCode = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
910:
                Case "OtherAddressState"
920:                oContact.OtherAddressState = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
930:
                Case "OtherAddressStreet"
940:                oContact.OtherAddressStreet = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
950:

                Case "OtherFax"
960:                oContact.OtherFaxNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
970:
                Case "OtherPhone"
980:                oContact.OtherTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
990:
                ' From here on the branches map one label to one property, and each plain
                ' assignment replaces any earlier value.
                Case "Pager"
1000:               oContact.PagerNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1010:
                Case "PersonalHomePage"
1020:               oContact.PersonalHomePage = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1030:
                Case "Profession"
1040:               oContact.Profession = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1050:
                Case "RadioPhone"
1060:               oContact.RadioTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1070:
                Case "ReferredBy"
1080:               oContact.ReferredBy = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1090:
                Case "Spouse"
1100:               oContact.Spouse = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1110:
                Case "Telex"
1120:               oContact.TelexNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1130:
                ' "Title" sets the Title property, not JobTitle, which has its own "JobTitle"
                ' label above.
                Case "Title"
1140:               oContact.Title = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1150:

                Case "TTY/TDDPhone"
1160:               oContact.TTYTDDTelephoneNumber = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1170:
                ' The labels "UserField1" to "UserField4" map to User1 to User4 in order.
                Case "UserField1"
1180:               oContact.User1 = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1190:
                Case "UserField2"
1200:               oContact.User2 = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1210:
                Case "UserField3"
1220:               oContact.User3 = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1230:
                Case "UserField4"
1240:               oContact.User4 = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1250:
                Case "WebPage"
1260:               oContact.WebPage = GetEmailAttrib(UFieldName, OutlookMapAttrib, OutlookMapEOS, False, True)
1270:
                ' An unrecognised OutlookMap does nothing and writes no log entry, so a misspelled
                ' label fails silently, unlike exceptions, which are logged.
                Case Else

1280:
            End Select
1290:
        Catch ex As Exception
1300:       WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
1310:
        End Try
    End Sub

End Module
