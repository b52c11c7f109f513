Public Class frmWorkFlowActivity

    ''' <summary>
    ''' The templates are read here, not on Load, because fmConfig looks a template up in
    ''' BindingTemplates before it shows the dialog.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        TemplatesTableAdapter.Fill(WebMailToContact_TemplatesDataSet.Templates)
        cboReminder.SelectedIndex = 2
        dtpStartTime.Value = Today.AddHours(9)
        ShowActType()
    End Sub

    ''' <summary>
    ''' Puts the activity into the module's Act* values that fmConfig saves. The start time is kept
    ''' as "HH:mm" for an appointment only; template, subject and automatic sending belong to an
    ''' e-mail only. An unticked reminder is "None".
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If tbActName.Text = "" Or Not (rbAppt.Checked Or rbTask.Checked Or rbEmail.Checked) Then
            MsgBox("Please enter a name and choose the type of the activity", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If rbEmail.Checked And BindingTemplates.Current Is Nothing Then
            MsgBox("Please choose a template for the e-mail", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ActName = tbActName.Text
        ActType = If(rbAppt.Checked, ActTypes.Appt, If(rbTask.Checked, ActTypes.Task, ActTypes.Email))
        ActDaysOut = tbDaysOut.Value
        ActComments = tbComments.Text
        ActStartTime = If(rbAppt.Checked, dtpStartTime.Value.ToString("HH:mm"), "")
        ActReminder = If(cbReminder.Checked, cboReminder.Text, "None")
        ActEmTemplateID = If(rbEmail.Checked, BindingTemplates.Current("TemplateID"), 0)
        ActEMSubject = If(rbEmail.Checked, tbEmSubject.Text, "")
        ActEmSendImmed = rbEmail.Checked And cbAutomaticallySend.Checked
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub rbType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAppt.CheckedChanged, rbTask.CheckedChanged, rbEmail.CheckedChanged
        ShowActType()
    End Sub

    Private Sub ShowActType()
        dtpStartTime.Enabled = rbAppt.Checked
        gbEmail.Enabled = rbEmail.Checked
    End Sub

    ''' <summary>
    ''' Choosing a template shows its subject and HTML; fmConfig sets the activity's own subject
    ''' after choosing its template.
    ''' </summary>
    Private Sub BindingTemplates_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingTemplates.CurrentChanged
        If BindingTemplates.Current Is Nothing Then Exit Sub
        tbEmSubject.Text = BindingTemplates.Current("Subject").ToString
        tbEmHTML.Text = BindingTemplates.Current("HTML").ToString
    End Sub

    ''' <summary>
    ''' Saves the subject and HTML shown as a new template under the name asked for by
    ''' frmTemplateName, and chooses it. A name already taken is refused by the table.
    ''' </summary>
    Private Sub btnNewTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTemplate.Click
        Try
            Dim frmName As New frmTemplateName
            If frmName.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            TemplatesTableAdapter.Insert(gTemplateName, Nothing, Nothing, tbEmSubject.Text, tbEmHTML.Text)
            TemplatesTableAdapter.Fill(WebMailToContact_TemplatesDataSet.Templates)
            BindingTemplates.Position = BindingTemplates.Find("TemplateName", gTemplateName)
        Catch ex As Exception
            MsgBox("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message)
        End Try
    End Sub
End Class
