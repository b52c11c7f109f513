''' <summary>
''' Lists applied-activity e-mail rows from a typed dataset in a grid and lets the user cancel,
''' edit, save and filter them by status. The table is filled on load. A right-click selects the row
''' under the pointer and may open the grid's context menu. Its cancel and edit items change cell
''' values, end the edit, write the table back through the table adapter and reapply the status
''' filter. Radio buttons choose that filter through SetFilter, which every changing path calls
''' last, so a row whose status changed leaves or joins the view. Error paths log the method name
''' and the last line label reached.
''' </summary>
Public Class PendingEmails


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub



    Private Sub AppliedActivitiesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppliedActivitiesBindingNavigatorSaveItem.Click
        ' Validate first ends the edit in the focused control, and EndEdit then commits the
        ' current row into the dataset. Only after both does UpdateAll send the dataset's changes,
        ' so a value still being typed is not lost.
        Me.Validate()
        Me.AppliedActivitiesBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.WebMailToContact_CampaignsDataSet)

    End Sub

    Private Sub PendingEmails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills the AppliedActivities table when the form opens; nothing shown here reloads it, so
        ' the grid holds the rows as loaded plus local edits.
        Me.AppliedActivitiesTableAdapter.Fill(Me.WebMailToContact_CampaignsDataSet.AppliedActivities)

    End Sub

    ''' <summary>
    ''' On a right-click the row under the pointer replaces the current row as the selection. A
    ''' click on a header or an empty area gives RowIndex -1, and a grid with no current cell
    ''' throws; either way the exception is logged and no menu opens. The menu opens only when the
    ''' clicked column is itself selected.
    ''' </summary>
    Private Sub AppliedActivitiesDataGridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AppliedActivitiesDataGridView.MouseDown
        Dim hti As DataGridView.HitTestInfo
10:
        ' The numeric labels give Err.Erl its value, so the log names the last label passed before
        ' the error, for example 60 if selecting the hit row failed.
        Try
20:         WriteLogFile("Entering: " + System.Reflection.MethodBase.GetCurrentMethod().Name, True)

30:         If e.Button = Windows.Forms.MouseButtons.Right Then
40:             hti = AppliedActivitiesDataGridView.HitTest(e.X, e.Y)
50:             AppliedActivitiesDataGridView.Rows(AppliedActivitiesDataGridView.CurrentCell.RowIndex).Selected = False
60:             AppliedActivitiesDataGridView.Rows(hti.RowIndex).Selected = True
70:             If AppliedActivitiesDataGridView.Columns(hti.ColumnIndex).Selected Then
80:                 AppliedActivitiesDataGridView.ContextMenuStrip.Show(AppliedActivitiesDataGridView, e.Location)
110:
                End If
120:
190:
            End If
200:

        Catch ex As Exception
210:        WriteLogFile("Error Sub: " + System.Reflection.MethodBase.GetCurrentMethod().Name() _
                          + ", Message: " + ex.Message + ",  ERL: " + CStr(Err.Erl), True)
220:
        End Try
    End Sub

    Private Sub CancelEmailToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelEmailToolStripMenuItem1.Click

10:
        Try
20:         WriteLogFile("Entering: " + System.Reflection.MethodBase.GetCurrentMethod().Name, True)

            ' Every selected row gets the same literal the cancelled filter tests for. With none
            ' selected the loop is skipped, but the update and the filter still run.
            For i As Integer = 0 To AppliedActivitiesDataGridView.SelectedRows.Count - 1
30:             AppliedActivitiesDataGridView.SelectedRows(i).Cells("statusCol").Value = "Canceled"
            Next
            BindingSource1.EndEdit()

            ' Update writes every changed row of the table, not only the cancelled ones.
            AppliedActivitiesTableAdapter.Update(WebMailToContact_CampaignsDataSet.AppliedActivities)
            SetFilter()

50:
        Catch ex As Exception
60:         WriteLogFile("Error Sub: " + System.Reflection.MethodBase.GetCurrentMethod().Name() _
                          + ", Message: " + ex.Message + ",  ERL: " + CStr(Err.Erl), True)
            ' The failure is logged before the modal message, so it is recorded even while the box
            ' waits for the user.
            MsgBox("The e-mails were not cancelled: " & ex.Message, MsgBoxStyle.Critical)
70:
        End Try
    End Sub

    ''' <summary>
    ''' Edits only the first selected row. With no row selected, SelectedRows(0) throws; that error,
    ''' like a failed save, is logged and shown.
    ''' </summary>
    Private Sub EditEmailToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditEmailToolStripMenuItem1.Click

10:
        Try
20:         WriteLogFile("Entering: " + System.Reflection.MethodBase.GetCurrentMethod().Name, True)

30:         Dim frm As New frmEditEmail
40:         frm.txtEmailSubject.Text = AppliedActivitiesDataGridView.SelectedRows(0).Cells("eMailSubject").Value
50:         frm.txtFirstName.Text = AppliedActivitiesDataGridView.SelectedRows(0).Cells("FName").Value
60:         frm.txtLastName.Text = AppliedActivitiesDataGridView.SelectedRows(0).Cells("LName").Value
70:         frm.txtEmailAddress.Text = AppliedActivitiesDataGridView.SelectedRows(0).Cells("email").Value
            ' Value takes the date itself: Text is read in the picker's short format, which a date with a time does not fit.
80:         frm.dtpDate.Value = AppliedActivitiesDataGridView.SelectedRows(0).Cells("DueStartDateCol").Value
90:         frm.cboStatus.SelectedItem = AppliedActivitiesDataGridView.SelectedRows(0).Cells("statusCol").Value
100:        frm.ckPrompt.Checked = AppliedActivitiesDataGridView.SelectedRows(0).Cells("SendEmImmed").Value
110:        If frm.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
120:        AppliedActivitiesDataGridView.SelectedRows(0).Cells("eMailSubject").Value = frm.txtEmailSubject.Text
130:        AppliedActivitiesDataGridView.SelectedRows(0).Cells("FName").Value = frm.txtFirstName.Text
140:        AppliedActivitiesDataGridView.SelectedRows(0).Cells("LName").Value = frm.txtLastName.Text
150:        AppliedActivitiesDataGridView.SelectedRows(0).Cells("email").Value = frm.txtEmailAddress.Text
            ' Value, as at line 80: the chosen day at the row's time of day, so a row is not moved to midnight.
160:        AppliedActivitiesDataGridView.SelectedRows(0).Cells("DueStartDateCol").Value = frm.dtpDate.Value
170:        AppliedActivitiesDataGridView.SelectedRows(0).Cells("statusCol").Value = frm.cboStatus.SelectedItem
180:        AppliedActivitiesDataGridView.SelectedRows(0).Cells("SendEmImmed").Value = frm.ckPrompt.Checked
190:        frm.Close()
            ' Grid values are written back only when the edit dialog was closed with OK, and the row
            ' is then saved at once.
            BindingSource1.EndEdit()

            ' As in the cancel path, the whole table is saved, so any other unsaved changes in it
            ' go out too.
            AppliedActivitiesTableAdapter.Update(WebMailToContact_CampaignsDataSet.AppliedActivities)
            ' Reapplying the filter drops the edited row from view if its new status no longer
            ' matches the chosen filter.
            SetFilter()
210:
        Catch ex As Exception
220:        WriteLogFile("Error Sub: " + System.Reflection.MethodBase.GetCurrentMethod().Name() _
                          + ", Message: " + ex.Message + ",  ERL: " + CStr(Err.Erl), True)
            MsgBox("The e-mail was not saved: " & ex.Message, MsgBoxStyle.Critical)
230:
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and for the one being set, so a
    ''' switch runs SetFilter twice. It reads only the current states, so the second call decides.
    ''' </summary>
    Private Sub rbShowAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShowAll.CheckedChanged
        SetFilter()
    End Sub

    Private Sub rbShowNew_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShowNew.CheckedChanged
        SetFilter()
    End Sub

    Private Sub rbShowCancelled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShowCancelled.CheckedChanged
        SetFilter()
    End Sub

    Private Sub rbShowCompleted_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbShowCompleted.CheckedChanged
        SetFilter()
    End Sub

    ''' <summary>
    ''' Picks the first checked button in this order; with none checked, the previous filter stays.
    ''' Each filter compares the Status column with a literal: 'Canceled' for cancelled, 'Run' for
    ''' completed, 'New' for new.
    ''' </summary>
    Public Sub SetFilter()

        If rbShowAll.Checked Then
            ' For show all, any Status other than this literal passes.
            BindingSource1.Filter = "Status<>'blah'"
        ElseIf rbShowCancelled.Checked Then
            BindingSource1.Filter = "Status ='Canceled'"
        ElseIf rbShowCompleted.Checked Then
            BindingSource1.Filter = "Status ='Run'"
        ElseIf rbShowNew.Checked Then
            BindingSource1.Filter = "Status ='New'"
        End If

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
