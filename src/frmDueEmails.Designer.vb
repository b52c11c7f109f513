<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDueEmails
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Snooze_Button = New System.Windows.Forms.Button()
        Me.cboSnooze = New System.Windows.Forms.ComboBox()
        Me.dgDueEMs = New System.Windows.Forms.DataGridView()
        Me.Send = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Due = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cancel = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EMail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemplateID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HTML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CampaignID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.dgDueEMs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.60453!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.39547!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(15, 220)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(406, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Snooze_Button
        '
        Me.Snooze_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Snooze_Button.Location = New System.Drawing.Point(324, 16)
        Me.Snooze_Button.Name = "Snooze_Button"
        Me.Snooze_Button.Size = New System.Drawing.Size(67, 23)
        Me.Snooze_Button.TabIndex = 0
        Me.Snooze_Button.Text = "Snooze"
        '
        'cboSnooze
        '
        Me.cboSnooze.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSnooze.FormattingEnabled = True
        Me.cboSnooze.Items.AddRange(New Object() {"1 Minute", "5 Minutes", "10 Minutes", "15 Minutes", "30 Minutes", "1 Hour", "2 Hours", "3 Hours", "4 Hours", "5 Hours", "6 Hours", "7 Hours", "8 Hours", "9 Hours", "10 Hours", "11 Hours", ".5 Day", "1 Day", "2 Days", "3 Days", "4 Days", "1 Week", "2 Weeks"})
        Me.cboSnooze.Location = New System.Drawing.Point(12, 17)
        Me.cboSnooze.Name = "cboSnooze"
        Me.cboSnooze.Size = New System.Drawing.Size(306, 21)
        Me.cboSnooze.TabIndex = 4
        '
        'dgDueEMs
        '
        Me.dgDueEMs.AllowUserToAddRows = False
        Me.dgDueEMs.AllowUserToDeleteRows = False
        Me.dgDueEMs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDueEMs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Send, Me.Due, Me.Subject, Me.Cancel, Me.FName, Me.LName, Me.EMail, Me.TemplateID, Me.HTML, Me.CampaignID})
        Me.dgDueEMs.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgDueEMs.Location = New System.Drawing.Point(12, 12)
        Me.dgDueEMs.Name = "dgDueEMs"
        Me.dgDueEMs.RowHeadersVisible = False
        Me.dgDueEMs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDueEMs.Size = New System.Drawing.Size(407, 152)
        Me.dgDueEMs.TabIndex = 1
        '
        'Send
        '
        Me.Send.HeaderText = "Send"
        Me.Send.Name = "Send"
        Me.Send.Width = 50
        '
        'Due
        '
        Me.Due.HeaderText = "Due Date"
        Me.Due.Name = "Due"
        Me.Due.ReadOnly = True
        Me.Due.Width = 75
        '
        'Subject
        '
        Me.Subject.HeaderText = "Subject"
        Me.Subject.Name = "Subject"
        Me.Subject.ReadOnly = True
        Me.Subject.Width = 220
        '
        'Cancel
        '
        Me.Cancel.HeaderText = "Cancel"
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Width = 50
        '
        'FName
        '
        Me.FName.HeaderText = "FName"
        Me.FName.Name = "FName"
        Me.FName.Visible = False
        '
        'LName
        '
        Me.LName.HeaderText = "LName"
        Me.LName.Name = "LName"
        Me.LName.Visible = False
        '
        'EMail
        '
        Me.EMail.HeaderText = "EMail"
        Me.EMail.Name = "EMail"
        Me.EMail.Visible = False
        '
        'TemplateID
        '
        Me.TemplateID.HeaderText = "TemplateID"
        Me.TemplateID.Name = "TemplateID"
        Me.TemplateID.Visible = False
        '
        'HTML
        '
        Me.HTML.HeaderText = "HTML"
        Me.HTML.Name = "HTML"
        Me.HTML.Visible = False
        '
        'CampaignID
        '
        Me.CampaignID.HeaderText = "CampaignID"
        Me.CampaignID.Name = "CampaignID"
        Me.CampaignID.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewToolStripMenuItem, Me.SendToolStripMenuItem, Me.CancelToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(116, 70)
        '
        'PreviewToolStripMenuItem
        '
        Me.PreviewToolStripMenuItem.Name = "PreviewToolStripMenuItem"
        Me.PreviewToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.PreviewToolStripMenuItem.Text = "Preview"
        '
        'SendToolStripMenuItem
        '
        Me.SendToolStripMenuItem.Name = "SendToolStripMenuItem"
        Me.SendToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.SendToolStripMenuItem.Text = "Send"
        '
        'CancelToolStripMenuItem
        '
        Me.CancelToolStripMenuItem.Name = "CancelToolStripMenuItem"
        Me.CancelToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.CancelToolStripMenuItem.Text = "Cancel"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(14, 179)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(405, 22)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Update Pending Emails"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Snooze_Button)
        Me.GroupBox1.Controls.Add(Me.cboSnooze)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 207)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 43)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Snooze Reminders"
        '
        'frmDueEmails
        '
        Me.AcceptButton = Me.Snooze_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.dgDueEMs)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDueEmails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmDueEmails"
        CType(Me.dgDueEMs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Snooze_Button As System.Windows.Forms.Button
    Friend WithEvents dgDueEMs As System.Windows.Forms.DataGridView
    Friend WithEvents cboSnooze As System.Windows.Forms.ComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Send As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Due As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cancel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TemplateID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HTML As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CampaignID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
