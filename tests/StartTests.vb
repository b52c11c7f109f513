''' <summary>
''' Checks the add-in's start-up and the module routines that load, copy and upgrade the
''' FieldMappings table and post web forms, each against a fresh Sandbox. LoadVars turns each table
''' row into one slot of parallel global arrays, so one index means one profile across ProfileName,
''' Subject, ActiveProfile and the rest. FixDatabase runs repeatedly on a stripped table to show it
''' adds columns in stages and then stops.
''' </summary>
Public Class StartTests
    Private ReadOnly Data As New Sandbox

    Private Const SettingsKey As String = "Software\BribeMex\WebMail2Contact\Settings"

    <Fact>
    Public Sub StartUpReadsSettingsProfilesAndFolders()
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, ActiveProfile) values ('Leads', 'Contact form', 1)")
        ' Removing DebugMode first shows that Connect writes it as "0" when missing; False keeps
        ' the delete from throwing if it is already gone.
        Registry.CurrentUser.CreateSubKey(SettingsKey).DeleteValue("DebugMode", False)

        Dim AddIn As New AddinModule
        AddIn.Connect(New Outlook.Application(Data.Store))

        ' Connect hands the host application to the shared gOutlook that the module routines use.
        Assert.Same(AddIn.OutlookApp, gOutlook)
        Assert.Equal("0", Registry.CurrentUser.OpenSubKey(SettingsKey).GetValue("DebugMode"))
        Assert.Equal({"Leads"}, ProfileName)
        Assert.Contains("Contacts", ContactFolders.Select(Function(f) f.Name))
    End Sub

    <Fact>
    Public Sub LoadVarsFillsTheArraysFromEachRow()
        ' The first row fills the optional columns and the second only the required ones, so
        ' defaults show in slot 1.
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, NameAttrib, UseSenderEmail, ActiveProfile, AddressType) values ('Leads', 'Contact form', 'EOL', 1, 0, 'H');" &
                    "insert into FieldMappings (ProfileName, ActiveProfile) values ('Other', 1)")

        LoadVars()

        Assert.Equal({"Leads", "Other"}, ProfileName)
        Assert.Equal("Contact form", Subject(0))
        Assert.Equal("EOL", NameAttrib(0))
        Assert.True(UseSenderEmail(0))
        Assert.Equal({False, True}, ActiveProfile)
        ' A missing address type reads as business.
        Assert.Equal({"H", "B"}, AddressType)
    End Sub

    <Fact>
    Public Sub CloneRecordCopiesAProfileUnderTheNewName()
        Data.Sqlite("WebMailToContact", "insert into FieldMappings (ProfileName, Subject, NameAttrib, SplitName, ActiveProfile, MessageClass) values ('Leads', 'Contact form', 'EOL', 1, 1, 'Lead')")

        ' New name first, source name second; the source row stays unchanged.
        CloneRecord("Leads copy", "Leads")

        Assert.Equal("Leads|Contact form|EOL|1|Lead" & vbLf & "Leads copy|Contact form|EOL|1|Lead",
                     Data.Sqlite("WebMailToContact", "select ProfileName, Subject, NameAttrib, SplitName, MessageClass from FieldMappings order by ProfileName"))
    End Sub

    <Fact>
    Public Sub ThePostHelperGivesEachConnectionBack()
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Binding to port 0 gets a free port from the system, released again so HttpListener can
        ' take it.
        free.Start() : Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port : free.Stop()
        Dim site As New Net.HttpListener
        site.Prefixes.Add("http://127.0.0.1:" & port & "/")
        site.Start()
        ' The site answers every post with a redirect, whose body the helper never reads.
        Dim server As New Threading.Thread(Sub()
                                               Try
                                                   Do
                                                       Dim context = site.GetContext()
                                                       context.Response.StatusCode = Net.HttpStatusCode.Found
                                                       context.Response.RedirectLocation = "http://127.0.0.1:" & port & "/thanks"
                                                       context.Response.Close()
                                                   Loop
                                               Catch ex As Exception ' the listener stopped
                                               End Try
                                           End Sub) With {.IsBackground = True}
        server.Start()
        Try
            ' More posts than the two connections a site gets at once.
            For i = 1 To 4
                ' Each post must return the redirect target; a response left open would leave
                ' later posts without a connection.
                Assert.Equal("http://127.0.0.1:" & port & "/thanks", HttpPostRedirect("http://127.0.0.1:" & port & "/form", "a=" & i, Nothing, New Net.CookieContainer))
            Next
        Finally
            ' Stop in Finally ends the server thread even when an assertion fails.
            site.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub FixDatabaseUpgradesAnOldTableOneStepPerCall()
        Dim added = {"LName", "LNameAttrib", "LNameEOSText", "SplitName", "Category", "SMS", "ActiveProfile", "AttachVCard", "NoticeEmail", "AddressType", "MessageClass"}
        Data.Sqlite("WebMailToContact", String.Join(";", added.Select(Function(c) "alter table FieldMappings drop column " & c)) &
                    ";insert into FieldMappings (ProfileName, Subject) values ('Old', 'Contact form')")
        Dim columns = Function() CInt(Data.Sqlite("WebMailToContact", "select count(*) from pragma_table_info('FieldMappings')"))
        ' The full table has 99 columns; eleven dropped leaves 88.
        Assert.Equal(88, columns())

        FixDatabase()
        ' The first call adds four columns, the second the remaining seven, and a third finds
        ' nothing to do.
        Assert.Equal(92, columns())
        FixDatabase()
        Assert.Equal(99, columns())
        FixDatabase()
        Assert.Equal(99, columns())
        ' The profiles that were there before load, switched on, with the new Yes/No columns No.
        LoadVars()
        Assert.Equal({"Old"}, ProfileName)
        Assert.Equal({"Contact form"}, Subject)
        Assert.Equal({True}, ActiveProfile)
        Assert.Equal({False}, SplitName)
        Assert.Equal({"B"}, AddressType)
    End Sub
End Class
