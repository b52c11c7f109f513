' Finds contacts whose first, second or third email address matches a given address across the
' folders in ContactFolders, and records each match in the shared DuplicateContacts array.
' LinkDupes later reads that array and attaches each recorded contact by reference to a new
' contact, so DupContact must run first. SendDupEMail mails the current user the folder path of an
' existing contact, and SendEmNOtice mails a lead notice to EMNoticeAddress when EMNotice is set.
' Both send through a late-bound mail wrapper created by ProgID that wraps an Outlook MailItem.
' Each routine logs entry and catches its own exceptions, logging them and returning normally.
' SetDefaultValueToNewCol updates one column in a database table.
Imports System.IO.Directory
Imports System.Runtime.InteropServices

Imports AddinExpress.MSO
Imports Microsoft.Win32

Partial Module Module1

    ''' <summary>
    ''' Returns True when the last folder that had a match set foundDupe, and refills
    ''' DuplicateContacts with EntryID, StoreID and FullName for every match. ubDuplicateContact
    ''' restarts at -1, so the first ReDim Preserve cuts the array to one element and drops or
    ''' overwrites entries from an earlier call. If ContactFolders is empty, UBound gives -1, the
    ''' loop never runs and the result is False.
    ''' </summary>
    Public Function DupContact(ByVal email As String) As Boolean

        'Takes in an email address and checks the contact folders for
        ' contacts with that email address.
        Dim olSubFolder As Outlook.MAPIFolder
        Dim oItems As Outlook.Items
        Dim strCriteria As String
        Dim criteriaEmail As String
        Dim oItem As Outlook.ContactItem
        Dim foundDupe As Boolean
        Dim ErrorLine As Integer = 10
        Dim oNS As Outlook.NameSpace
        Dim iDfldrLoop As Integer
        Dim iDfldrCnt As Integer
        Dim ubDuplicateContact As Integer
        Try
            ErrorLine = 20
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name(), True)
            ErrorLine = 30
            'check if equal to ""
            'use <> to check for inequality
            Try
                ErrorLine = 40
                WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name(), True)
                ErrorLine = 50

                'Loop through all folders (previously selected) that contain contacts that we want to de-dupe
                'regardless of if the email address is
                'email1address, email2address or email3address
                'just use a restriction against each of the 3 fields
                ErrorLine = 60

                ErrorLine = 70

                ErrorLine = 80

                ErrorLine = 90

                ErrorLine = 100
                ' The namespace resolves the stored EntryID and StoreID pairs back into folders
                ' and is released once after the folder loop.
                oNS = gOutlook.GetNamespace("MAPI")

                ErrorLine = 110
                ubDuplicateContact = -1

                ErrorLine = 120

                ErrorLine = 130
                ' Each pass restricts one folder and appends its hits after those of earlier
                ' folders, so indices stay unique across folders.
                For iDfldrLoop = 0 To UBound(ContactFolders)


                    ErrorLine = 140
                    ' With an empty address no restriction runs, and the only effect is the
                    ' placeholder entry written below.
                    If email <> "" Then

                        ErrorLine = 150
                        ' if the address includes ' it has to be ''
                        criteriaEmail = Replace(email, "'", "''")
                        strCriteria = "[Email1Address]='" & criteriaEmail & "' or " & _
                                        "[Email2Address] = '" & criteriaEmail & "' or " & _
                                        "[Email3Address] = '" & criteriaEmail & "'"
                        ErrorLine = 160


                        olSubFolder = oNS.GetFolderFromID(ContactFolders(iDfldrLoop).EntryID, _
                           ContactFolders(iDfldrLoop).StoreID)

                        'give us the items in the contacts folder whose items conform
                        'to the restriction we came up with earlier
                        ErrorLine = 170
                        ' Restrict returns a filtered Items collection, and the loop below uses
                        ' its 1-based indexing.
                        oItems = olSubFolder.Items.Restrict(strCriteria)

                        ErrorLine = 180
                        For iDfldrCnt = 1 To oItems.Count
                            ErrorLine = 190


                            ' The counter rises before the ReDim, so the array's upper bound
                            ' always equals the index of the entry being written.
                            ubDuplicateContact = ubDuplicateContact + 1
                            ErrorLine = 200
                            System.GC.Collect()

                            ErrorLine = 210
                            ReDim Preserve DuplicateContacts(ubDuplicateContact)

                            ErrorLine = 220
                            oItem = oItems.Item(iDfldrCnt)
                            ErrorLine = 230

                            DuplicateContacts(ubDuplicateContact).EntryID = oItems.Item(iDfldrCnt).entryid

                            ErrorLine = 240
                            ' StoreID comes from the folder being searched rather than from the
                            ' item, since both share the same store.
                            DuplicateContacts(ubDuplicateContact).StoreID = ContactFolders(iDfldrLoop).StoreID
                            ErrorLine = 250
                            DuplicateContacts(ubDuplicateContact).Name = oItems.Item(iDfldrCnt).FullName
                            ErrorLine = 260

                            foundDupe = True
                            ErrorLine = 270
                            'next contact item restricted earlier
                        Next iDfldrCnt



                        ErrorLine = 280
                        ' The folder and its restricted collection are released after each folder,
                        ' so COM references do not pile up across the loop.
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(olSubFolder)

                        ErrorLine = 290
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(oItems)
                        ErrorLine = 300
                    End If
                    ErrorLine = 310
                    ' The -1 check runs inside the folder loop. If the first folder has no match,
                    ' index 0 becomes an empty placeholder and foundDupe is False. A match in the
                    ' second folder then lands at index 1 and sets foundDupe True. LinkDupes skips
                    ' the empty entry because its EntryID is "".
                    If ubDuplicateContact = -1 Then
                        ErrorLine = 320
                        ubDuplicateContact = ubDuplicateContact + 1

                        ErrorLine = 330
                        ReDim Preserve DuplicateContacts(ubDuplicateContact)

                        ErrorLine = 340
                        DuplicateContacts(0).EntryID = ""
                        ErrorLine = 350
                        DuplicateContacts(0).StoreID = ""
                        ErrorLine = 360
                        DuplicateContacts(0).Name = ""
                        ErrorLine = 370
                        foundDupe = False
                        ErrorLine = 380
                    End If
                    ErrorLine = 390
                Next iDfldrLoop

                ErrorLine = 400
                System.Runtime.InteropServices.Marshal.ReleaseComObject(oNS)
                ErrorLine = 410

                System.GC.Collect()

                ErrorLine = 420

            Catch exp As Exception
                ErrorLine = 430
                ' A failure here leaves DuplicateContacts holding whatever was written so far, and
                ' the function still returns the current foundDupe.
                WriteLogFile("ERROR in " & System.Reflection.MethodBase.GetCurrentMethod().Name() & " ==>" & exp.ToString, True)
                ErrorLine = 440
                Exit Try
            End Try
            ErrorLine = 450
        Catch exp As Exception

            ErrorLine = 460
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name() & ", Message: " & exp.Message & _
                             ",  ERL: " & Err.Erl, True)
            ErrorLine = 470

            Exit Try
        End Try
        Return foundDupe
    End Function


    ''' <summary>
    ''' dupeInfo identifies an existing contact by EntryID and StoreID. The method builds a notice
    ''' addressed to the current user and sends it through the wrapper, which is handed the new
    ''' MailItem via its item property before any field is set. The folder path in the body is built
    ''' by walking parent folders upward from the folder that holds the existing contact.
    ''' </summary>
    Public Sub SendDupEMail(ByVal dupeInfo As OutlookItemAttributes, ByVal oSafeContact As Object)
        Dim oSafeMail As Object
        'declare the dim for the folder name in the event there is only one folder name
        Dim folname As String = ""
        Dim ErrorLine As Integer = 10
        Dim oMailItem As Outlook.MailItem
        Dim oNS As Outlook.NameSpace
        Dim olFolder As Outlook.MAPIFolder
        Dim parentFolder As Outlook.MAPIFolder

        Try
            ErrorLine = 20
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name(), True)
            ErrorLine = 30
            ErrorLine = 40
            ErrorLine = 50
            ErrorLine = 60
            ErrorLine = 70
            folname = ""
            ErrorLine = 80
            oNS = gOutlook.GetNamespace("MAPI")
            ErrorLine = 90
            oMailItem = gOutlook.CreateItem(Outlook.OlItemType.olMailItem)
            ErrorLine = 100
            oSafeMail = CreateObject("WM2CRedLib.WM2CSafeMailItem")

            ErrorLine = 110

            oSafeMail.item = oMailItem
            ErrorLine = 120
            oSafeMail.To = oNS.CurrentUser.Address
            ErrorLine = 130
            oSafeMail.Subject = "Possible Duplicate Contact Processed by - WebMail2Contact"
            ErrorLine = 140
            ' The contact's Parent is the folder it sits in, and that folder's name ends the path.
            olFolder = oNS.GetItemFromID(dupeInfo.EntryID, dupeInfo.StoreID).Parent
            ErrorLine = 150

            parentFolder = olFolder.Parent
            ErrorLine = 160

            folname = olFolder.Name
            ErrorLine = 170

            ' Each pass puts the next ancestor's name in front of the path built so far.
            ' parentFolder is Nothing only if the first Parent lookup gave nothing, and then the
            ' path is just the folder's own name.
            While Not parentFolder Is Nothing
                ErrorLine = 180

                folname = parentFolder.Name & " --> " & folname
                ErrorLine = 190
                ' The walk stops when the next parent is the namespace, so the path begins at the
                ' store's top folder, for example "Top --> Contacts --> Leads".
                If parentFolder.Parent.Class = Outlook.OlObjectClass.olNamespace Then Exit While
                ErrorLine = 200
                parentFolder = parentFolder.Parent
            End While
            ErrorLine = 210
            ' The new contact's fields are read late-bound through oSafeContact, and the existing
            ' contact's name is read from a fresh GetItemFromID lookup.
            oSafeMail.Body = "Existing contact found in: " & folname & vbCrLf & vbCrLf & _
                            "Name Contact's Name: " & oSafeContact.FullName & vbCrLf & vbCrLf & _
                            "Existing Contact's Name: " & _
                            oNS.GetItemFromID(dupeInfo.EntryID, dupeInfo.StoreID).fullname
            ErrorLine = 220
            ' oContact is not declared in this method and refers to a contact from wider scope.
            ' Both the existing contact and the new contact are added to its Links.
            oContact.Links.Add(oNS.GetItemFromID(dupeInfo.EntryID, dupeInfo.StoreID))
            ErrorLine = 230
            ' The new contact's store is taken from its parent folder's StoreID.
            oContact.Links.Add(oNS.GetItemFromID(oSafeContact.EntryID, oSafeContact.parent.StoreID))
            ErrorLine = 240
            ' Sending goes through the wrapper, which holds oMailItem, so both objects are
            ' released only after send.
            oSafeMail.send()
            ErrorLine = 250
            System.Runtime.InteropServices.Marshal.ReleaseComObject(oMailItem)
            ErrorLine = 260
            System.Runtime.InteropServices.Marshal.ReleaseComObject(oSafeMail)
            ErrorLine = 270
            System.Runtime.InteropServices.Marshal.ReleaseComObject(oNS)
            ErrorLine = 280
            System.GC.Collect()
            ErrorLine = 290
        Catch exp As Exception
            ErrorLine = 300
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name() & ", Message: " & exp.Message & _
                             ",  ERL: " & Err.Erl, True)
            ErrorLine = 310
            Exit Try
        End Try
    End Sub

    ''' <summary>
    ''' Attaches every entry that DupContact recorded to oContact as a by-reference attachment.
    ''' Placeholder entries with an empty EntryID are skipped. If DuplicateContacts is Nothing,
    ''' UBound throws, the exception is logged and nothing is attached. No Save is called on
    ''' oContact here.
    ''' </summary>
    Public Sub LinkDupes(ByRef oContact As Outlook.ContactItem)
        Dim oDupe As Outlook.ContactItem
        Dim oSafeContact As Object 'this for the new item oSFItem
        Dim oNS As Outlook.NameSpace
        Dim lupe As Integer
        Dim ErrorLine As Integer = 10
        Try
            ErrorLine = 20
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name(), True)
            ErrorLine = 30
            ErrorLine = 40
            ErrorLine = 50
            ErrorLine = 60

            'Loop through all duplicate contacts found earlier and attach each one
            'to the new contact
            ErrorLine = 70
            oNS = gOutlook.GetNamespace("MAPI")
            ErrorLine = 80
            ' The wrapper is given oContact, and in this method it is used only for the link count
            ' printed below.
            oSafeContact = CreateObject("WM2CRedLib.WM2CSafeContactItem")


            ErrorLine = 90

            oSafeContact.item = oContact

            ErrorLine = 100

            ErrorLine = 110
            For lupe = 0 To UBound(DuplicateContacts)
                ErrorLine = 120
                If DuplicateContacts(lupe).EntryID = "" Then
                Else

                    ErrorLine = 130
                    ' Each duplicate is reopened from its stored EntryID and StoreID, so the
                    ' entries must still point at existing items.
                    oDupe = oNS.GetItemFromID(DuplicateContacts(lupe).EntryID, DuplicateContacts(lupe).StoreID)
                    ErrorLine = 140
                    ' Debug.Print calls are compiled only into debug builds.
                    Debug.Print(oSafeContact.links.count)
                    ErrorLine = 150
                    Debug.Print(oDupe.FullName)
                    ErrorLine = 160
                    oContact.Attachments.Add(oDupe, Outlook.OlAttachmentType.olByReference)
                    ErrorLine = 170
                    System.GC.Collect()
                End If
                ErrorLine = 180
            Next lupe

            ErrorLine = 190
            System.Runtime.InteropServices.Marshal.ReleaseComObject(oSafeContact)
            ErrorLine = 200
            oNS = Nothing


            ErrorLine = 210
            System.GC.Collect()

            ErrorLine = 220
        Catch exp As Exception
            ErrorLine = 230
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name() & ", Message: " & exp.Message & _
                             ",  ERL: " & Err.Erl, True)
            ErrorLine = 240
            Exit Try
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless EMNotice is True. oSafeContact and oMailItem are late-bound, so their
    ''' properties are resolved at run time. The notice goes to EMNoticeAddress with ProfileName in
    ''' the subject, and Dupe prepends a warning about matching email addresses.
    ''' </summary>
    Public Sub SendEmNOtice(ByVal oSafeContact As Object, ByVal oMailItem As Object, _
                     ByVal ProfileName As String, ByVal Dupe As Boolean)
        ' ok to use the oSafeMailItem object - don't need to marshal.
        Dim oSafeMailnotice As Object
        Dim oMailOut As Outlook.MailItem
        Dim ErrorLine As Integer = 10
        Try
            ErrorLine = 20

            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name(), True)
            ErrorLine = 30
            If EMNotice = True Then
                ErrorLine = 40
                ErrorLine = 50
                ErrorLine = 60
                oMailOut = CType(gOutlook.CreateItem(Outlook.OlItemType.olMailItem), Outlook.MailItem)
                ErrorLine = 70
                oSafeMailnotice = CreateObject("WM2CRedLib.WM2CSafeMailItem")

                ErrorLine = 80
                oSafeMailnotice.item = oMailOut
                ErrorLine = 90
                oSafeMailnotice.To = EMNoticeAddress
                ErrorLine = 100
                oSafeMailnotice.Subject = "New Lead from: " & ProfileName
                ErrorLine = 110
                ' The address falls back from business to home to other address, and is empty if
                ' all three are empty. For example, with an empty business address and a home
                ' address of "1 Main St", the notice shows "1 Main St". IIf evaluates every
                ' argument, so all three address properties are read whether or not they are used.
                ' The received message's body is appended last.
                oSafeMailnotice.Body = IIf(Dupe = True, "This lead is a possible Duplicate lead based upon the email address - check the added contacts to see linked contacts that matched email addresses" & vbCrLf & vbCrLf, "") & _
                                        "Lead information follows:" & vbCrLf & vbCrLf & _
                                        vbTab & "Name: " & oSafeContact.FullName & vbCrLf & vbCrLf & _
                                        vbTab & "Address: " & IIf(oSafeContact.businessaddress <> "", _
                                        oSafeContact.businessaddress, IIf(oSafeContact.homeAddress <> "", _
                                            oSafeContact.HomeAddress, IIf(oSafeContact.OtherAddress <> "", _
                                            oSafeContact.OtherAddress, ""))) & vbCrLf & vbCrLf & _
                                        vbTab & "Email: " & oSafeContact.Email1Address & vbCrLf & vbCrLf & _
                                        "Body of received email follows: " & vbCrLf & vbCrLf & _
                                        oMailItem.Body
                ErrorLine = 120
                ' When EMAttachVC is True, the outgoing mail links to oContact from wider scope,
                ' not to oSafeContact.
                If EMAttachVC = True Then
                    ErrorLine = 130
                    oMailOut.Links.Add(oContact)
                    ErrorLine = 140
                End If
                ErrorLine = 150
                oSafeMailnotice.send()
                ErrorLine = 160
                ' The MailItem and its wrapper are released after send, because the wrapper holds
                ' the item until then.
                System.Runtime.InteropServices.Marshal.ReleaseComObject(oMailOut)
                ErrorLine = 170
                System.Runtime.InteropServices.Marshal.ReleaseComObject(oSafeMailnotice)
                ErrorLine = 180
                System.GC.Collect()
                ErrorLine = 190
            End If

            ErrorLine = 200
        Catch exp As Exception
            ErrorLine = 210
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name() & ", Message: " & exp.Message & _
                             ",  ERL: " & Err.Erl, True)
            ErrorLine = 220
            Exit Try
        End Try
    End Sub

    ''' <summary>
    ''' Runs one UPDATE with no WHERE clause, so every row of TableName gets the same value.
    ''' TableName, FieldName and ValueToSet are joined into the SQL text as given. ValueToSet must
    ''' therefore already be a valid SQL expression: for example, "0" gives "Update  T set F = 0",
    ''' while a text value needs its own quotes.
    ''' </summary>
    Public Sub SetDefaultValueToNewCol(ByVal TableName As String, ByVal FieldName As String, ByVal ValueToSet As String)
        Dim strConnString As String
        Dim oconnection As System.Data.OleDb.OleDbConnection
        Dim ocommand As System.Data.OleDb.OleDbCommand
        Dim ErrorLine As Integer = 10
        Try
            ErrorLine = 20
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name(), True)
            ErrorLine = 30
            ErrorLine = 40
            ErrorLine = 50
            ErrorLine = 60
            ErrorLine = 70

            ' The connection string comes from application settings.
            strConnString = My.MySettings.Default.WebMailToContactConnectionString

            ErrorLine = 80
            oconnection = New System.Data.OleDb.OleDbConnection(strConnString)

            ErrorLine = 90
            oconnection.Open()

            ErrorLine = 100
            ocommand = New System.Data.OleDb.OleDbCommand("Update  " & TableName & " set " & FieldName & " = " & ValueToSet, oconnection)
            ErrorLine = 110
            ' ExecuteNonQuery returns the count of affected rows, and that count is discarded
            ' here.
            ocommand.ExecuteNonQuery()
            ErrorLine = 120
            oconnection.Close()
            ErrorLine = 130

        Catch exp As Exception
            ErrorLine = 140
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name() & ", Message: " & exp.Message & _
                             ",  ERL: " & Err.Erl, True)
            ' oconnection is still Nothing if the failure came before the connection was created,
            ' so Close is only called on a connection that exists.
            If oconnection IsNot Nothing Then oconnection.Close()
            ErrorLine = 150
            Exit Try
        End Try
    End Sub
End Module
