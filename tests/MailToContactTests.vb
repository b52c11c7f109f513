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
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, SubjectAttrib, Name, NameAttrib, eMail, eMailAttrib, " &
            "Address1, Address1Attrib, City, CityAttrib, State, StateAttrib, Zip, ZipAttrib, Phone, PhoneAttrib, Comments, CommentsAttrib, CommentsEOSText, " &
            "UserFieldName1, UserFieldOutlookMap1, UserFieldOutlookMap1Attrib, Category, AddressType, ContactFolderEntryID, ContactFolderStoreID, " &
            "eMailFolderEntryID, eMailFolderStoreID, ActiveProfile) values ('Leads', 'Contact form', 'Anywhere in String', 'Name:', 'EOL', 'Email:', 'EOL', " &
            "'Address:', 'EOL', 'City:', 'EOL', 'State:', 'EOL', 'Zip:', 'EOL', 'Phone:', 'EOL', 'Comments:', 'Custom Text', '--', " &
            "'Fax:', 'BusinessFax', 'EOL', 'Web Lead', 'H', '" & Leads.EntryID & "', '" & Leads.StoreID & "', '" &
            Processed.EntryID & "', '" & Processed.StoreID & "', 1)")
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
        Dim until = Now.AddSeconds(20)
        Do While Processed.Items.Count < 2 AndAlso Now < until
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop

        Dim made = Contacts()
        Assert.Equal({"Jane Doe", "John Roe"}, made.Select(Function(c) c.FullName))
        Assert.Equal("jane@example.com", made(0).Email1Address)
        Assert.Equal("1 Main St" & vbCrLf & "Springfield ,IL  62701", made(0).HomeAddress)
        Assert.Equal("555-1234", made(0).HomeTelephoneNumber)
        Assert.Equal("555-9999", made(0).BusinessFaxNumber)
        Assert.Equal("Web Lead", made(0).Categories)
        Assert.Equal("Please call me", made(0).Body)
        Assert.Equal(2, Processed.Items.Count)
        Assert.Equal("Newsletter", Inbox.Items(1).Subject)
        Assert.Equal(-1, UBound(QueueOfEmailsToProcess))
    End Sub
End Class
