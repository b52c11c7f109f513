' Copies one text value into a single property of the shared contact item oContact, choosing the
' property by the field name passed in OutlookMap. The caller must set oContact first, and this
' method only assigns the value and does not save the item. Both parameters are untyped, so they
' arrive as Object and are converted when compared or assigned. Entry and any exception go to
' WriteLogFile, and the numbered line labels let the error entry report Erl, the last label
' reached before the failure.
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports System.Security.Permissions
Imports Redemption


Partial Module Module1

    ''' <summary>
    ''' OutlookMap must match a Case label exactly, including spaces and punctuation such as
    ''' "Assistant's Name", "Manager'sName" and "TTY/TDDPhone". A name that matches nothing leaves
    ''' oContact untouched.
    ''' </summary>
    Sub SetSubjectMapData(OutlookMap, SubjectText)
10:
        ' Every failure is caught and logged here rather than passed back, so the caller gets no
        ' signal that the field was not set. This includes an oContact that is Nothing or text
        ' that cannot be converted.
        Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

30:         Select Case OutlookMap
                Case "Account"
40:                 oContact.Account = SubjectText
50:
                ' The text is converted to the date property when assigned. Text that cannot be
                ' read as a date raises an exception, and the Catch below logs it, so the property
                ' keeps its old value.
                Case "Anniversary"
60:                 oContact.Anniversary = SubjectText
70:
                Case "Assistant's Name"
80:                 oContact.AssistantName = SubjectText
90:
                Case "Assistant's Phone"
100:                oContact.AssistantTelephoneNumber = SubjectText
110:
                Case "Birthday"
120:                oContact.Birthday = SubjectText
130:
                ' Body is the only field that appends instead of replacing, so repeated calls
                ' build up lines. For example, Body "a" plus "b" gives "a", a CRLF, then "b". An
                ' empty Body plus "b" gives just "b", with no leading line break.
                Case "Body"
140:                oContact.Body = oContact.Body & IIf(oContact.Body <> "", vbCrLf, "") & SubjectText
150:
                Case "BusinessFax"
160:                oContact.BusinessFaxNumber = SubjectText
170:
                Case "BusinessHomePage"
180:                oContact.BusinessHomePage = SubjectText
190:
                Case "BusinessPhone2"
200:                oContact.Business2TelephoneNumber = SubjectText
210:
                Case "Callback"
220:                oContact.CallbackTelephoneNumber = SubjectText
230:
                Case "CarPhone"
240:                oContact.CarTelephoneNumber = SubjectText
250:
                Case "Categories"
260:                oContact.Categories = SubjectText
270:
                Case "Children"
280:                oContact.Children = SubjectText
290:
                Case "Company"
300:                oContact.CompanyName = SubjectText
310:
                Case "CompanyMainPhone"
320:                oContact.CompanyMainTelephoneNumber = SubjectText
330:
                Case "Department"
340:                oContact.Department = SubjectText
350:
                Case "E-mail"
360:                oContact.Email1Address = SubjectText
370:
                Case "E-mail2"
380:                oContact.Email2Address = SubjectText
390:
                Case "E-mail3"
400:                oContact.Email3Address = SubjectText
410:
                Case "FTPSite"
420:                oContact.FTPSite = SubjectText
430:
                Case "GovernmentIDNumber"
440:                oContact.GovernmentIDNumber = SubjectText
450:
                Case "Hobbies"
460:                oContact.Hobby = SubjectText
470:
                ' "HomeAddress" and "HomeAddressStreet" both write HomeAddressStreet, so whichever
                ' is applied last wins.
                Case "HomeAddress"
480:                oContact.HomeAddressStreet = SubjectText
490:
                Case "HomeAddressCity"
500:                oContact.HomeAddressCity = SubjectText
510:
                Case "HomeAddressCountry"
520:                oContact.HomeAddressCountry = SubjectText
530:
                Case "HomeAddressPOBox"
540:                oContact.HomeAddressPostOfficeBox = SubjectText
550:
                Case "HomeAddressPostalCode"
560:                oContact.HomeAddressPostalCode = SubjectText
570:
                Case "HomeAddressState"
580:                oContact.HomeAddressState = SubjectText
590:
                Case "HomeAddressStreet"
600:                oContact.HomeAddressStreet = SubjectText
610:
                Case "HomeFax"
620:                oContact.HomeFaxNumber = SubjectText
630:
                Case "HomePhone"
640:                oContact.HomeTelephoneNumber = SubjectText
650:
                Case "HomePhone2"
660:                oContact.Home2TelephoneNumber = SubjectText
670:
                Case "ISDN"
680:                oContact.ISDNNumber = SubjectText
690:
                Case "JobTitle"
700:                oContact.JobTitle = SubjectText
710:
                Case "Manager'sName"
720:                oContact.ManagerName = SubjectText
730:
                Case "Mileage"
740:                oContact.Mileage = SubjectText
750:
                Case "MobilePhone"
760:                oContact.MobileTelephoneNumber = SubjectText
770:
                Case "OfficeLocation"
780:                oContact.OfficeLocation = SubjectText
790:
                Case "OrganizationalIDNumber"
800:                oContact.OrganizationalIDNumber = SubjectText
810:
                ' "OtherAddress" and "OtherAddressStreet" both write OtherAddressStreet, so
                ' whichever is applied last wins.
                Case "OtherAddress"
820:                oContact.OtherAddressStreet = SubjectText
830:
                Case "OtherAddressCity"
840:                oContact.OtherAddressCity = SubjectText
850:
                Case "OtherAddressCountry"
860:                oContact.OtherAddressCountry = SubjectText
870:
                Case "OtherAddressPOBox"
880:                oContact.OtherAddressPostOfficeBox = SubjectText
890:
                Case "OtherAddressPostalCode"
900:                oContact.OtherAddressPostalCode = SubjectText
910:
                Case "OtherAddressState"
920:                oContact.OtherAddressState = SubjectText
930:
                Case "OtherAddressStreet"
940:                oContact.OtherAddressStreet = SubjectText
950:
                Case "OtherFax"
960:                oContact.OtherFaxNumber = SubjectText
970:
                Case "OtherPhone"
980:                oContact.OtherTelephoneNumber = SubjectText
990:
                Case "Pager"
1000:               oContact.PagerNumber = SubjectText
1010:
                Case "PersonalHomePage"
1020:               oContact.PersonalHomePage = SubjectText
1030:
                Case "Profession"
1040:               oContact.Profession = SubjectText
1050:
                Case "RadioPhone"
1060:               oContact.RadioTelephoneNumber = SubjectText
1070:
                Case "ReferredBy"
1080:               oContact.ReferredBy = SubjectText
1090:
                Case "Spouse"
1100:               oContact.Spouse = SubjectText
1110:
                Case "Telex"
1120:               oContact.TelexNumber = SubjectText
1130:
                Case "Title"
1140:               oContact.Title = SubjectText
1150:
                Case "TTY/TDDPhone"
1160:               oContact.TTYTDDTelephoneNumber = SubjectText
1170:
                ' The four UserField names map one to one onto User1 through User4.
                Case "UserField1"
1180:               oContact.User1 = SubjectText
1190:
                Case "UserField2"
1200:               oContact.User2 = SubjectText
1210:
                Case "UserField3"
1220:               oContact.User3 = SubjectText
1230:
                Case "UserField4"
1240:               oContact.User4 = SubjectText
1250:
                Case "WebPage"
1260:               oContact.WebPage = SubjectText
1270:
                ' Unmatched field names end here with nothing assigned and nothing logged beyond
                ' the entry line.
                Case Else
1280:
            End Select
1290:
        Catch ex As System.Exception
1300:       WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & _
                ", Message: " & ex.Message & ",  ERL: " & Erl(), True)
1310:
        End Try
    End Sub
End Module
