''' <summary>
''' Shows the due e-mails in a grid where each row can be marked Send or Cancel, previewed in
''' Outlook, or put off by snoozing the whole prompt. Checkbox clicks are committed at once, so
''' CellValueChanged can keep Send and Cancel from both staying checked. A right-click selects the
''' row under the pointer, so the context menu items act on SelectedRows(0). The Update button
''' writes each marked row to the AppliedActivities table through UpdateASppliedAct and then calls
''' CheckForEMailsDueNotSendImm(True). Snooze hides the form and sets the shared SnoozedUntil and
''' Snoozing values from the chosen interval.
''' </summary>
Public Class frmDueEmails


    Friend ClickingSendCancel As Boolean = False
    Private Sub Snooze_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Snooze_Button.Click

        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
            ' DialogResult is set before hiding, so a caller waiting on ShowDialog sees OK even if
            ' the parsing below then fails.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()

            Dim iWait As Double = 0
            Dim sTimeFrame As String = ""
            ' The number is the text before the first space found from index 1 on, converted
            ' implicitly to Double; for "2 Hours" that is 2. If no space is found, IndexOf returns
            ' -1, Substring throws and the catch only logs it, so no snooze is set.
            iWait = Me.cboSnooze.Text.ToString.Substring(0, Me.cboSnooze.Text.ToString.IndexOf(" ", 1))
            sTimeFrame = Me.cboSnooze.Text.ToString.Substring(Me.cboSnooze.Text.ToString.IndexOf(" ", 1), Me.cboSnooze.Text.ToString.Length - Me.cboSnooze.Text.ToString.IndexOf(" ", 1))

            ' Dropping a trailing "s" folds plurals: " Hours" becomes " Hour" and matches "hour"
            ' after Trim, giving 2 * 60 = 120 minutes. Minutes match no case, so "5 Minutes" stays
            ' 5.
            If sTimeFrame.Substring(sTimeFrame.Length - 1, 1).ToLower = "s" Then
                sTimeFrame = sTimeFrame.Substring(0, sTimeFrame.Length - 1)
            End If
            Select Case sTimeFrame.Trim.ToLower
                Case "hour"
                    iWait = iWait * 60
                Case "day"
                    iWait = iWait * 60 * 24
                Case "week"
                    iWait = iWait * 60 * 24 * 7
            End Select

            ' iWait is in minutes by this point; "1 Week" gives 1 * 60 * 24 * 7 = 10080.
            SnoozedUntil = Now.AddMinutes(iWait)
            Snoozing = True
            WriteLogFile("Now: " & Now, True)
            WriteLogFile("SnoozedUntil: " & SnoozedUntil, True)
            WriteLogFile("frmDueEmail visible: " & Me.Visible, True)
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Hide()
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub frmDueEmails_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
            ' Chr(27) is Escape, which only hides the form and leaves DialogResult as it was.
            If e.KeyChar = Chr(27) Then
                Me.Hide()
            End If
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub
    Private Sub frmDueEmails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SetDgAtts runs here only if the form is already visible; VisibleChanged covers later
        ' showings.
        If Me.Visible Then
            SetDgAtts()
        End If
    End Sub

    Private Sub dgDueEMs_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDueEMs.CellValueChanged
        Try
            If Me.Visible Then
                WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
                ' When both boxes are checked, the column just edited wins: an edit in column 0
                ' clears Cancel and an edit in column 3 clears Send, because Not of the other True
                ' value is False.
                If Me.dgDueEMs.Rows(e.RowIndex).Cells("Cancel").Value And Me.dgDueEMs.Rows(e.RowIndex).Cells("Send").Value Then
                    If e.ColumnIndex = 0 Then
                        Me.dgDueEMs.Rows(e.RowIndex).Cells("Cancel").Value = Not Me.dgDueEMs.Rows(e.RowIndex).Cells("Send").Value
                    Else
                        If e.ColumnIndex = 3 Then
                            Me.dgDueEMs.Rows(e.RowIndex).Cells("Send").Value = Not Me.dgDueEMs.Rows(e.RowIndex).Cells("Cancel").Value
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub dgDueEMs_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dgDueEMs.CurrentCellDirtyStateChanged
        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
            ' A checkbox edit otherwise stays uncommitted until the cell loses focus, so
            ' CellValueChanged would not fire on the click; committing here lets the Send/Cancel
            ' rule run at once.
            If dgDueEMs.IsCurrentCellDirty Then
                dgDueEMs.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub dgDueEMs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgDueEMs.KeyPress
        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
            If e.KeyChar = Chr(27) Then
                Me.Hide()
            End If
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub dgDueEMs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDueEMs.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = Me.dgDueEMs.HitTest(e.X, e.Y)
            If hti.RowIndex >= 0 Then
                ' The row holding the current cell is deselected and the clicked row is selected,
                ' so Preview, Send and Cancel, which all read SelectedRows(0), act on the row
                ' under the pointer.
                Me.dgDueEMs.Rows.Item(Me.dgDueEMs.CurrentCell.RowIndex).Selected = False
                Me.dgDueEMs.Rows.Item(hti.RowIndex).Selected = True
                Me.dgDueEMs.ContextMenuStrip.Show(Me.dgDueEMs, e.Location)
            End If
        End If
    End Sub

    Private Sub PreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreviewToolStripMenuItem.Click

        Dim EMailHtml As String
        Dim oMail As Outlook.MailItem
        Dim oSafeItem As Object
        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
5:
6:
            EMailHtml = Me.dgDueEMs.SelectedRows.Item(0).Cells("HTML").Value
            oMail = gOutlook.CreateItem(Outlook.OlItemType.olMailItem)
20:
            ' The blank Outlook item is wrapped in a COM object created by ProgID, and every
            ' property below is set through that wrapper, late bound through Object.
            oSafeItem = CreateObject("WM2CRedLib.WM2CSafeMailItem")

21:
            oSafeItem.item = oMail

22:
23:
            oSafeItem.Subject = Me.dgDueEMs.SelectedRows.Item(0).Cells("Subject").Value
24:
            ' The placeholders [First Name], [Last Name] and [Email] in the stored HTML are
            ' replaced from the FName, LName and email cells of the selected row; other text is
            ' left as is.
            oSafeItem.HTMLBody = EMailHtml.Replace("[First Name]", Me.dgDueEMs.SelectedRows.Item(0).Cells("FName").Value).Replace("[Last Name]", Me.dgDueEMs.SelectedRows.Item(0).Cells("LName").Value).Replace("[Email]", Me.dgDueEMs.SelectedRows.Item(0).Cells("email").Value)
            oSafeItem.To = Me.dgDueEMs.SelectedRows.Item(0).Cells("email").Value

26:
            ' Display opens the message for viewing; nothing is sent from here.
            oSafeItem.Display()

31:
            ' Both references are dropped and a collection is forced, so the runtime can reclaim
            ' the COM wrappers instead of waiting for a later collection.
            oMail = Nothing

32:
            oSafeItem = Nothing
33:
            GC.Collect()

        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub SendToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendToolStripMenuItem.Click
        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
            ' Setting Send before clearing Cancel can briefly leave both checked, in which case
            ' CellValueChanged may already clear one; the next line settles the pair either way.
            Me.dgDueEMs.SelectedRows.Item(0).Cells("Send").Value = True
            Me.dgDueEMs.SelectedRows.Item(0).Cells("Cancel").Value = False
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub CancelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelToolStripMenuItem.Click
        Try
            WriteLogFile("Entering: " & Reflection.MethodBase.GetCurrentMethod().Name, True)
            Me.dgDueEMs.SelectedRows.Item(0).Cells("Cancel").Value = True
            Me.dgDueEMs.SelectedRows.Item(0).Cells("Send").Value = False
        Catch ex As Exception
            WriteLogFile("ERROR in " & Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString, True)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        ' Rows are read from fEMList.dgDueEMs, and cell lookup by column name ignores case, so
        ' "cancel" and "send" find the Cancel and Send columns. Only rows with a box checked are
        ' written, so a -1 return cannot occur here; a 0 brings up a message naming the subject.
        For i As Integer = 0 To fEMList.dgDueEMs.RowCount - 1
            If fEMList.dgDueEMs.Rows(i).Cells("cancel").Value Or _
            fEMList.dgDueEMs.Rows(i).Cells("send").Value Then
                If UpdateASppliedAct(fEMList.dgDueEMs.Rows(i).Cells("CampaignID").Value, fEMList.dgDueEMs.Rows(i).Cells("send").Value, fEMList.dgDueEMs.Rows(i).Cells("cancel").Value) = 0 Then
                    MsgBox("The e-mail " & fEMList.dgDueEMs.Rows(i).Cells("Subject").Value & " could not be updated", MsgBoxStyle.Critical)
                End If
            End If
        Next
        ' This runs once, after every marked row has been written.
        CheckForEMailsDueNotSendImm(True)
    End Sub


    ''' <summary>
    ''' Send takes precedence over cancel. Returns -1 when neither is set, otherwise the number of
    ''' rows updated, which is 0 when the update failed.
    ''' </summary>
    Public Function UpdateASppliedAct(ByVal lCampaignID As Integer, ByVal lSend As Boolean, ByVal lcancel As Boolean) As Integer
        Dim conn As New OleDb.OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
        Dim cmd As OleDb.OleDbCommand

        Dim sSql As String
        Dim rows As Integer

        ' With On Error Resume Next, a failure in Open or ExecuteNonQuery moves on to the next
        ' statement, so rows stays 0, 0 is returned and Close still runs.
        On Error Resume Next

        If lSend Then
            sSql = "update AppliedActivities  set  " & _
                        " SendEmImmed = true , " & _
                        "lastUpdateToData = ? " & _
                        "where CampaignID = ?"
        Else
            If lcancel Then
                sSql = "update AppliedActivities  set  " & _
                          " Status = 'Canceled', " & _
                          "lastUpdateToData = ? " & _
                          "where CampaignID = ?"
            Else
                Return -1
            End If
        End If

        conn.Open()

        cmd = New OleDb.OleDbCommand(sSql, conn)
        ' OLE DB binds ? placeholders by position, not by name, so the date must be added before
        ' CampaignID to match their order in the SQL.
        cmd.Parameters.Add("@lastUpdateToData", OleDb.OleDbType.Date).Value = Now()
        cmd.Parameters.AddWithValue("@CampaignID", lCampaignID)

        sSql = "update AppliedActivities  set  " & _
                        " SendEmImmed = true " & _
                        "where CampaignID = " & lCampaignID

        rows = cmd.ExecuteNonQuery()

        conn.Close()

        Return rows
    End Function


    Public Sub SetDgAtts()
        ' Index 1 is "5 Minutes", the default snooze choice. This also runs each time the form is shown.
        Me.cboSnooze.SelectedIndex = 1
    End Sub

    ' On showing, not on every repaint, so a snooze choice survives a window passing over the form.
    Private Sub frmDueEmails_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then SetDgAtts()
    End Sub
End Class
