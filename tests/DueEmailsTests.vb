''' <summary>
''' Exercises the due e-mail list (fEMList) and the pending e-mails screen against a sandbox
''' campaign table. The table is seeded with five rows: Ann, Bob and Cy are New and due an hour ago,
''' Di is due but Canceled, and Ed is New but due tomorrow. The tests drive the forms through their
''' controls, then read the table back with Statuses. fEMList and the snooze variables are shared
''' between tests, so the constructor resets the snooze, and the tests that show the list end with
''' it hidden.
''' </summary>
Public Class DueEmailsTests
    Private ReadOnly Data As New Sandbox

    Public Sub New()
        Dim due = Format(Now.AddHours(-1), "yyyy-MM-dd HH:mm:ss")
        Dim later = Format(Now.AddDays(1), "yyyy-MM-dd HH:mm:ss")
        Data.Sqlite("WebMailToContact_Campaigns", "insert into AppliedActivities (Fname, LName, eMail, eMailSubject, DueStartDate, TemplateID, Status, SendEmImmed) values " &
                    "('Ann', 'A', 'ann@example.com', 'Hello Ann', '" & due & "', 0, 'New', 0), ('Bob', 'B', 'bob@example.com', 'Hello Bob', '" & due & "', 0, 'New', 0), " &
                    "('Cy', 'C', 'cy@example.com', 'Hello Cy', '" & due & "', 0, 'New', 0), ('Di', 'D', 'di@example.com', 'Hello Di', '" & due & "', 0, 'Canceled', 0), " &
                    "('Ed', 'E', 'ed@example.com', 'Hello Ed', '" & later & "', 0, 'New', 0)")
        ' The snooze test leaves SnoozedUntil about two hours ahead, so it is reset here so that
        ' no test starts inside another's snooze.
        SnoozedUntil = Now : Snoozing = False
    End Sub

    ''' <summary>
    ''' Each row comes back as Name:Status:SendEmImmed, with rows joined by line feeds in CampaignID
    ''' order, for example "Bob:Canceled:0".
    ''' </summary>
    Private Function Statuses() As String
        Return Data.Sqlite("WebMailToContact_Campaigns", "select Fname || ':' || Status || ':' || SendEmImmed from AppliedActivities order by CampaignID")
    End Function

    ''' <summary>
    ''' Sorted so that the assertions do not depend on the grid's row order.
    ''' </summary>
    Private Function Listed() As IEnumerable(Of String)
        Return fEMList.dgDueEMs.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("fName").Value)).OrderBy(Function(n) n)
    End Function

    <Fact>
    Public Sub TheDueListSendsAndCancelsTheTickedRows()
        CheckForEMailsDueNotSendImm(True)
        Dim grid = fEMList.dgDueEMs
        ' Ed is not due until tomorrow.
        Assert.Equal({"Ann", "Bob", "Cy"}, Listed())

        ' Send keeps Ann New but sets SendEmImmed to 1, and Cancel turns Bob to Canceled. Cy is
        ' untouched, so only Cy stays listed and the form stays open.
        grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("fName").Value = "Ann").Cells("Send").Value = True
        grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("fName").Value = "Bob").Cells("Cancel").Value = True
        fEMList.btnUpdate.PerformClick()

        Assert.Equal("Ann:New:1" & vbLf & "Bob:Canceled:0" & vbLf & "Cy:New:0" & vbLf & "Di:Canceled:0" & vbLf & "Ed:New:0", Statuses())
        Assert.Equal({"Cy"}, Listed())
        Assert.True(fEMList.Visible)

        ' Cancelled elsewhere (the pending e-mails screen): the timer's refill sees it and hides the list.
        Threading.Thread.Sleep(20)
        ' The stamp has fractional seconds, and the short pause keeps it later than the list's
        ' earlier fill. With Cy cancelled no due row is left, so the refresh hides the form.
        Data.Sqlite("WebMailToContact_Campaigns", "update AppliedActivities set Status = 'Canceled', lastUpdateToData = strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime') where Fname = 'Cy'")
        CheckForEMailsDueNotSendImm(False)
        Assert.False(fEMList.Visible)
    End Sub

    <Fact>
    Public Sub AnUpdateThatCannotBeWrittenIsReported()
        CheckForEMailsDueNotSendImm(True)
        fEMList.dgDueEMs.Rows(0).Cells("Send").Value = True
        ' Moving the database file away makes the Update's write fail, and exactly one message box
        ' must report it.
        Dim file = Path.Combine(Data.Folder, "WebMailToContact_Campaigns.mdb")
        IO.File.Move(file, file & ".away")

        Using dialogs As New DialogWatcher
            fEMList.btnUpdate.PerformClick()
            Assert.Equal({"MessageBoxForm"}, dialogs.Shown)
        End Using
        ' fEMList is shared, so it is hidden here rather than left open.
        fEMList.Hide()
    End Sub

    <Fact>
    Public Sub TheSnoozeChoiceOutlastsARepaint()
        fEMList.Show()
        fEMList.cboSnooze.SelectedItem = "2 Hours"
        ' The repaint between choosing "2 Hours" and clicking checks that the click still reads
        ' the chosen snooze.
        fEMList.Refresh()
        Application.DoEvents()
        fEMList.Snooze_Button.PerformClick()

        ' Two hours is 120 minutes, and the 119–121 window allows for time passing during the
        ' test.
        Assert.InRange(SnoozedUntil, Now.AddMinutes(119), Now.AddMinutes(121))
        Assert.False(fEMList.Visible)
    End Sub

    <Fact>
    Public Sub PendingEmailsFiltersByStatusEditsAndCancelsTheSelectedRow()
        Using pending As New PendingEmails
            pending.Show()
            pending.rbShowNew.Checked = True
            ' Four rows are New (Ann, Bob, Cy, Ed) and one, Di, is Canceled.
            Assert.Equal(4, pending.BindingSource1.Count)
            pending.rbShowCancelled.Checked = True
            Assert.Equal(1, pending.BindingSource1.Count)

            pending.rbShowNew.Checked = True
            ' An edit closed with Cancel changes nothing; one closed with OK is saved.
            For Each answer In {"Cancel", "OK"}
                pending.AppliedActivitiesDataGridView.ClearSelection()
                ' Cancel is tried on the first row and OK on the second, so exactly one subject
                ' should read "Changed by ..." afterwards.
                pending.AppliedActivitiesDataGridView.Rows(If(answer = "OK", 1, 0)).Selected = True
                ' The watcher's callback gets the edit dialog once it opens, changes its subject
                ' and closes it with the chosen button.
                Using dialogs As New DialogWatcher(Sub(dialog)
                                                       Dim edit = DirectCast(dialog, frmEditEmail)
                                                       edit.txtEmailSubject.Text = "Changed by " & answer
                                                       If answer = "OK" Then edit.OK_Button.PerformClick() Else edit.Cancel_Button.PerformClick()
                                                   End Sub)
                    pending.EditEmailToolStripMenuItem1.PerformClick()
                End Using
            Next
            Assert.Equal("Changed by OK", Data.Sqlite("WebMailToContact_Campaigns", "select group_concat(eMailSubject) from AppliedActivities where eMailSubject like 'Changed%'"))

            pending.AppliedActivitiesDataGridView.ClearSelection()
            pending.AppliedActivitiesDataGridView.Rows(0).Selected = True
            pending.CancelEmailToolStripMenuItem1.PerformClick()

            ' Cancelling the first New row drops the New count from 4 to 3 and, with Di, makes two
            ' Canceled rows.
            Assert.Equal(3, pending.BindingSource1.Count)
            Assert.Equal(2, Statuses().Split(CChar(vbLf)).Count(Function(s) s.Contains(":Canceled:")))
        End Using
    End Sub
End Class
