''' <summary>
''' Drives the profile editor through its own controls and checks what lands in the FieldMappings
''' table, in the global arrays that processing reads, and in the dialogs that open. Each test gets
''' a fresh Sandbox. The constructor points the shared gOutlook at that sandbox's store and creates
''' PleaseWait before any editor is built. Because these globals are shared, the tests depend on the
''' assembly-wide switch in Sandbox that stops them running in parallel.
''' </summary>
Public Class ProfileEditorTests
    Private ReadOnly Data As New Sandbox

    Public Sub New()
        gOutlook = New Outlook.Application(Data.Store)
        PleaseWait = New frmPleaseWait
    End Sub

    <Fact>
    Public Sub TheEditorSavesAProfilesChangesWhereProcessingReadsThem()
        ' One active profile with business address type 'B', so the editor opens on it and both
        ' edited fields visibly change.
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, ActiveProfile, AddressType) values ('Leads', 'Old subject', 1, 'B')")

        Using editor As New fmConfig
            editor.Show()
            Assert.Equal("Leads", editor.ProfileNameTextBox.Text)
            editor.SubjectTextBox.Text = "Contact form"
            ' Setting Text from code does not validate the box, so WriteValue pushes the text into
            ' the bound row before the save; without it the old subject could be the one written.
            editor.SubjectTextBox.DataBindings("Text").WriteValue()
            ' The Home option is what turns the stored 'B' into 'H'.
            editor.rbHome.PerformClick()
            editor.SaveToolStripButton.PerformClick()
        End Using

        Assert.Equal("Contact form|H", Data.Sqlite("WebMailToContact", "select Subject, AddressType from FieldMappings"))
        ' The global arrays already hold the new values, so a save also refreshes what processing
        ' reads.
        Assert.Equal({"Contact form"}, Subject)
        Assert.Equal({"H"}, AddressType)
    End Sub

    <Fact>
    Public Sub ASaveOrAnActivityThatCannotBeWrittenIsReported()
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, ActiveProfile, AddressType) values ('Leads', 'Old subject', 1, 'B')")

        Using editor As New fmConfig
            editor.Show()
            ' With both data files moved away after the editor loaded, the form still shows its
            ' data but every later write has no file to go to.
            For Each dataFile In {"WebMailToContact", "WebMailToContact_Campaigns"}
                File.Move(Path.Combine(Data.Folder, dataFile & ".mdb"), Path.Combine(Data.Folder, dataFile & ".away"))
            Next
            editor.SubjectTextBox.Text = "Contact form"
            ' Only the activity form is answered, with a name and the Task type; any other modal
            ' dialog is closed so the test never blocks.
            Using dialogs As New DialogWatcher(Sub(dialog)
                                                   Dim activity = TryCast(dialog, frmWorkFlowActivity)
                                                   If activity Is Nothing Then dialog.Close() : Exit Sub
                                                   activity.tbActName.Text = "Call back"
                                                   activity.rbTask.Checked = True
                                                   activity.OK_Button.PerformClick()
                                               End Sub)
                editor.SaveToolStripButton.PerformClick()
                editor.TabControl1.SelectedTab = editor.TabWorkFlow
                editor.btnAdd.PerformClick()
                ' Expected order: the failed save's message box, the activity form opened by Add,
                ' then the message box for the activity that could not be stored.
                Assert.Equal({"MessageBoxForm", "frmWorkFlowActivity", "MessageBoxForm"}, dialogs.Shown)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesWhatTheControlsShowAndANullStaysEmpty()
        For Each profile In {"Leads", "Orders"}
            Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, ActiveProfile, ContactFolderEntryID, ContactFolderStoreID, eMailFolderEntryID, eMailFolderStoreID) values ('" & profile & "', 1, '', '', '', '')")
        Next

        Using editor As New fmConfig
            editor.Show()
            ' Typing a marker picks "End of Line" for it; the sender's address greys out the e-mail marker.
            editor.TabControl1.SelectedTab = editor.tabMainFields
            editor.NameTextBox1.Text = "Name:"
            editor.UseSenderEmailCheckBox.Checked = True
            Assert.False(editor.EMailTextBox.Enabled)
            editor.BindingNavigatorMoveNextItem1.PerformClick()

            Assert.Equal("Orders", editor.ProfileNameTextBox.Text)
            ' Orders has no NameAttrib, so the combo shows no selection instead of keeping the
            ' "End of Line" picked on Leads.
            Assert.Equal(-1, editor.NameAttribComboBox.SelectedIndex)
            ' Neither profile has folders, so both are switched off.
            Assert.False(editor.ckEnabledProfile.Checked)
            editor.SaveToolStripButton.PerformClick()

            ' Typing "le" moves back to Leads, so the seek box matches ignoring case.
            editor.SeekToolStripTextBox1.Text = "le"
            Assert.Equal("Leads", editor.ProfileNameTextBox.Text)
            Assert.Equal(120, editor.SeekToolStripTextBox1.TextBox.Width)
        End Using

        ' Both rows save with ActiveProfile 0; Leads keeps its marker, attribute and
        ' sender-address flag, while Orders' empty fields print as nothing.
        Assert.Equal("Leads|Name:|End of Line|1|0" & vbLf & "Orders|||0|0",
                     Data.Sqlite("WebMailToContact", "select ProfileName, Name, NameAttrib, UseSenderEmail, ActiveProfile from FieldMappings order by ProfileName"))
        ' sqlite3 prints a null and an empty string alike, so this count shows Orders' NameAttrib
        ' stayed null rather than becoming an empty string.
        Assert.Equal("1", Data.Sqlite("WebMailToContact", "select count(*) from FieldMappings where NameAttrib is null"))
    End Sub

    <Fact>
    Public Sub TheCategoryBoxListsTheCategoriesOfTheStoresItems()
        ' The master list that Outlook keeps (the host writes it when it opens the store), under the
        ' name the editor opens it by: Mono keeps a key opened under another spelling apart.
        Using categories = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Office\12.0\Outlook\Categories\")
            ' The master list is UTF-16 text with each category ending in a semicolon.
            categories.SetValue("MasterList", Text.Encoding.Unicode.GetBytes("Web Lead;Partner;"))
        End Using
        Dim contacts = gOutlook.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderContacts)
        For Each cats In {"Web Lead", "Partner, Web Lead"}
            Dim contact As Outlook.ContactItem = contacts.Items.Add("IPM.Contact")
            contact.Categories = cats : contact.Save()
        Next

        Using editor As New fmConfig
            editor.Show()
            ' "Web Lead" is on both contacts yet appears once; sorting keeps the check independent
            ' of fill order.
            Assert.Equal({"Partner", "Web Lead"}, editor.cboCategory.Items.Cast(Of String).OrderBy(Function(c) c))
        End Using
    End Sub

    <Fact>
    Public Sub TheRegisterTabShowsTheRegistrationAfterARestart()
        Dim register = Registry.CurrentUser.CreateSubKey("Software\BribeMex\WebMail2Contact\Register")
        register.SetValue("FName", "Jane") : register.SetValue("Email", "jane@example.com") : register.SetValue("RegCode", "WRONG-CODE")
        ' Reads the stored registration and runs the grace-period check as at start-up; a code
        ' that does not validate leaves SWRegistered False.
        GetRegData()
        CheckInGracePeriod()
        Assert.False(SWRegistered)

        Using editor As New fmConfig
            editor.Show()
            ' The Register tab shows the stored name, address and code even though the product is
            ' not registered.
            Assert.Equal({"Jane", "jane@example.com", "WRONG-CODE"}, {editor.TBFname.Text, editor.TBEmail.Text, editor.TBRegCode.Text})
        End Using
    End Sub
End Class
