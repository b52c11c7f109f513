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
        ' A distribution list in the folder is no contact and is passed over.
        Dim team As Outlook.MailItem = contactsFolder.Items.Add("IPM.DistList")
        team.Subject = "Team" : team.Save()
        ' Called after Leads and all the items exist, so the folders it collects include the new
        ' subfolder.
        GetContactFolders()

        Using screen As New frmDupeContacts
            screen.GetDupes()

            ' Sorted because the scan order is not asserted. Carl Alone, whose address is unique,
            ' and No Mail, whose address is empty, must not appear.
            Dim lines = screen.ListBox1.Items.Cast(Of String).OrderBy(Function(l) l).ToList()
            Assert.Equal({"Ann One in the folder Contacts matches the contact Ann Two in the folder Leads",
                          "Ann Two in the folder Leads matches the contact Ann One in the folder Contacts",
                          "Bob One in the folder Contacts matches the contact Bob Two in the folder Contacts",
                          "Bob Two in the folder Contacts matches the contact Bob One in the folder Contacts"}, lines)
            Assert.Equal("Complete looking for Duplicates", screen.StatusBar.Text)
        End Using
    End Sub
End Class
