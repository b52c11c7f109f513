Public Class DueEmailsTests
    Private ReadOnly Data As New Sandbox

    Public Sub New()
        Dim due = Format(Now.AddDays(1), "yyyy-MM-dd HH:mm:ss")
        Data.Sqlite("WebMailToContact_Campaigns", "insert into AppliedActivities (Fname, LName, eMail, eMailSubject, DueStartDate, TemplateID, Status, SendEmImmed) values " &
                    "('Ann', 'A', 'ann@example.com', 'Hello Ann', '" & due & "', 0, 'New', 0), ('Bob', 'B', 'bob@example.com', 'Hello Bob', '" & due & "', 0, 'New', 0), " &
                    "('Cy', 'C', 'cy@example.com', 'Hello Cy', '" & due & "', 0, 'New', 0), ('Di', 'D', 'di@example.com', 'Hello Di', '" & due & "', 0, 'Canceled', 0)")
    End Sub

    Private Function Statuses() As String
        Return Data.Sqlite("WebMailToContact_Campaigns", "select Fname || ':' || Status || ':' || SendEmImmed from AppliedActivities order by CampaignID")
    End Function

    <Fact>
    Public Sub TheDueListSendsAndCancelsTheTickedRows()
        CheckForEMailsDueNotSendImm(True)
        Dim grid = fEMList.dgDueEMs
        Assert.Equal({"Ann", "Bob", "Cy"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("fName").Value)).OrderBy(Function(n) n))

        grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("fName").Value = "Ann").Cells("Send").Value = True
        grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("fName").Value = "Bob").Cells("Cancel").Value = True
        fEMList.btnUpdate.PerformClick()

        Assert.Equal("Ann:New:1" & vbLf & "Bob:Canceled:0" & vbLf & "Cy:New:0" & vbLf & "Di:Canceled:0", Statuses())
        Assert.Equal({"Cy"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("fName").Value)))
        fEMList.Hide()
    End Sub

    <Fact>
    Public Sub PendingEmailsFiltersByStatusAndCancelsTheSelectedRow()
        Using pending As New PendingEmails
            pending.Show()
            pending.rbShowNew.Checked = True
            Assert.Equal(3, pending.BindingSource1.Count)
            pending.rbShowCancelled.Checked = True
            Assert.Equal(1, pending.BindingSource1.Count)

            pending.rbShowNew.Checked = True
            pending.AppliedActivitiesDataGridView.ClearSelection()
            pending.AppliedActivitiesDataGridView.Rows(0).Selected = True
            pending.CancelEmailToolStripMenuItem1.PerformClick()

            Assert.Equal(2, pending.BindingSource1.Count)
            Assert.Equal(2, Statuses().Split(CChar(vbLf)).Count(Function(s) s.Contains(":Canceled:")))
        End Using
    End Sub
End Class
