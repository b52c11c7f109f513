' Turns an incoming Outlook mail item into a contact for each configured profile, using
' module-level arrays indexed by profile that LoadVars fills before the loop reads them. Each
' profile must be active (or the call is a test), must have contact and email folders that
' resolve, and must match sProfileName when one is given. The item's subject, body, To and sender
' must also satisfy that profile's criteria. Fields are extracted with GetEmailAttrib, written to
' the shared oContact, then displayed in test mode or saved, after which notices, workflow and a
' move of the email follow. The result becomes True once any profile yields a non-empty name, and
' an empty name ends the whole call without trying the remaining profiles.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Outlook
Imports System.Runtime.InteropServices
Imports AddinExpress.OL
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.FileIO
Imports System.Xml.XPath
Imports WM2CRedLib
Imports System.Reflection
Partial Module Module1

    ''' <summary>
    ''' TestIt lets inactive profiles run, builds an unsaved contact with CreateItem and displays
    ''' it, shows a message box instead of logging a missing name, and skips saving, notices,
    ''' workflow, unread marking and the move. A non-empty sProfileName limits work to the profile
    ''' with exactly that name. When LinkDupesFlag is off, DuplicateContacts is reset to one
    ''' empty-named entry, so the Any checks passed to SendSMS and SendEmNOtice yield False.
    ''' </summary>
    Public Function ProcessIt(ByVal item As Object, Optional ByVal TestIt As Boolean = False, Optional ByVal sProfileName As String = "", Optional ByVal FromToolbar As Boolean = False) As Boolean
        ' i indexes every profile array read below, from 0 to UBound(ProfileName); bHTMLEmail is
        ' passed to each GetEmailAttrib call.
        Dim i As Integer, bHTMLEmail As Boolean
        Dim oNamespace As Outlook.NameSpace
        ' Reused: it first holds the target contact folder, then the folder the email is moved to.
        Dim oFolder As Outlook.MAPIFolder
        ' With SplitName on, sFullName is the first and last parts joined by two spaces, so it is
        ' non-empty whenever either part is found. sBusAddr collects address lines separated by
        ' vbCrLf.
        Dim sFullName As String, sBusAddr As String
        ' Either the sender's SMTP address or a value extracted from the message, depending on
        ' UseSenderEmail.
        Dim sEmail As String
        ' Written to the business, other or home phone field chosen by AddressType.
        Dim sPhone As String
        ' The numeric labels inside this block let Err.Erl in the Catch report the last label
        ' reached. Any exception ends the loop for all remaining profiles and returns whatever
        ' ProcessIt already holds.
        Try
20:         ProcessIt = False
30:         WriteLogFile("Entering: " & MethodBase.GetCurrentMethod.Name, True)

            ' Items not started from the toolbar are taken out of the queue by EntryID and parent
            ' StoreID. This happens once, before any profile is tried, so it takes place even if
            ' processing later fails.
            If FromToolbar = False Then
                Call AddRemoveFromQueue(item.entryid.ToString, item.parent.storeid.ToString, False)
            End If

40:         FoundOne = False
            ' If it's not to be tested for contact match, don't
50:         Call LoadVars()
            ' Write the email to the contact for each set of variables found
70:         For i = 0 To UBound(ProfileName)
80:             If ActiveProfile(i) = False And TestIt = False Then
                    ' Skip if the profile is turned off
                Else
                    ' Obtained afresh for each profile and released on the two invalid-folder
                    ' paths below.
                    oNamespace = gOutlook.GetNamespace("MAPI")
                    ' Typed as Object so that a failed lookup simply leaves Nothing.
                    Dim itemCheckConfolder As Object = Nothing
                    ' Outlook throws, rather than returning Nothing, for a folder that is gone.
                    Try
                        ' Exceptions are swallowed on purpose, so a deleted or unreachable folder
                        ' shows up as Nothing and only this profile is skipped.
                        itemCheckConfolder = oNamespace.Session.GetFolderFromID(ContactFolderEntryID(i), ContactFolderStoreID(i))
                    Catch
                    End Try
                    ' A profile whose contact folder cannot be opened is skipped, and no contact
                    ' is written for it.
                    If itemCheckConfolder Is Nothing Then
                        WriteLogFile("Not processing profile: " & ProfileName(i) & " since the contact folder is not valid", True)
                        If itemCheckConfolder IsNot Nothing Then Marshal.ReleaseComObject(itemCheckConfolder)
                        ' Released here because the jump bypasses the rest of this iteration.
                        Marshal.ReleaseComObject(oNamespace)
                        ' NextProfile runs DoEvents and GC.Collect, then the loop moves on to the
                        ' next i.
                        GoTo NextProfile
                    End If
                    ' Early binding all the variables got a little tricky so
                    ' I late bound these variables and cast them as needed
                    Dim itemCheckEmailFolder As Object = Nothing
                    ' The email destination folder gets the same check, so a profile whose email
                    ' folder will not resolve is skipped before any criteria are tested.
                    Try
                        itemCheckEmailFolder = oNamespace.Session.GetFolderFromID(eMailFolderEntryID(i), eMailFolderStoreID(i))
                    Catch
                    End Try
                    ' Same handling as the contact folder: log the reason, release the namespace
                    ' and go to the next profile.
                    If itemCheckEmailFolder Is Nothing Then
                        WriteLogFile("Not processing profile: " & ProfileName(i) & " since the email folder is not valid", True)
                        If itemCheckEmailFolder IsNot Nothing Then Marshal.ReleaseComObject(itemCheckEmailFolder)
                        Marshal.ReleaseComObject(oNamespace)
                        GoTo NextProfile
                    End If
                    ' Only process the item if the profile matches the settings
                    ' stored when adding the eMail to the queue
90:                 If sProfileName <> "" Then
100:                    If ProfileName(i) <> sProfileName Then
110:                        GoTo NextProfile
                        End If
                    End If

140:                WriteLogFile("Try in ProcessItemAdd", InDebugMode)
                    ' Only process this profile

160:                Dim oMailItem1 As Object = CreateObject("WM2CRedLib.WM2CSafeMailItem")
170:                oMailItem1.item = item
180:                If item.HTMLBody <> "" Then
190:                    bHTMLEmail = True
                    Else
210:                    bHTMLEmail = False
                    End If
230:                bHTMLEmail = True
240:                WriteLogFile("Item.entryID: " & item.entryid, InDebugMode)
250:                WriteLogFile("Item.subject: " & item.subject, InDebugMode)
260:                WriteLogFile("UCase(Subject): " & UCase(Subject(i)), InDebugMode)
270:                WriteLogFile("UCase(FromEmail): " & UCase(ToEmail(i)), InDebugMode)
280:                If Subject(i) <> "" Or FilterBody(i) <> "" Or ToEmail(i) <> "" Or FromEmail(i) <> "" Then

                        ' Find out if subject contains info we are looking for or from can be

290:                    If CheckCriteria(item.subject, Subject(i), SubjectAttrib(i)) And CheckCriteria(item.Body, FilterBody(i), FilterBodyAttrib(i)) And CheckCriteria(item.To, ToEmail(i), ToEmailAttrib(i)) And (CheckCriteria(item.SenderEmailAddress, FromEmail(i), FromEmailAttrib(i)) Or CheckCriteria(item.SenderName, FromEmail(i), FromEmailAttrib(i))) Then
                            ' Bring in the email body into the BODY
310:                        sBody = item.body
                            ' Get the full name so you can create the contact.
320:                        If SplitName(i) = True Then
330:                            sFullName = GetEmailAttrib(Name(i), NameAttrib(i), NameEOS(i), bHTMLEmail, True) & "  " & GetEmailAttrib(LName(i), LNameAttrib(i), LNameEOS(i), bHTMLEmail, True)
                            Else
350:                            sFullName = GetEmailAttrib(Name(i), NameAttrib(i), NameEOS(i), bHTMLEmail, True)
                            End If
370:                        If sFullName = "" Then
380:                            If TestIt = True Then
390:                                MsgBox("CANNOT FIND NAME, RETURNED NULL.  NO CONTACT CAN BE WRITTEN")
                                Else
410:                                WriteLogFile("************CANNOT FIND NAME, RETURNED NULL.  NO CONTACT CAN BE WRITTEN**********", True)
                                End If
430:                            Exit Function
                            End If
450:                        ProcessIt = True
460:                        If UseSenderEmail(i) = True Then
470:                            sEmail = item.SenderEmailAddress
                            Else
490:                            sEmail = GetEmailAttrib(email(i), emailAttrib(i), emailEOS(i), bHTMLEmail, True)
                            End If
510:                        If Trim(sFullName) <> "" Then
                                ' Names equal to something so it could be written.
                                ' It has to match the criteria for subject and email to
                                ' get this far.
                                ' Get the objects created from the main form
520:                            If TestIt = True Then
                                    ' Create an contact object to see if it is there so it can
                                    ' be deleted [after testing]
530:                                oContact = gOutlook.CreateItem(OlItemType.olContactItem)
                                Else
                                    ' Write the Contact out, the move email to the email folder.
                                    ' and write the contact out
1510:                               If ContactFolderEntryID(i) <> "" Then
                                        ' An explicit contact folder ID takes priority; it is the
                                        ' same ID checked at the top of the iteration.
                                        oFolder = gOutlook.Session.GetFolderFromID(ContactFolderEntryID(i), ContactFolderStoreID(i))
                                    Else
                                        ' With no configured ID, the contact goes to the default
                                        ' Contacts folder of the MAPI namespace.
                                        oFolder = oNamespace.GetDefaultFolder(OlDefaultFolders.olFolderContacts)
                                    End If
1350:                               If MessageClass(i) = "Normal Contact" Or MessageClass(i) = "" Then
                                        ' An empty class or the literal "Normal Contact" creates a
                                        ' plain contact.
                                        oContact = oFolder.Items.Add("IPM.Contact")
                                    ElseIf MessageClass(i) <> "" Then
                                        ' Any other value becomes a custom form class; for example
                                        ' "Lead" creates an item of class "IPM.Contact.Lead".
                                        oContact = oFolder.Items.Add("IPM.Contact." & MessageClass(i))
                                    End If
                                End If

540:                            Dim oContactSafe As Object = CreateObject("WM2CRedLib.WM2CSafeContactItem")

550:                            oContactSafe.item = oContact
                                ' FullName and email address should be about the same for all addresses.
560:                            oContact.FullName = sFullName
570:                            If UseSenderEmail(i) = True Then
580:                                oContact.Email1Address = item.SenderEmailAddress
                                Else
600:                                oContact.Email1Address = sEmail
                                End If

                                ' The address is Address1, then vbCrLf and Address2 if one was
                                ' extracted, then vbCrLf and City, " ," and State, and "  " and
                                ' Zip when those are configured. For example "1 Elm", "",
                                ' "Austin", "TX", "78701" gives "1 Elm" & vbCrLf & "Austin ,TX
                                ' 78701". The loop then strips spaces that follow line breaks.
                                ' Each Replace pass removes one space after every break, so vbCrLf
                                ' plus two spaces needs two passes. SpaceCount caps this at 50
                                ' passes.
                                Dim SpaceCount As Integer
640:                            sBusAddr = GetEmailAttrib(Address1(i), Address1Attrib(i), Address1EOS(i), bHTMLEmail, False)
650:                            sBusAddr &= IIf(GetEmailAttrib(Address2(i), Address2Attrib(i), Address2EOS(i), bHTMLEmail, False) <> "", vbCrLf, "")
660:                            sBusAddr &= GetEmailAttrib(Address2(i), Address2Attrib(i), Address2EOS(i), bHTMLEmail, False)
670:                            sBusAddr &= Trim(IIf(City(i) <> "", vbCrLf & GetEmailAttrib(City(i), CityAttrib(i), CityEOS(i), bHTMLEmail, True), ""))
680:                            sBusAddr &= IIf(State(i) <> "", " ," & Trim(GetEmailAttrib(State(i), StateAttrib(i), StateEOS(i), bHTMLEmail, True)), "")
690:                            sBusAddr &= IIf(Zip(i) <> "", "  " & Trim(GetEmailAttrib(Zip(i), ZipAttrib(i), ZipEOS(i), bHTMLEmail, True)), "")

710:                            SpaceCount = 0
720:                            Do While InStr(sBusAddr, vbCrLf & " ") <> 0 And SpaceCount < 50
730:                                sBusAddr = Replace(sBusAddr, vbCrLf & " ", vbCrLf)
740:                                SpaceCount += 1
750:                                Debug.Print(SpaceCount)
                                Loop

770:                            sPhone = GetEmailAttrib(Phone(i), PhoneAttrib(i), PhoneEOS(i), bHTMLEmail, True)

780:                            Select Case AddressType(i)
                                    ' AddressType picks the address and phone pair; any value
                                    ' other than "B", "O" or "H" leaves both unset on the contact.
                                    Case "B"
790:                                    oContact.BusinessAddress = sBusAddr
800:                                    oContact.BusinessTelephoneNumber = sPhone
                                    ' "O" fills the contact's Other address and phone.
                                    Case "O"
820:                                    oContact.OtherAddress = sBusAddr
830:                                    oContact.OtherTelephoneNumber = sPhone
                                    ' "H" fills the Home address and phone.
                                    Case "H"
850:                                    oContact.HomeAddress = sBusAddr
860:                                    oContact.HomeTelephoneNumber = sPhone
                                End Select

880:                            oContact.Body = GetEmailAttrib(Comments(i), CommentsAttrib(i), CommentsEOS(i), bHTMLEmail, False)

890:                            If UserFieldName0(i) <> "" And UserFieldOutlookMap0(i) <> "" Then
900:                                Call SetUserFieldData(UserFieldName0(i), UserFieldOutlookMap0(i), UserFieldOutlookMap0Attrib(i), UserFieldOutlookMap0EOS(i))
                                End If
920:                            If UserFieldName1(i) <> "" And UserFieldOutlookMap1(i) <> "" Then
930:                                Call SetUserFieldData(UserFieldName1(i), UserFieldOutlookMap1(i), UserFieldOutlookMap1Attrib(i), UserFieldOutlookMap1EOS(i))
                                End If
950:                            If UserFieldName2(i) <> "" And UserFieldOutlookMap2(i) <> "" Then
960:                                Call SetUserFieldData(UserFieldName2(i), UserFieldOutlookMap2(i), UserFieldOutlookMap2Attrib(i), UserFieldOutlookMap2EOS(i))
                                End If
980:                            If UserFieldName3(i) <> "" And UserFieldOutlookMap3(i) <> "" Then
990:                                Call SetUserFieldData(UserFieldName3(i), UserFieldOutlookMap3(i), UserFieldOutlookMap3Attrib(i), UserFieldOutlookMap3EOS(i))
                                End If
1010:                           If UserFieldName4(i) <> "" And UserFieldOutlookMap4(i) <> "" Then
1020:                               Call SetUserFieldData(UserFieldName4(i), UserFieldOutlookMap4(i), UserFieldOutlookMap4Attrib(i), UserFieldOutlookMap4EOS(i))
                                End If
1040:                           If UserFieldName5(i) <> "" And UserFieldOutlookMap5(i) <> "" Then
1050:                               Call SetUserFieldData(UserFieldName5(i), UserFieldOutlookMap5(i), UserFieldOutlookMap5Attrib(i), UserFieldOutlookMap5EOS(i))
                                End If
1070:                           If UserFieldName6(i) <> "" And UserFieldOutlookMap6(i) <> "" Then
1080:                               Call SetUserFieldData(UserFieldName6(i), UserFieldOutlookMap6(i), UserFieldOutlookMap6Attrib(i), UserFieldOutlookMap6EOS(i))
                                End If
1100:                           If UserFieldName7(i) <> "" And UserFieldOutlookMap7(i) <> "" Then
1110:                               Call SetUserFieldData(UserFieldName7(i), UserFieldOutlookMap7(i), UserFieldOutlookMap7Attrib(i), UserFieldOutlookMap7EOS(i))
                                End If
1130:                           If UserFieldName8(i) <> "" And UserFieldOutlookMap8(i) <> "" Then
1140:                               Call SetUserFieldData(UserFieldName8(i), UserFieldOutlookMap8(i), UserFieldOutlookMap8Attrib(i), UserFieldOutlookMap8EOS(i))
                                End If
1160:                           If UserFieldName9(i) <> "" And UserFieldOutlookMap9(i) <> "" Then
1170:                               Call SetUserFieldData(UserFieldName9(i), UserFieldOutlookMap9(i), UserFieldOutlookMap9Attrib(i), UserFieldOutlookMap9EOS(i))
                                End If
1190:                           If SubjectMappedTo(i) <> "" Then
1200:                               Call SetSubjectMapData(SubjectMappedTo(i), item.subject)
                                End If
1220:                           If Category(i) <> "" Then
1230:                               oContact.Categories = Category(i)
                                End If

1260:                           If LinkDupesFlag Then
1270:                               If DupContact(oContact.Email1Address) Then
1280:                                   Call LinkDupes(oContact)
                                    End If
                                Else
1310:                               ReDim DuplicateContacts(0)
1320:                               DuplicateContacts(0).Name = ""
                                End If

1380:                           If TestIt = True Then
1390:                               oContact.Display()
                                Else
1410:                               oContact.Save()
1420:                               WriteLogFile("Saving Contact: " & oContact.FullName, True)
1430:                               WriteLogFile("Contact is saved in: " & oContact.Parent.name, True)

1440:                               WriteLogFile("Contact's EntryID before move is: " & oContact.EntryID, True)
1450:                               Call SendSMS(oContact, item, ProfileName(i), IIf(DuplicateContacts.Any(Function(d) d.Name <> ""), True, False))
1460:                               Call SendEmNOtice(oContact, item, ProfileName(i), IIf(DuplicateContacts.Any(Function(d) d.Name <> ""), True, False))
                                End If
1480:                           FoundOne = True
                                ' Mark the eMail as unread and move it to the eMail Folder
                                ' No longer move I need it to stay there to make sure it is getting marked as read
1500:                           If TestIt = False Then oContact.UnRead = True
1630:                           If TestIt = False Then Call WorkFlow(oContact, ProfileName(i))

1650:                           Marshal.ReleaseComObject(oContactSafe)

1660:                           If eMailFolderEntryID(i) <> "" Then
1670:                               oFolder = gOutlook.Session.GetFolderFromID(eMailFolderEntryID(i), eMailFolderStoreID(i))
1680:                               If oFolder Is Nothing = False And oFolder.EntryID <> item.parent.entryid Then
1690:                                   If TestIt = False Then
1700:                                       WriteLogFile("Moving email with subject: " & item.subject & " to folder" & oFolder.Name, True)
1710:                                       WriteLogFile("eMail was in folder: " & item.parent.name, True)
1720:                                       WriteLogFile("eMail's EntryID before move is: " & item.entryid, True)

1730:                                       item = item.Move(oFolder)
                                            ' Move returns the item in its new folder, so item now
                                            ' refers to the moved email, and this marks that email
                                            ' unread. The logs before and after the move record
                                            ' its folder and EntryID so the two can be compared.
                                            item.unread = True 'Why was this changed to true?  We want the contact item to read not the email that is being moved to the dump folder
                                            ' I do not want the contact to be unread

1740:                                       WriteLogFile("eMail is now in: " & item.parent.name, True)
1750:                                       WriteLogFile("eMail's EntryID after move is: " & item.entryid, True)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
1820:               Marshal.ReleaseComObject(oMailItem1)
                End If
' Every profile ends here, whether it was processed, skipped or filtered out. DoEvents keeps the
' Outlook UI responsive between profiles, and GC.Collect lets unreleased COM wrappers from this
' iteration be finalized before the next one.
NextProfile:    System.Windows.Forms.Application.DoEvents()
1830:           System.GC.Collect()
            Next i
        Catch ex As System.Exception
1860:       WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod.Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Function
End Module
