Public Class MailToContactTests
    Private ReadOnly Data As New Sandbox
    Private ReadOnly App As New Outlook.Application(Data.Store)
    Private ReadOnly Leads, Processed, Inbox, SentItems As Outlook.MAPIFolder

    Private Const SettingsKey As String = "Software\BribeMex\WebMail2Contact\Settings"

    Public Sub New()
        Inbox = App.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderInbox)
        SentItems = App.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderSentMail)
        Leads = App.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderContacts).Folders.Add("Leads")
        Processed = Inbox.Folders.Add("Processed")
        ' The profile matches subjects containing "Contact form" and takes each field from after
        ' its label to the end of the line. It ends Comments at "--", maps a "Fax:" line to the
        ' business fax, tags contacts "Web Lead", saves them to Leads and moves handled mails to
        ' Processed.
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, SubjectAttrib, Name, NameAttrib, eMail, eMailAttrib, " &
            "Address1, Address1Attrib, City, CityAttrib, State, StateAttrib, Zip, ZipAttrib, Phone, PhoneAttrib, Comments, CommentsAttrib, CommentsEOSText, " &
            "UserFieldName1, UserFieldOutlookMap1, UserFieldOutlookMap1Attrib, Category, AddressType, ContactFolderEntryID, ContactFolderStoreID, " &
            "eMailFolderEntryID, eMailFolderStoreID, ActiveProfile) values ('Leads', 'Contact form', 'Anywhere in String', 'Name:', 'EOL', 'Email:', 'EOL', " &
            "'Address:', 'EOL', 'City:', 'EOL', 'State:', 'EOL', 'Zip:', 'EOL', 'Phone:', 'EOL', 'Comments:', 'Custom Text', '--', " &
            "'Fax:', 'BusinessFax', 'EOL', 'Web Lead', 'H', '" & Leads.EntryID & "', '" & Leads.StoreID & "', '" &
            Processed.EntryID & "', '" & Processed.StoreID & "', 1)")
        ' DeleteValue with False does not throw for a missing value, so every test starts with
        ' these settings unset before GetRegData loads them.
        For Each setting In {"SMSSend", "EMNotice", "EMNoticeVcard", "LinkDupes"}
            Registry.CurrentUser.CreateSubKey(SettingsKey).DeleteValue(setting, False)
        Next
        gOutlook = App
        GetRegData()
    End Sub

    Private Sub Deliver(ByVal subject As String, ByVal ParamArray bodyLines() As String)
        File.WriteAllText(Path.Combine(Data.Store, "incoming", Guid.NewGuid().ToString("N") & ".txt"),
            "Subject: " & subject & vbCrLf & "SenderName: Web Site" & vbCrLf & "SenderEmailAddress: web@example.com" & vbCrLf &
            "To: sales@example.com" & vbCrLf & vbCrLf & String.Join(vbCrLf, bodyLines) & vbCrLf)
    End Sub

    Private Sub DeliverLead(ByVal name As String, ByVal email As String)
        ' "--" is the profile's end marker for Comments, so the contact body becomes "Please call
        ' me". The Fax line exercises the user-field mapping.
        Deliver("Contact form from the site", "Name: " & name, "Email: " & email, "Address: 1 Main St", "City: Springfield",
                "State: IL", "Zip: 62701", "Phone: 555-1234", "Fax: 555-9999", "Comments: Please call me--")
    End Sub

    Private Function Contacts() As List(Of Outlook.ContactItem)
        Return Leads.Items.Cast(Of Outlook.ContactItem).OrderBy(Function(c) c.FullName).ToList()
    End Function

    <Fact>
    Public Sub NewMailsBecomeContactsAndMoveToTheProfilesFolder()
        Dim AddIn As New AddinModule
        AddIn.Connect(App)
        DeliverLead("Jane Doe", "jane@example.com")
        DeliverLead("John Roe", "john@example.com")
        Deliver("Newsletter", "Name: Not A Lead")

        App.DeliverIncoming()
        ' The running add-in's own timer takes the queue.
        Assert.True(AddIn.TmrProcessEmail.Enabled)
        ' DoEvents lets the timer's ticks run on this thread, and the loop waits up to 20 seconds
        ' for both leads to reach Processed.
        Dim until = Now.AddSeconds(20)
        Do While Processed.Items.Count < 2 AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop

        Dim made = Contacts()
        Assert.Equal({"Jane Doe", "John Roe"}, made.Select(Function(c) c.FullName))
        Assert.Equal("jane@example.com", made(0).Email1Address)
        ' The address lines are joined with CRLF, City, State and Zip become "Springfield ,IL
        ' 62701", and the home address type puts the address and phone in the Home fields.
        Assert.Equal("1 Main St" & vbCrLf & "Springfield ,IL  62701", made(0).HomeAddress)
        Assert.Equal("555-1234", made(0).HomeTelephoneNumber)
        Assert.Equal("555-9999", made(0).BusinessFaxNumber)
        Assert.Equal("Web Lead", made(0).Categories)
        Assert.Equal("Please call me", made(0).Body)
        Assert.Equal(2, Processed.Items.Count)
        ' The newsletter's subject lacks "Contact form", so it stays in the Inbox. A UBound of -1
        ' means the queue array ended empty.
        Assert.Equal("Newsletter", Inbox.Items(1).Subject)
        Assert.Equal(-1, UBound(QueueOfEmailsToProcess))
    End Sub

    Private Function Delivered() As Object
        ' Items is 1-based, so Items(Count) is the last Inbox item. Tests without a connected
        ' add-in pass it to ProcessIt themselves.
        App.DeliverIncoming()
        Return Inbox.Items(Inbox.Items.Count)
    End Function

    <Fact>
    Public Sub AProfileWhoseFolderIsGoneIsSkippedAndTheNextOneTakesTheMail()
        Dim gone = App.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderContacts).Folders.Add("Old")
        ' Renumbering the Leads profile to rowid 5 lets the copied Old profile take rowid 1. The
        ' copy keeps the same subject and name rules but points at the Old folder.
        Data.Sqlite("WebMailToContact", "update FieldMappings set rowid = 5;" &
            "insert into FieldMappings (rowid, ProfileName, Subject, SubjectAttrib, Name, NameAttrib, ContactFolderEntryID, ContactFolderStoreID, eMailFolderEntryID, eMailFolderStoreID, ActiveProfile) " &
            "select 1, 'Old', Subject, SubjectAttrib, Name, NameAttrib, '" & gone.EntryID & "', ContactFolderStoreID, eMailFolderEntryID, eMailFolderStoreID, 1 from FieldMappings")
        ' With its directory gone, the Old profile's folder EntryID resolves to nothing, so the
        ' mail must fall through to Leads.
        Directory.Delete(Path.Combine(Data.Store, "Contacts", "Old"))
        DeliverLead("Jane Doe", "jane@example.com")

        Assert.True(ProcessIt(Delivered(), False, "", True))

        Assert.Equal("Jane Doe", Contacts().Single().FullName)
    End Sub

    <Fact>
    Public Sub AMatchingMailWithoutTheNameMakesNoContact()
        Deliver("Contact form from the site", "Email: jane@example.com")

        ' Without a Name line, ProcessIt returns False, no contact is made and the mail stays in
        ' the Inbox.
        Assert.False(ProcessIt(Delivered(), False, "", True))

        Assert.Equal(0, Leads.Items.Count)
        Assert.Equal(1, Inbox.Items.Count)
    End Sub

    <Fact>
    Public Sub NoticesGoOutAndADuplicateIsLinked()
        Dim settings = Registry.CurrentUser.CreateSubKey(SettingsKey)
        ' Turns on SMS and e-mail notices, the latter with a vCard, and GetRegData reloads them.
        settings.SetValue("SMSSend", 1) : settings.SetValue("SMSEMAddress", "5551234@sms.example.com")
        settings.SetValue("EMNotice", 1) : settings.SetValue("EMNoticeAddress", "boss@example.com") : settings.SetValue("EMNoticeVcard", "1")
        GetRegData()
        ' The earlier contact is in Contacts/Leads, so the search of Contacts finds nothing first.
        Dim earlier As Outlook.ContactItem = Leads.Items.Add("IPM.Contact")
        earlier.FullName = "Jane Earlier" : earlier.Email1Address = "jane@example.com" : earlier.Save()
        ' Re-collects the contact folders now that Leads holds the earlier contact.
        GetContactFolders()
        ' Set directly and restored in Finally, so a failing assertion cannot leave linking on for
        ' later tests.
        LinkDupesFlag = "1"
        DeliverLead("Jane Doe", "jane@example.com")

        Try
            Assert.True(ProcessIt(Delivered(), False, "", True))
        Finally
            LinkDupesFlag = "0"
        End Try

        Dim contact = Contacts().Single(Function(c) c.FullName = "Jane Doe")
        Assert.Equal(1, contact.Attachments.Count)
        Dim sent = SentItems.Items.Cast(Of Outlook.MailItem).ToList()
        Dim sms = sent.Single(Function(m) m.To = "5551234@sms.example.com")
        Assert.Equal("New Lead from: Leads", sms.Subject)
        Assert.StartsWith("This lead is a possible Duplicate lead", sms.Body)
        Assert.Contains("Name: Jane Doe", sms.Body)
        Dim notice = sent.Single(Function(m) m.To = "boss@example.com")
        Assert.StartsWith("This lead is a possible Duplicate lead", notice.Body)
        Assert.Contains("Email: jane@example.com", notice.Body)
        ' The notice quotes the Comments line whole, "--" included, unlike the contact body.
        Assert.Contains("Comments: Please call me--", notice.Body)
        Assert.Equal(1, notice.Links.Count)
    End Sub

    <Fact>
    Public Sub TheSendersAddressIsTheContactsEmailWhenTheProfileSaysSo()
        Data.Sqlite("WebMailToContact", "update FieldMappings set UseSenderEmail = 1")
        DeliverLead("Jane Doe", "jane@example.com")

        Assert.True(ProcessIt(Delivered(), False, "", True))

        Assert.Equal("web@example.com", Contacts().Single().Email1Address)
    End Sub

    <Fact>
    Public Sub TheToolbarButtonProcessesTheSelectionAndLeavesTheQueue()
        Dim AddIn As New AddinModule
        AddIn.Connect(App)
        DeliverLead("Jane Doe", "jane@example.com")
        Dim mail = Delivered()
        ' A dummy queued entry shows that the button works from the explorer's selection and
        ' leaves the queue as it was. The queue is emptied afterwards so that it cannot carry into
        ' other tests.
        QueueOfEmailsToProcess = {New MessageIDs With {.EntryID = "queued", .StoreID = "store"}}
        App.ActiveExplorer().SetSelection({mail})

        AddIn.btnProcessSelected.PerformClick()

        Assert.Equal("Jane Doe", Contacts().Single().FullName)
        Assert.Equal("queued", QueueOfEmailsToProcess.Single().EntryID)
        QueueOfEmailsToProcess = {}
    End Sub

    <Fact>
    Public Sub AWrongRegistrationCodeIsReportedWithThatMailsNameAndAddress()
        Dim AddIn As New AddinModule
        AddIn.Connect(App)
        sBody = "Name: Jane Doe" & vbCrLf & "eMail: jane@example.com"
        Deliver("Registration Codes for WebMail2Contact", "Name: Joe Smith", "eMail: joe@example.com", "WebMail To Contact Registration Code:: WRONG-CODE")

        ' No polling follows, because the connected add-in has already sent the report by the time
        ' DeliverIncoming returns.
        App.DeliverIncoming()

        Dim failed As Outlook.MailItem = SentItems.Items.Cast(Of Outlook.MailItem).Single()
        Assert.Equal("Failed Registration", failed.Subject)
        Assert.Equal("FName:Joe Smith, Email: joe@example.com, Reg Code: WRONG-CODE", failed.Body.Trim())
    End Sub
End Class
