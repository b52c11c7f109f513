Public Class DupeContactsTests
    Private ReadOnly Data As New Sandbox

    <Fact>
    Public Sub TheScanListsContactsThatShareAnEmailAddressAcrossFolders()
        gOutlook = New Outlook.Application(Data.Store)
        Dim contactsFolder = gOutlook.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderContacts)
        Dim leads = contactsFolder.Folders.Add("Leads")
        For Each c In {(contactsFolder, "Ann One", "ann@example.com"), (leads, "Ann Two", "ann@example.com"),
                       (contactsFolder, "Bob One", "bob@example.com"), (contactsFolder, "Bob Two", "bob@example.com"),
                       (leads, "Carl Alone", "carl@example.com"), (leads, "No Mail", "")}
            Dim contact As Outlook.ContactItem = c.Item1.Items.Add("IPM.Contact")
            contact.FullName = c.Item2 : contact.Email1Address = c.Item3 : contact.Save()
        Next
        GetContactFolders()

        Using screen As New frmDupeContacts
            screen.GetDupes()

            Dim lines = screen.ListBox1.Items.Cast(Of String).OrderBy(Function(l) l).ToList()
            Assert.Equal({"Ann Onein the folder Contacts matches the contact Ann Two in the folder Leads",
                          "Ann Twoin the folder Leads matches the contact Ann One in the folder Contacts",
                          "Bob Onein the folder Contacts matches the contact Bob Two in the folder Contacts",
                          "Bob Twoin the folder Contacts matches the contact Bob One in the folder Contacts"}, lines)
            Assert.Equal("Complete looking for Duplicates", screen.StatusBar.Text)
        End Using
    End Sub
End Class
