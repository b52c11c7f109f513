Public Class ProfileEditorTests
    Private ReadOnly Data As New Sandbox

    <Fact>
    Public Sub TheEditorSavesAProfilesChangesWhereProcessingReadsThem()
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, ActiveProfile, AddressType) values ('Leads', 'Old subject', 1, 'B')")
        gOutlook = New Outlook.Application(Data.Store)
        PleaseWait = New frmPleaseWait

        Using editor As New fmConfig
            editor.Show()
            Assert.Equal("Leads", editor.ProfileNameTextBox.Text)
            editor.SubjectTextBox.Text = "Contact form"
            editor.SubjectTextBox.DataBindings("Text").WriteValue()
            editor.rbHome.PerformClick()
            editor.SaveToolStripButton.PerformClick()
        End Using

        Assert.Equal("Contact form|H", Data.Sqlite("WebMailToContact", "select Subject, AddressType from FieldMappings"))
        Assert.Equal({"Contact form"}, Subject)
        Assert.Equal({"H"}, AddressType)
    End Sub
End Class
