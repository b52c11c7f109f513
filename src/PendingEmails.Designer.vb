<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PendingEmails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PendingEmails))
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AppliedActivitiesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.AppliedActivitiesDataGridView = New System.Windows.Forms.DataGridView()
        Me.CampaignNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusCOl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eMailSubject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eMail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DueStartDateCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AppliedDateCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SendEmImmed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CancelEmailToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditEmailToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.WebMailToContact_CampaignsDataSet = New WebMail2Contact.WebMailToContact_CampaignsDataSet()
        Me.CancelEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppliedActivitiesTableAdapter = New WebMail2Contact.WebMailToContact_CampaignsDataSetTableAdapters.AppliedActivitiesTableAdapter()
        Me.TableAdapterManager = New WebMail2Contact.WebMailToContact_CampaignsDataSetTableAdapters.TableAdapterManager()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbShowCancelled = New System.Windows.Forms.RadioButton()
        Me.rbShowNew = New System.Windows.Forms.RadioButton()
        Me.rbShowAll = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbShowCompleted = New System.Windows.Forms.RadioButton()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.AppliedActivitiesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebMailToContact_CampaignsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'AppliedActivitiesBindingNavigatorSaveItem
        '
        Me.AppliedActivitiesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AppliedActivitiesBindingNavigatorSaveItem.Image = CType(resources.GetObject("AppliedActivitiesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.AppliedActivitiesBindingNavigatorSaveItem.Name = "AppliedActivitiesBindingNavigatorSaveItem"
        Me.AppliedActivitiesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.AppliedActivitiesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'AppliedActivitiesDataGridView
        '
        Me.AppliedActivitiesDataGridView.AllowUserToAddRows = False
        Me.AppliedActivitiesDataGridView.AllowUserToDeleteRows = False
        Me.AppliedActivitiesDataGridView.AllowUserToOrderColumns = True
        Me.AppliedActivitiesDataGridView.AutoGenerateColumns = False
        Me.AppliedActivitiesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AppliedActivitiesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CampaignNameDataGridViewTextBoxColumn, Me.StatusCOl, Me.eMailSubject, Me.Fname, Me.LName, Me.eMail, Me.DueStartDateCol, Me.AppliedDateCol, Me.SendEmImmed})
        Me.AppliedActivitiesDataGridView.ContextMenuStrip = Me.ContextMenuStrip2
        Me.AppliedActivitiesDataGridView.DataSource = Me.BindingSource1
        Me.AppliedActivitiesDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpProvider1.SetHelpKeyword(Me.AppliedActivitiesDataGridView, "Pending_Email_Manager.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.AppliedActivitiesDataGridView, System.Windows.Forms.HelpNavigator.Topic)
        Me.AppliedActivitiesDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AppliedActivitiesDataGridView.Name = "AppliedActivitiesDataGridView"
        Me.AppliedActivitiesDataGridView.ReadOnly = True
        Me.AppliedActivitiesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HelpProvider1.SetShowHelp(Me.AppliedActivitiesDataGridView, True)
        Me.AppliedActivitiesDataGridView.Size = New System.Drawing.Size(719, 386)
        Me.AppliedActivitiesDataGridView.TabIndex = 2
        '
        'CampaignNameDataGridViewTextBoxColumn
        '
        Me.CampaignNameDataGridViewTextBoxColumn.DataPropertyName = "CampaignName"
        Me.CampaignNameDataGridViewTextBoxColumn.HeaderText = "CampaignName"
        Me.CampaignNameDataGridViewTextBoxColumn.Name = "CampaignNameDataGridViewTextBoxColumn"
        Me.CampaignNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusCOl
        '
        Me.StatusCOl.DataPropertyName = "Status"
        Me.StatusCOl.HeaderText = "Status"
        Me.StatusCOl.Name = "StatusCOl"
        Me.StatusCOl.ReadOnly = True
        '
        'eMailSubject
        '
        Me.eMailSubject.DataPropertyName = "eMailSubject"
        Me.eMailSubject.HeaderText = "eMailSubject"
        Me.eMailSubject.Name = "eMailSubject"
        Me.eMailSubject.ReadOnly = True
        '
        'Fname
        '
        Me.Fname.DataPropertyName = "Fname"
        Me.Fname.HeaderText = "First Name"
        Me.Fname.Name = "Fname"
        Me.Fname.ReadOnly = True
        '
        'LName
        '
        Me.LName.DataPropertyName = "LName"
        Me.LName.HeaderText = "Last Name"
        Me.LName.Name = "LName"
        Me.LName.ReadOnly = True
        '
        'eMail
        '
        Me.eMail.DataPropertyName = "eMail"
        Me.eMail.HeaderText = "eMail"
        Me.eMail.Name = "eMail"
        Me.eMail.ReadOnly = True
        '
        'DueStartDateCol
        '
        Me.DueStartDateCol.DataPropertyName = "DueStartDate"
        Me.DueStartDateCol.HeaderText = "DueStartDate"
        Me.DueStartDateCol.Name = "DueStartDateCol"
        Me.DueStartDateCol.ReadOnly = True
        '
        'AppliedDateCol
        '
        Me.AppliedDateCol.DataPropertyName = "AppliedDate"
        Me.AppliedDateCol.HeaderText = "AppliedDate"
        Me.AppliedDateCol.Name = "AppliedDateCol"
        Me.AppliedDateCol.ReadOnly = True
        '
        'SendEmImmed
        '
        Me.SendEmImmed.DataPropertyName = "SendEmImmed"
        Me.SendEmImmed.HeaderText = "Send w/o Prompting?"
        Me.SendEmImmed.Name = "SendEmImmed"
        Me.SendEmImmed.ReadOnly = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelEmailToolStripMenuItem1, Me.EditEmailToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(143, 48)
        '
        'CancelEmailToolStripMenuItem1
        '
        Me.CancelEmailToolStripMenuItem1.Name = "CancelEmailToolStripMenuItem1"
        Me.CancelEmailToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.CancelEmailToolStripMenuItem1.Text = "Cancel Email"
        '
        'EditEmailToolStripMenuItem1
        '
        Me.EditEmailToolStripMenuItem1.Name = "EditEmailToolStripMenuItem1"
        Me.EditEmailToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.EditEmailToolStripMenuItem1.Text = "Edit Email"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "AppliedActivities"
        Me.BindingSource1.DataSource = Me.WebMailToContact_CampaignsDataSet
        '
        'WebMailToContact_CampaignsDataSet
        '
        Me.WebMailToContact_CampaignsDataSet.DataSetName = "WebMailToContact_CampaignsDataSet"
        Me.WebMailToContact_CampaignsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CancelEmailToolStripMenuItem
        '
        Me.CancelEmailToolStripMenuItem.Name = "CancelEmailToolStripMenuItem"
        Me.CancelEmailToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.CancelEmailToolStripMenuItem.Text = "Cancel Email"
        '
        'EditEmailToolStripMenuItem
        '
        Me.EditEmailToolStripMenuItem.Name = "EditEmailToolStripMenuItem"
        Me.EditEmailToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.EditEmailToolStripMenuItem.Text = "Edit Email"
        '
        'AppliedActivitiesTableAdapter
        '
        Me.AppliedActivitiesTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AppliedActivitiesTableAdapter = Me.AppliedActivitiesTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = WebMail2Contact.WebMailToContact_CampaignsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.HelpProvider1.SetHelpKeyword(Me.Panel1, "Pending_Email_Manager.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.Panel1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.HelpProvider1.SetShowHelp(Me.Panel1, True)
        Me.Panel1.Size = New System.Drawing.Size(719, 68)
        Me.Panel1.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbShowCompleted)
        Me.GroupBox1.Controls.Add(Me.rbShowCancelled)
        Me.GroupBox1.Controls.Add(Me.rbShowNew)
        Me.GroupBox1.Controls.Add(Me.rbShowAll)
        Me.GroupBox1.Location = New System.Drawing.Point(174, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(427, 56)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set Filter"
        '
        'rbShowCancelled
        '
        Me.rbShowCancelled.Appearance = System.Windows.Forms.Appearance.Button
        Me.HelpProvider1.SetHelpKeyword(Me.rbShowCancelled, "Pending_Email_Manager.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.rbShowCancelled, System.Windows.Forms.HelpNavigator.Topic)
        Me.rbShowCancelled.Location = New System.Drawing.Point(212, 19)
        Me.rbShowCancelled.Name = "rbShowCancelled"
        Me.HelpProvider1.SetShowHelp(Me.rbShowCancelled, True)
        Me.rbShowCancelled.Size = New System.Drawing.Size(100, 23)
        Me.rbShowCancelled.TabIndex = 6
        Me.rbShowCancelled.TabStop = True
        Me.rbShowCancelled.Text = "Show Canceled"
        Me.rbShowCancelled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbShowCancelled.UseVisualStyleBackColor = True
        '
        'rbShowNew
        '
        Me.rbShowNew.Appearance = System.Windows.Forms.Appearance.Button
        Me.HelpProvider1.SetHelpKeyword(Me.rbShowNew, "Pending_Email_Manager.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.rbShowNew, System.Windows.Forms.HelpNavigator.Topic)
        Me.rbShowNew.Location = New System.Drawing.Point(112, 19)
        Me.rbShowNew.Name = "rbShowNew"
        Me.HelpProvider1.SetShowHelp(Me.rbShowNew, True)
        Me.rbShowNew.Size = New System.Drawing.Size(100, 23)
        Me.rbShowNew.TabIndex = 5
        Me.rbShowNew.TabStop = True
        Me.rbShowNew.Text = "Show New"
        Me.rbShowNew.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbShowNew.UseVisualStyleBackColor = True
        '
        'rbShowAll
        '
        Me.rbShowAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.HelpProvider1.SetHelpKeyword(Me.rbShowAll, "Pending_Email_Manager.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.rbShowAll, System.Windows.Forms.HelpNavigator.Topic)
        Me.rbShowAll.Location = New System.Drawing.Point(12, 19)
        Me.rbShowAll.Name = "rbShowAll"
        Me.HelpProvider1.SetShowHelp(Me.rbShowAll, True)
        Me.rbShowAll.Size = New System.Drawing.Size(100, 23)
        Me.rbShowAll.TabIndex = 4
        Me.rbShowAll.TabStop = True
        Me.rbShowAll.Text = "Show All"
        Me.rbShowAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbShowAll.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(678, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "To edit an entry right click on that entry and select Edit.  To cancel an etnry r" & _
            "ight click on the row and select cancel. "
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.AppliedActivitiesDataGridView)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 68)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(719, 386)
        Me.Panel2.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 454)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(719, 28)
        Me.Panel3.TabIndex = 10
        '
        'rbShowCompleted
        '
        Me.rbShowCompleted.Appearance = System.Windows.Forms.Appearance.Button
        Me.HelpProvider1.SetHelpKeyword(Me.rbShowCompleted, "Pending_Email_Manager.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.rbShowCompleted, System.Windows.Forms.HelpNavigator.Topic)
        Me.rbShowCompleted.Location = New System.Drawing.Point(312, 19)
        Me.rbShowCompleted.Name = "rbShowCompleted"
        Me.HelpProvider1.SetShowHelp(Me.rbShowCompleted, True)
        Me.rbShowCompleted.Size = New System.Drawing.Size(100, 23)
        Me.rbShowCompleted.TabIndex = 7
        Me.rbShowCompleted.TabStop = True
        Me.rbShowCompleted.Text = "Show Completed"
        Me.rbShowCompleted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbShowCompleted.UseVisualStyleBackColor = True
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "WM2C.chm"
        '
        'PendingEmails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 478)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpKeyword(Me, "Pending_Email_Manager.htm")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PendingEmails"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PendingEmails"
        CType(Me.AppliedActivitiesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebMailToContact_CampaignsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebMailToContact_CampaignsDataSet As WebMail2Contact.WebMailToContact_CampaignsDataSet
    Friend WithEvents AppliedActivitiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AppliedActivitiesTableAdapter As WebMail2Contact.WebMailToContact_CampaignsDataSetTableAdapters.AppliedActivitiesTableAdapter
    Friend WithEvents TableAdapterManager As WebMail2Contact.WebMailToContact_CampaignsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AppliedActivitiesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AppliedActivitiesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AppliedActivitiesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CancelEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueStartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CancelEmailToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditEmailToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CampaignNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusCOl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eMailSubject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eMail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DueStartDateCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AppliedDateCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SendEmImmed As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbShowCancelled As System.Windows.Forms.RadioButton
    Friend WithEvents rbShowNew As System.Windows.Forms.RadioButton
    Friend WithEvents rbShowAll As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rbShowCompleted As System.Windows.Forms.RadioButton
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
