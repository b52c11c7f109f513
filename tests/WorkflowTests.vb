''' <summary>
''' Applies a campaign's activity definitions to one saved contact with WorkFlow, then checks the
''' Outlook items made and the AppliedActivities rows queued, and sends queued e-mails with
''' SendNextDueEmail or the add-in's due timer. The constructor points gOutlook at this test's
''' store, saves the contact and adds the template the definitions use.
''' </summary>
Public Class WorkflowTests
    Private ReadOnly Data As New Sandbox
    Private ReadOnly App As New Outlook.Application(Data.Store)
    Private ReadOnly Contact As Outlook.ContactItem

    Public Sub New()
        gOutlook = App
        Contact = App.CreateItem(Outlook.OlItemType.olContactItem)
        Contact.FullName = "Jane Doe" : Contact.Email1Address = "jane@example.com" : Contact.Save()
        ' The bracketed markers become the contact's first and last name when the mail is sent.
        Data.Sqlite("WebMailToContact_Templates", "insert into Templates (TemplateName, Subject, HTML) values ('Welcome', 'Welcome', '<p>Hello [First Name] [Last Name]</p>')")
    End Sub

    ''' <summary>
    ''' Each definition joins the 'Leads' campaign with "About" plus its name as description;
    ''' automatic 1 marks an e-mail sent without asking.
    ''' </summary>
    Private Sub Define(ByVal name As String, ByVal type As ActTypes, ByVal daysOut As Integer, ByVal reminder As String, Optional ByVal startTime As String = "", Optional ByVal automatic As Integer = 0)
        Data.Sqlite("WebMailToContact_Campaigns", "insert into ActivityDefinitions (CampaignName, ActivityName, ActivityType, DaysOut, Description, TemplateID, " &
            "AutomaticallySendEM, Reminder, StartTime, EmailSubject) values ('Leads', '" & name & "', " & type & ", " & daysOut & ", 'About " & name & "', 1, " &
            automatic & ", '" & reminder & "', '" & startTime & "', 'Welcome')")
    End Sub

    Private Function Folder(ByVal kind As Outlook.OlDefaultFolders) As List(Of Object)
        Return App.Session.GetDefaultFolder(kind).Items.Cast(Of Object).ToList()
    End Function

    Private Function Applied() As String
        Return Data.Sqlite("WebMailToContact_Campaigns", "select ActivityName, Status, eMail from AppliedActivities order by CampaignID")
    End Function

    <Fact>
    Public Sub TheWorkflowBooksTheAppointmentAndTaskAndSendsTheAutomaticEmail()
        Define("Call", ActTypes.Appt, 2, "1 hour", "14:30")
        Define("Follow up", ActTypes.Task, 5, "1 day")
        Define("Welcome mail", ActTypes.Email, 0, "None", automatic:=1)
        Define("Week later", ActTypes.Email, 7, "None", automatic:=1)

        WorkFlow(Contact, "Leads")
        ' Only the two e-mail activities are queued, both New; the appointment and task exist as
        ' Outlook items instead.
        Assert.Equal("Welcome mail|New|jane@example.com" & vbLf & "Week later|New|jane@example.com", Applied())
        ' An e-mail goes out once it is due, also a day late, and not before.
        Data.Sqlite("WebMailToContact_Campaigns", "update AppliedActivities set DueStartDate = datetime(DueStartDate, '-1 day') where ActivityName = 'Welcome mail'")
        ' The first call sends the back-dated mail; the second finds the week-later one not yet
        ' due and returns an empty string.
        Assert.Equal("Sent Welcome to jane@example.com", SendNextDueEmail())
        Assert.Equal("", SendNextDueEmail())

        Dim appt As Outlook.AppointmentItem = Folder(Outlook.OlDefaultFolders.olFolderCalendar).Single()
        ' Today plus two days plus 14.5 hours is 14:30 on that day.
        Assert.Equal(Today.AddDays(2).AddHours(14.5), appt.Start)
        Assert.True(appt.ReminderSet)
        ' The "1 hour" reminder text becomes 60 minutes.
        Assert.Equal(60, appt.ReminderMinutesBeforeStart)
        Assert.Equal("About Call", appt.Body)
        Assert.Equal(1, appt.Links.Count)
        Dim task As Outlook.TaskItem = Folder(Outlook.OlDefaultFolders.olFolderTasks).Single()
        Assert.Equal(Today.AddDays(5), task.DueDate.Date)
        Assert.True(task.ReminderSet)
        Dim mail As Outlook.MailItem = Folder(Outlook.OlDefaultFolders.olFolderSentMail).Single()
        Assert.Equal("Welcome", mail.Subject)
        Assert.Equal("jane@example.com", mail.To)
        Assert.Equal("<p>Hello Jane Doe</p>", mail.HTMLBody)
        ' The sent activity moves from New to Run; the other stays queued.
        Assert.Equal("Welcome mail|Run|jane@example.com" & vbLf & "Week later|New|jane@example.com", Applied())
    End Sub

    <Fact>
    Public Sub TheDueTimerSendsTheEmailAndSaysSoInTheStatusPane()
        Define("Welcome mail", ActTypes.Email, 0, "None", automatic:=1)
        WorkFlow(Contact, "Leads")
        Dim AddIn As New AddinModule
        AddIn.Connect(App)
        Dim pane As frmOutlookFeedback = AddIn.AdxOlFormsCollectionItem1.GetForm()

        ' A 1 ms interval makes the timer fire almost at once.
        AddIn.tmrCheckForDueActs.Interval = 1
        Dim until = Now.AddSeconds(10)
        ' A Windows Forms timer only ticks while messages are pumped, so this pumps them until the
        ' pane shows a line or ten seconds pass.
        Do While pane.lbFeedback.Items.Count = 0 AndAlso Now < until
            Application.DoEvents()
        Loop
        AddIn.tmrCheckForDueActs.Stop()

        Assert.Contains("Sent Welcome to jane@example.com", pane.lbFeedback.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub AnEmailNotSentAutomaticallyStaysQueued()
        Define("Ask first", ActTypes.Email, 0, "None")

        WorkFlow(Contact, "Leads")

        ' Without the automatic flag nothing goes out even though it is due today.
        Assert.Equal("", SendNextDueEmail())
        Assert.Empty(Folder(Outlook.OlDefaultFolders.olFolderSentMail))
        Assert.Equal("Ask first|New|jane@example.com", Applied())
    End Sub
End Class
