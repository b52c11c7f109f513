<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkFlowActivity
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbActName = New System.Windows.Forms.TextBox
        Me.gbType = New System.Windows.Forms.GroupBox
        Me.rbAppt = New System.Windows.Forms.RadioButton
        Me.rbTask = New System.Windows.Forms.RadioButton
        Me.rbEmail = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbDaysOut = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpStartTime = New System.Windows.Forms.DateTimePicker
        Me.cbReminder = New System.Windows.Forms.CheckBox
        Me.cboReminder = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tbComments = New System.Windows.Forms.TextBox
        Me.gbEmail = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CboTemplateName = New System.Windows.Forms.ComboBox
        Me.BindingTemplates = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebMailToContact_TemplatesDataSet = New WebMail2Contact.WebMailToContact_TemplatesDataSet
        Me.btnNewTemplate = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbEmSubject = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbEmHTML = New System.Windows.Forms.TextBox
        Me.cbAutomaticallySend = New System.Windows.Forms.CheckBox
        Me.TemplatesTableAdapter = New WebMail2Contact.WebMailToContact_TemplatesDataSetTableAdapters.TemplatesTableAdapter
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbType.SuspendLayout()
        CType(Me.tbDaysOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbEmail.SuspendLayout()
        CType(Me.BindingTemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebMailToContact_TemplatesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(294, 405)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.Text = "Activity Name:"
        '
        'tbActName
        '
        Me.tbActName.Location = New System.Drawing.Point(110, 12)
        Me.tbActName.Name = "tbActName"
        Me.tbActName.Size = New System.Drawing.Size(330, 20)
        Me.tbActName.TabIndex = 0
        '
        'gbType
        '
        Me.gbType.Controls.Add(Me.rbAppt)
        Me.gbType.Controls.Add(Me.rbTask)
        Me.gbType.Controls.Add(Me.rbEmail)
        Me.gbType.Location = New System.Drawing.Point(12, 40)
        Me.gbType.Name = "gbType"
        Me.gbType.Size = New System.Drawing.Size(428, 45)
        Me.gbType.TabIndex = 1
        Me.gbType.TabStop = False
        Me.gbType.Text = "Type"
        '
        'rbAppt
        '
        Me.rbAppt.AutoSize = True
        Me.rbAppt.Location = New System.Drawing.Point(10, 18)
        Me.rbAppt.Name = "rbAppt"
        Me.rbAppt.Size = New System.Drawing.Size(84, 17)
        Me.rbAppt.TabIndex = 0
        Me.rbAppt.Text = "Appointment"
        '
        'rbTask
        '
        Me.rbTask.AutoSize = True
        Me.rbTask.Location = New System.Drawing.Point(140, 18)
        Me.rbTask.Name = "rbTask"
        Me.rbTask.Size = New System.Drawing.Size(49, 17)
        Me.rbTask.TabIndex = 1
        Me.rbTask.Text = "Task"
        '
        'rbEmail
        '
        Me.rbEmail.AutoSize = True
        Me.rbEmail.Location = New System.Drawing.Point(240, 18)
        Me.rbEmail.Name = "rbEmail"
        Me.rbEmail.Size = New System.Drawing.Size(54, 17)
        Me.rbEmail.TabIndex = 2
        Me.rbEmail.Text = "E-mail"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.Text = "Days Out:"
        '
        'tbDaysOut
        '
        Me.tbDaysOut.Location = New System.Drawing.Point(110, 95)
        Me.tbDaysOut.Maximum = New Decimal(New Integer() {3650, 0, 0, 0})
        Me.tbDaysOut.Name = "tbDaysOut"
        Me.tbDaysOut.Size = New System.Drawing.Size(60, 20)
        Me.tbDaysOut.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(200, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.Text = "Start Time:"
        '
        'dtpStartTime
        '
        Me.dtpStartTime.CustomFormat = "HH:mm"
        Me.dtpStartTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartTime.Location = New System.Drawing.Point(280, 95)
        Me.dtpStartTime.Name = "dtpStartTime"
        Me.dtpStartTime.ShowUpDown = True
        Me.dtpStartTime.Size = New System.Drawing.Size(80, 20)
        Me.dtpStartTime.TabIndex = 3
        '
        'cbReminder
        '
        Me.cbReminder.AutoSize = True
        Me.cbReminder.Location = New System.Drawing.Point(12, 126)
        Me.cbReminder.Name = "cbReminder"
        Me.cbReminder.Size = New System.Drawing.Size(74, 17)
        Me.cbReminder.TabIndex = 4
        Me.cbReminder.Text = "Reminder:"
        '
        'cboReminder
        '
        Me.cboReminder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReminder.Items.AddRange(New Object() {"None", "5 minutes", "15 minutes", "30 minutes", "1 hour", "2 hours", "1 day", "2 days"})
        Me.cboReminder.Location = New System.Drawing.Point(110, 123)
        Me.cboReminder.Name = "cboReminder"
        Me.cboReminder.Size = New System.Drawing.Size(120, 21)
        Me.cboReminder.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.Text = "Comments:"
        '
        'tbComments
        '
        Me.tbComments.AcceptsReturn = True
        Me.tbComments.Location = New System.Drawing.Point(110, 152)
        Me.tbComments.Multiline = True
        Me.tbComments.Name = "tbComments"
        Me.tbComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbComments.Size = New System.Drawing.Size(330, 50)
        Me.tbComments.TabIndex = 6
        '
        'gbEmail
        '
        Me.gbEmail.Controls.Add(Me.Label5)
        Me.gbEmail.Controls.Add(Me.CboTemplateName)
        Me.gbEmail.Controls.Add(Me.btnNewTemplate)
        Me.gbEmail.Controls.Add(Me.Label6)
        Me.gbEmail.Controls.Add(Me.tbEmSubject)
        Me.gbEmail.Controls.Add(Me.Label7)
        Me.gbEmail.Controls.Add(Me.tbEmHTML)
        Me.gbEmail.Controls.Add(Me.cbAutomaticallySend)
        Me.gbEmail.Location = New System.Drawing.Point(12, 212)
        Me.gbEmail.Name = "gbEmail"
        Me.gbEmail.Size = New System.Drawing.Size(428, 185)
        Me.gbEmail.TabIndex = 7
        Me.gbEmail.TabStop = False
        Me.gbEmail.Text = "E-mail"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.Text = "Template:"
        '
        'CboTemplateName
        '
        Me.CboTemplateName.DataSource = Me.BindingTemplates
        Me.CboTemplateName.DisplayMember = "TemplateName"
        Me.CboTemplateName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTemplateName.Location = New System.Drawing.Point(90, 19)
        Me.CboTemplateName.Name = "CboTemplateName"
        Me.CboTemplateName.Size = New System.Drawing.Size(180, 21)
        Me.CboTemplateName.TabIndex = 0
        Me.CboTemplateName.ValueMember = "TemplateID"
        '
        'BindingTemplates
        '
        Me.BindingTemplates.DataMember = "Templates"
        Me.BindingTemplates.DataSource = Me.WebMailToContact_TemplatesDataSet
        '
        'WebMailToContact_TemplatesDataSet
        '
        Me.WebMailToContact_TemplatesDataSet.DataSetName = "WebMailToContact_TemplatesDataSet"
        Me.WebMailToContact_TemplatesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnNewTemplate
        '
        Me.btnNewTemplate.Location = New System.Drawing.Point(278, 18)
        Me.btnNewTemplate.Name = "btnNewTemplate"
        Me.btnNewTemplate.Size = New System.Drawing.Size(140, 23)
        Me.btnNewTemplate.TabIndex = 1
        Me.btnNewTemplate.Text = "Save as New Template..."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.Text = "Subject:"
        '
        'tbEmSubject
        '
        Me.tbEmSubject.Location = New System.Drawing.Point(90, 48)
        Me.tbEmSubject.MaxLength = 50
        Me.tbEmSubject.Name = "tbEmSubject"
        Me.tbEmSubject.Size = New System.Drawing.Size(328, 20)
        Me.tbEmSubject.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.Text = "HTML:"
        '
        'tbEmHTML
        '
        Me.tbEmHTML.AcceptsReturn = True
        Me.tbEmHTML.Location = New System.Drawing.Point(90, 77)
        Me.tbEmHTML.Multiline = True
        Me.tbEmHTML.Name = "tbEmHTML"
        Me.tbEmHTML.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbEmHTML.Size = New System.Drawing.Size(328, 75)
        Me.tbEmHTML.TabIndex = 3
        '
        'cbAutomaticallySend
        '
        Me.cbAutomaticallySend.AutoSize = True
        Me.cbAutomaticallySend.Location = New System.Drawing.Point(90, 158)
        Me.cbAutomaticallySend.Name = "cbAutomaticallySend"
        Me.cbAutomaticallySend.Size = New System.Drawing.Size(160, 17)
        Me.cbAutomaticallySend.TabIndex = 4
        Me.cbAutomaticallySend.Text = "Send automatically when due"
        '
        'TemplatesTableAdapter
        '
        Me.TemplatesTableAdapter.ClearBeforeFill = True
        '
        'frmWorkFlowActivity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(452, 446)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tbActName)
        Me.Controls.Add(Me.gbType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbDaysOut)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dtpStartTime)
        Me.Controls.Add(Me.cbReminder)
        Me.Controls.Add(Me.cboReminder)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbComments)
        Me.Controls.Add(Me.gbEmail)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWorkFlowActivity"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Workflow Activity"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbType.ResumeLayout(False)
        Me.gbType.PerformLayout()
        CType(Me.tbDaysOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbEmail.ResumeLayout(False)
        Me.gbEmail.PerformLayout()
        CType(Me.BindingTemplates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebMailToContact_TemplatesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbActName As System.Windows.Forms.TextBox
    Friend WithEvents gbType As System.Windows.Forms.GroupBox
    Friend WithEvents rbAppt As System.Windows.Forms.RadioButton
    Friend WithEvents rbTask As System.Windows.Forms.RadioButton
    Friend WithEvents rbEmail As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbDaysOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpStartTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents cbReminder As System.Windows.Forms.CheckBox
    Friend WithEvents cboReminder As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbComments As System.Windows.Forms.TextBox
    Friend WithEvents gbEmail As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CboTemplateName As System.Windows.Forms.ComboBox
    Friend WithEvents BindingTemplates As System.Windows.Forms.BindingSource
    Friend WithEvents WebMailToContact_TemplatesDataSet As WebMail2Contact.WebMailToContact_TemplatesDataSet
    Friend WithEvents btnNewTemplate As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbEmSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbEmHTML As System.Windows.Forms.TextBox
    Friend WithEvents cbAutomaticallySend As System.Windows.Forms.CheckBox
    Friend WithEvents TemplatesTableAdapter As WebMail2Contact.WebMailToContact_TemplatesDataSetTableAdapters.TemplatesTableAdapter

End Class
