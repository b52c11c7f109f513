' Keeps a contact-campaign workflow in step with three OleDb databases and Outlook: the
' field-mappings schema, campaign activity definitions and applied activities, and email
' templates. WorkFlow turns a campaign's activity definitions into Outlook appointments and tasks
' linked to a contact, and queues email activities through AddEmailToDB as 'New' rows in
' AppliedActivities. SendNextDueEmail later picks up one due, send-immediately row, fills its
' template from GetTemplate, sends it through Outlook and calls MarkEmailRun to set the row to
' 'Run' so it is not picked again. Each method opens and closes its own connection, logs entry and
' errors through WriteLogFile, and reports failures only to the log.
Imports System.Data.OleDb
Imports System.Reflection
Imports System.Runtime.InteropServices


Partial Module Module1


    ''' <summary>
    ''' Upgrades the FieldMappings table in steps, using its column count as the schema version. At
    ''' 88 columns it adds 4 columns, giving 92. At 92 it adds 7 columns and sets two defaults,
    ''' giving 99. Any other count changes nothing, so a table at 88 needs two calls to reach 99.
    ''' The reader and connection are closed before the AddColToDb calls because each of those calls
    ''' opens its own connection.
    ''' </summary>
    Public Sub FixDatabase()
        Dim oConnect As OleDbConnection
        Dim oCommand As OleDbCommand
        Dim sConnectionString As String
        ' The reader is used only for its FieldCount; no rows are read.
        Dim oReader As OleDbDataReader

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:
50:
60:
70:         sConnectionString = My.Settings.WebMailToContactConnectionString
80:         oConnect = New OleDbConnection(sConnectionString)
90:         oConnect.Open()
100:        oCommand = New OleDbCommand("Select * from FieldMappings", oConnect)
110:        oReader = oCommand.ExecuteReader()
120:        If oReader.FieldCount = 88 Then
130:            oReader.Close()
140:            oConnect.Close()
150:            AddColToDb("LName", "text(150)")
160:            AddColToDb("LNameAttrib", "text(150)")
170:            AddColToDb("LNameEOSText", "text(150)")
180:            AddColToDb("SplitName", "YesNo")
190:
            ElseIf oReader.FieldCount = 92 Then
200:            oReader.Close()
210:            oConnect.Close()
220:            AddColToDb("Category", "text(150)")
230:            AddColToDb("SMS", "YesNo")
240:            AddColToDb("ActiveProfile", "YesNo")
250:            SetDefaultValueToNewCol("fieldmappings", "ActiveProfile", "true")
260:            AddColToDb("AttachVCard", "YesNo")
270:            AddColToDb("NoticeEmail", "text(150)")
280:            AddColToDb("AddressType", "text(1)")
290:            SetDefaultValueToNewCol("fieldmappings", "AddressType", "B")
300:            AddColToDb("MessageClass", "text(150)")
310:
            Else
320:            oReader.Close()
330:            oConnect.Close()
340:
            End If
350:
        Catch ex As Exception
360:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' The error log includes Err.Erl, the last numeric label reached before the exception,
            ' which shows how far the upgrade got.
            If oConnect IsNot Nothing Then oConnect.Close()
370:
        End Try
    End Sub
    ''' <summary>
    ''' Builds and runs one ALTER TABLE on fieldmappings. "none" is the marker for no default. For
    ''' example, ("SMS", "YesNo") gives "ALTER TABLE fieldmappings ADD SMS YesNo", and ("Flag",
    ''' "YesNo", "0") gives "... ADD Flag YesNo DEFAULT 0". The name and type are placed into the
    ''' SQL text as given. A failure, such as the column already existing, is logged and not
    ''' rethrown.
    ''' </summary>
    Public Sub AddColToDb(ByVal Colname As String, ByVal ColType As String, Optional ByVal DefaultVal As String = "none")
        Dim oConnect As OleDbConnection
        Dim oCommand As OleDbCommand
        Dim sConnectionString As String

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:
50:
60:
70:         sConnectionString = My.Settings.WebMailToContactConnectionString
80:         oConnect = New OleDbConnection(sConnectionString)
90:         oConnect.Open()
100:        oCommand = New OleDbCommand("ALTER TABLE fieldmappings ADD " & Colname & " " & ColType & IIf(DefaultVal = "none", "", " DEFAULT " & DefaultVal), oConnect)
110:        oCommand.ExecuteNonQuery()
120:        oConnect.Close()
130:
        Catch ex As Exception
140:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            If oConnect IsNot Nothing Then oConnect.Close()
150:
        End Try
    End Sub
    ''' <summary>
    ''' Reads the activity definitions of the campaign named ProfileName in DaysOut order and
    ''' handles each row by its ActivityType. Appointments and tasks are created and saved in
    ''' Outlook and linked to oSafeContact. Email activities are only stored through AddEmailToDB,
    ''' to be sent later by SendNextDueEmail.
    ''' </summary>
    Public Sub WorkFlow(ByVal oSafeContact As Object, ByVal ProfileName As String)
        Dim oConnect As OleDbConnection
        Dim oCommand As OleDbCommand
        Dim oReader As OleDbDataReader
        Dim sSQL As String

        Dim myappt As Outlook.AppointmentItem
        Dim mytask As Outlook.TaskItem

        Dim myDateDue As Date
        Dim myNewDateDue As Date
        Dim sReminder As String
        ' After parsing, this holds minutes despite its name. 99 means "not yet decided", and -1
        ' means no reminder (blank text or exactly "None").
        Dim ReminderDays As Integer
        Dim aStartTime() As String
        Dim sStartTime As String

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
50:
80:         sSQL = "select * from ActivityDefinitions where CampaignName = ? order by daysout"
90:         oConnect = New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
100:        oConnect.Open()
110:        oCommand = New OleDbCommand(sSQL, oConnect)
            ' A Nothing profile name is passed as "", which matches no campaign that has a name.
            oCommand.Parameters.AddWithValue("@CampaignName", If(ProfileName, ""))
120:        oReader = oCommand.ExecuteReader()
130:        If oReader.HasRows = False Then
140:            oReader.Close()
150:            oCommand.Cancel()
160:
            Else
180:
190:
210:            Do While oReader.Read()
220:                ReminderDays = 99
230:
240:                If oReader.Item("Reminder").ToString.ToLower.IndexOf("none") <> -1 Then
250:                    If oReader.Item("Reminder").ToString = "None" Then
260:                        ReminderDays = -1
270:
                        End If
280:
                    End If
290:                If oReader.Item("Reminder").ToString.Trim = "" Then
300:                    ReminderDays = -1
310:
                    End If
320:                If ReminderDays = 99 Then
330:                    ReminderDays = CInt(oReader.Item("Reminder").ToString.Substring(0, oReader.Item("Reminder").ToString.IndexOf(" ", 1)))
340:                    sReminder = oReader.Item("Reminder").ToString.Substring(oReader.Item("Reminder").ToString.IndexOf(" ", 1), oReader.Item("Reminder").ToString.Length - oReader.Item("Reminder").ToString.IndexOf(" ", 1))
350:                    If sReminder.Substring(sReminder.Length - 1, 1).ToLower = "s" Then sReminder = sReminder.Substring(0, sReminder.Length - 1)
360:
                    Else
370:                    sReminder = "dontcare"
380:
                    End If
390:                Select Case sReminder.Trim.ToLower
                        ' The number parsed from Reminder text is scaled to minutes. "2 hours"
                        ' parses to 2 and " hours", the trailing s is removed to give "hour", and
                        ' the result is 120. "1 day" gives 1440. Any other unit, such as
                        ' "minutes", keeps the number as minutes. "dontcare" matches no case, so
                        ' -1 is kept.
                        Case "hour"
400:                        ReminderDays = ReminderDays * 60
410:
                        Case "day"
420:                        ReminderDays = ReminderDays * 60 * 24
430:
                    End Select
440:                Select Case oReader.Item("ActivityType")
                        ' The start is today plus DaysOut, set to the "hh:mm" StartTime. For
                        ' example, DaysOut 3 with "09:30" gives 09:30 three days from now. The
                        ' reminder uses the minutes worked out above.
                        Case ActTypes.Appt
450:                        myappt = gOutlook.CreateItem(Outlook.OlItemType.olAppointmentItem)
460:                        myappt.Subject = oReader.Item("ActivityName")
470:                        myDateDue = Now.AddDays(oReader("DaysOut"))
480:
490:                        sStartTime = oReader("StartTime")
500:                        aStartTime = sStartTime.Split(":")
510:
520:                        myDateDue = New Date(myDateDue.Year, myDateDue.Month, myDateDue.Day, aStartTime(0), aStartTime(1), 0)
530:                        myappt.Start = myDateDue
540:                        myappt.Body = oReader("Description")
550:                        If ReminderDays <> -1 Then
560:                            myappt.ReminderMinutesBeforeStart = ReminderDays
570:                            myappt.ReminderSet = True
580:
                            Else
590:                            myappt.ReminderSet = False
600:
                            End If
610:                        myappt.Links.Add(oSafeContact)
620:                        myappt.Save()
630:                        myappt = Nothing
640:                        System.GC.Collect()
650:
                        ' The due date is Now plus DaysOut. Only ReminderSet is driven by the
                        ' Reminder column here.
                        Case ActTypes.Task
660:                        mytask = gOutlook.CreateItem(Outlook.OlItemType.olTaskItem)
670:                        mytask.Subject = oReader.Item("ActivityName")
680:                        mytask.DueDate = Now.AddDays(oReader("DaysOut"))
690:                        mytask.Body = oReader("Description")
700:                        If ReminderDays <> -1 Then
710:                            myNewDateDue = Now.AddDays(oReader("DaysOut"))
720:
730:                            myNewDateDue = New Date(myNewDateDue.Year, myNewDateDue.Month, myNewDateDue.Day, 8, 0, 0)
740:                            mytask.ReminderSet = True
750:
                            Else
760:                            mytask.ReminderSet = False
770:
                            End If
780:                        mytask.Links.Add(oSafeContact)
790:                        mytask.Save()
800:                        mytask = Nothing
810:                        System.GC.Collect()
820:
                        Case ActTypes.Email
830:
                            ' The array has 12 slots filled from index 0 to 10. AddEmailToDB reads
                            ' indices 0, 2, 3, 4, 6, 7 and 10, so this order and those positions
                            ' must stay in step with it.
                            Dim aEmailVals(11) As String
840:                        aEmailVals(0) = oReader("ActivityName")
850:                        aEmailVals(1) = oReader("ActivityType")
860:                        aEmailVals(2) = oReader("DaysOut")
870:                        aEmailVals(3) = oReader("TemplateID")
880:                        aEmailVals(4) = oReader("CampaignName")
890:                        aEmailVals(5) = oReader("ActivityID")
900:                        aEmailVals(6) = oReader("Description")
910:                        aEmailVals(7) = oReader("AutomaticallySendEM")
920:                        aEmailVals(8) = oReader("Reminder")
930:                        aEmailVals(9) = oReader("StartTime")
940:                        aEmailVals(10) = oReader("EmailSubject")
950:                        AddEmailToDB(aEmailVals, oSafeContact)
960:
                        ' Activity types other than Appt, Task and Email are skipped without
                        ' logging.
                        Case Else
970:
                    End Select
980:
                Loop
990:            oReader.Close()
1000:           oCommand.Cancel()
1010:
            End If
1020:       oConnect.Close()
1030:
        Catch ex As Exception
1040:       WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' An exception part way through the loop ends the whole campaign, so items already
            ' saved stay and the later rows are not processed.
            If oConnect IsNot Nothing Then oConnect.Close()
1050:
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one email activity into AppliedActivities with Status 'New' and ActivityType '2',
    ''' and returns the number of rows affected, or 0 if the insert failed. The due date is Now plus
    ''' the DaysOut in ArrayVals(2). Name and address come late-bound from the contact's FirstName,
    ''' LastName and Email1Address.
    ''' </summary>
    Public Function AddEmailToDB(ByVal ArrayVals() As String, ByVal oContact As Object) As Integer
        Dim sSQL As String
        Dim oCommand As OleDbCommand
        Dim oConnect As OleDbConnection
        Dim Rtrn As Integer

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:         oConnect = New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
60:         sSQL = "insert into AppliedActivities ( CampaignName , ActivityName, ActivityDesc, DueStartDate, TemplateID, AppliedDate, Status, SendEmImmed, fName, lName, email, eMailSubject, lastUpdateToData, ActivityType ) values ( ?, ?, ?, "
            ' The placeholders are matched to parameters by position only, since OleDb ignores the
            ' parameter names. The 12 placeholders must line up with the 12 parameters below in
            ' the same order.
            sSQL = sSQL & "?, ?, ?, 'New', ?, ?, ?, ?, ?, ?, '2')"
70:         oConnect.Open()
80:         oCommand = New OleDbCommand(sSQL, oConnect)
            oCommand.Parameters.AddWithValue("@CampaignName", ArrayVals(4))
            oCommand.Parameters.AddWithValue("@ActivityName", ArrayVals(0))
            oCommand.Parameters.AddWithValue("@ActivityDesc", ArrayVals(6))
            oCommand.Parameters.Add("@DueStartDate", OleDbType.Date).Value = Now.AddDays(ArrayVals(2))
            oCommand.Parameters.AddWithValue("@TemplateID", ArrayVals(3))
            oCommand.Parameters.Add("@AppliedDate", OleDbType.Date).Value = Now()
            ' The AutomaticallySendEM value is converted with CBool. Only rows with this set to
            ' true are picked up by SendNextDueEmail's query.
            oCommand.Parameters.AddWithValue("@SendEmImmed", CBool(ArrayVals(7)))
            ' A contact field that is Nothing is stored as "" so the insert does not get a null
            ' value.
            oCommand.Parameters.AddWithValue("@fName", If(CStr(oContact.FirstName), ""))
            oCommand.Parameters.AddWithValue("@lName", If(CStr(oContact.LastName), ""))
            oCommand.Parameters.AddWithValue("@email", If(CStr(oContact.Email1Address), ""))
            oCommand.Parameters.AddWithValue("@eMailSubject", ArrayVals(10))
            oCommand.Parameters.Add("@lastUpdateToData", OleDbType.Date).Value = Now()
90:         Rtrn = oCommand.ExecuteNonQuery
100:        oConnect.Close()
110:        System.GC.Collect()
120:
        Catch ex As Exception
130:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            If oConnect IsNot Nothing Then oConnect.Close()
140:
        End Try
        Return Rtrn
    End Function
    ''' <summary>
    ''' Handles one due row per call, whichever the reader returns first: a row is due once its
    ''' DueStartDate has come. Returns "" when no row is due.
    ''' </summary>
    Public Function SendNextDueEmail() As String
        Dim oConnect As OleDbConnection
        Dim oCommand As OleDbCommand
        Dim oReader As OleDbDataReader
        Dim sSQL As String

        ' A late-bound wrapper created from the WM2CRedLib.WM2CSafeMailItem ProgID is given the
        ' new Outlook MailItem. Subject, body, recipient and Send all go through this wrapper.
        Dim oSafeMail As Object
        Dim oOutlookEmail As Outlook.MailItem

        ' Kept before the reader is closed, because MarkEmailRun runs only after the connection
        ' has been released.
        Dim curCampaignID As String
        Dim Template As TemplateInfo

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:         oConnect = New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
50:
60:
70:
80:
90:
100:        CheckForEMailsDueNotSendImm(False)
110:        sSQL = "select CampaignID, TemplateID, SendEmImmed, fName, lName, email , emailsubject  from AppliedActivities  where DueStartDate <= ? and Status = 'New' and SendEmImmed = true "
120:        oConnect.Open()
130:        oCommand = New OleDbCommand(sSQL, oConnect)
            ' Rows are due when DueStartDate is at or before the current time. For example, a row
            ' queued with DaysOut 2 becomes due two days after it was inserted.
            oCommand.Parameters.Add("@Now", OleDbType.Date).Value = Now()
140:        oReader = oCommand.ExecuteReader()
150:        If oReader.HasRows = False Then
160:            oReader.Close()
170:            oCommand.Cancel()
                ' The connection is closed on this early return as well.
                oConnect.Close()
180:            Return ""
            Else
200:            oReader.Read()
210:            Template = GetTemplate(oReader("TemplateID"))
220:            oOutlookEmail = gOutlook.CreateItem(Outlook.OlItemType.olMailItem)
230:            oSafeMail = CreateObject("WM2CRedLib.WM2CSafeMailItem")
240:            oSafeMail.item = oOutlookEmail
250:            curCampaignID = oReader("CampaignID")
260:            oSafeMail.Subject = oReader("emailsubject")
270:            oSafeMail.HTMLBody = Template.HTML.Replace("[First Name]", oReader("FName")).Replace("[Last Name]", oReader("LName")).Replace("[Email]", oReader("Email"))
280:            oSafeMail.To = oReader("email")
290:            SendNextDueEmail = "Sent " & oReader("emailsubject") & " to " & oReader("email")
300:            oSafeMail.Send()
310:            oReader.Close()
320:            oCommand.Cancel()
330:            oConnect.Close()
340:            MarkEmailRun(curCampaignID)
350:            Marshal.ReleaseComObject(oOutlookEmail)
360:            Marshal.ReleaseComObject(oSafeMail)
370:            System.GC.Collect()
380:
            End If
390:
        Catch ex As Exception
400:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            ' If the send fails before MarkEmailRun, the row stays 'New' and is tried again on a
            ' later call.
            If oConnect IsNot Nothing Then oConnect.Close()
410:
        End Try
    End Function
    ''' <summary>
    ''' Loads the HTML and Subject of one template by its numeric ID. The literal HTML "ERROR"
    ''' signals that no row was found, or that an exception occurred, such as a TemplateID that CInt
    ''' cannot convert. If several rows match, the last one read wins.
    ''' </summary>
    Public Function GetTemplate(ByVal TemplateID As String) As TemplateInfo
        Dim Template As New TemplateInfo
        Dim oConnect As OleDbConnection
        Dim oCommand As OleDbCommand
        Dim oReader As OleDbDataReader
        Dim sSQL As String

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:         oConnect = New OleDbConnection(My.Settings.WebMailToContact_TemplatesConnectionString)
50:
60:         sSQL = "SELECT HTML, Subject FROM Templates where TemplateID = ?"
70:         oConnect.Open()
80:         oCommand = New OleDbCommand(sSQL, oConnect)
            ' TemplateID arrives as a string and is converted here, so non-numeric text fails into
            ' the Catch.
            oCommand.Parameters.AddWithValue("@TemplateID", CInt(TemplateID))
90:         oReader = oCommand.ExecuteReader()
100:        If oReader.HasRows = False Then
110:            Template.HTML = "ERROR"
                Template.Subject = ""
120:
            Else
                ' Both fields are reset to "" before the loop, so a null column read would leave
                ' "" rather than the default Nothing.
                Template.HTML = ""
                Template.Subject = ""
130:            Do While oReader.Read
140:                Template.HTML = oReader("HTML")
150:                Template.Subject = oReader("Subject")
160:
                Loop
170:
            End If
180:        oreader.Close()
190:        oCommand.Cancel()
200:        oConnect.Close()
210:        System.GC.Collect()
220:
        Catch ex As Exception
230:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            If oConnect IsNot Nothing Then oConnect.Close()
            ' The error result is the same as the no-row result, so callers cannot tell the two
            ' cases apart.
            Template.HTML = "ERROR"
            Template.Subject = ""
240:
        End Try
        Return Template
    End Function
    ''' <summary>
    ''' Sets Status to 'Run' on every AppliedActivities row with the given CampaignID, which removes
    ''' those rows from SendNextDueEmail's 'New' query. Returns the number of rows changed, or 0 on
    ''' failure.
    ''' </summary>
    Public Function MarkEmailRun(ByVal CampaignID) As Integer
        Dim oConnect As OleDbConnection
        Dim oCommand As OleDbCommand
        Dim sSQL As String
        Dim Rtrn As Integer

10:     Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
30:
40:         oConnect = New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
50:         sSQL = "Update AppliedActivities set Status = 'Run' where CampaignID = ?"
60:         oConnect.Open()
70:         oCommand = New OleDbCommand(sSQL, oConnect)
            ' CampaignID is untyped, so CInt converts whatever the caller passes. A value that
            ' cannot be converted ends in the Catch and returns 0.
            oCommand.Parameters.AddWithValue("@CampaignID", CInt(CampaignID))
80:         Rtrn = oCommand.ExecuteNonQuery
90:         oConnect.Close()
100:        System.GC.Collect()
110:
        Catch ex As Exception
120:        WriteLogFile("Error Sub: " & MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            If oConnect IsNot Nothing Then oConnect.Close()
130:
        End Try
        Return Rtrn

    End Function

End Module
