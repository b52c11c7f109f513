Partial Class fmConfig
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.WebMail2ContactDataSet = New WebMail2Contact.WebMail2ContactDataSet()
        Me.FieldMappingsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FieldMappingsTableAdapter = New WebMail2Contact.WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter()
        Me.FieldMappingsTableAdapter1 = New WebMail2Contact.WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClone = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.SeekToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabeMailSetup = New System.Windows.Forms.TabPage()
        Me.tabMainFields = New System.Windows.Forms.TabPage()
        Me.tabOtherFields = New System.Windows.Forms.TabPage()
        Me.tabFolders = New System.Windows.Forms.TabPage()
        Me.TabWorkFlow = New System.Windows.Forms.TabPage()
        Me.TabSettings = New System.Windows.Forms.TabPage()
        Me.TabRegister = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProfileNameTextBox = New System.Windows.Forms.TextBox()
        Me.ckEnabledProfile = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblSubject = New System.Windows.Forms.Label()
        Me.SubjectTextBox = New System.Windows.Forms.TextBox()
        Me.SubjectAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.lblFromEmail = New System.Windows.Forms.Label()
        Me.FromEmailTextBox1 = New System.Windows.Forms.TextBox()
        Me.FromEmailAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.lblFromName = New System.Windows.Forms.Label()
        Me.FromEmailNameTextBox = New System.Windows.Forms.TextBox()
        Me.FromEmailNameAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.lblToEmail = New System.Windows.Forms.Label()
        Me.ToEmailTextBox = New System.Windows.Forms.TextBox()
        Me.ToEmailAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.lblToName = New System.Windows.Forms.Label()
        Me.ToEmailNameTextBox = New System.Windows.Forms.TextBox()
        Me.ToEmailNameAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.FilterBodyTextBox = New System.Windows.Forms.TextBox()
        Me.FilterBodyAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblMainValue = New System.Windows.Forms.Label()
        Me.lblMainEnds = New System.Windows.Forms.Label()
        Me.PDEOSText = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.NameTextBox1 = New System.Windows.Forms.TextBox()
        Me.NameAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.NameEOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.CKSplitName = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.NameTextBox2 = New System.Windows.Forms.TextBox()
        Me.Name2AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.Name2EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.lblEMail = New System.Windows.Forms.Label()
        Me.EMailTextBox = New System.Windows.Forms.TextBox()
        Me.EMailAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.EMailAttribEOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UseSenderEmailCheckBox = New System.Windows.Forms.CheckBox()
        Me.lblAddress1 = New System.Windows.Forms.Label()
        Me.Address1TextBox1 = New System.Windows.Forms.TextBox()
        Me.Address1AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.Address1EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.lblAddress2 = New System.Windows.Forms.Label()
        Me.Address2TextBox1 = New System.Windows.Forms.TextBox()
        Me.Address2AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.Address2EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.CityTextBox1 = New System.Windows.Forms.TextBox()
        Me.CityAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.CityEOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.lblState = New System.Windows.Forms.Label()
        Me.StateTextBox1 = New System.Windows.Forms.TextBox()
        Me.StateAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.StateEOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.lblZip = New System.Windows.Forms.Label()
        Me.ZipTextBox1 = New System.Windows.Forms.TextBox()
        Me.ZipAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.ZipEOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.PhoneTextBox1 = New System.Windows.Forms.TextBox()
        Me.PhoneAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.PhoneEOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.lblComments = New System.Windows.Forms.Label()
        Me.CommentsTextBox1 = New System.Windows.Forms.TextBox()
        Me.CommentsAttribComboBox = New System.Windows.Forms.ComboBox()
        Me.CommentsEOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbBusiness = New System.Windows.Forms.RadioButton()
        Me.rbHome = New System.Windows.Forms.RadioButton()
        Me.rbOther = New System.Windows.Forms.RadioButton()
        Me.tbAddresType_hidden = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblUserText = New System.Windows.Forms.Label()
        Me.lblUserEnds = New System.Windows.Forms.Label()
        Me.ODEOSText = New System.Windows.Forms.Label()
        Me.lblUserMap = New System.Windows.Forms.Label()
        Me.UserFieldName0TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap0AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap0EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap0ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName1TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap1AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap1EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap1ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName2TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap2AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap2EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap2ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName3TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap3AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap3EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap3ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName4TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap4AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap4EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap4ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName5TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap5AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap5EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap5ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName6TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap6AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap6EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap6ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName7TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap7AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap7EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap7ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName8TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap8AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap8EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap8ComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldName9TextBox1 = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap9AttribComboBox = New System.Windows.Forms.ComboBox()
        Me.UserFieldOutlookMap9EOSTextTextBox = New System.Windows.Forms.TextBox()
        Me.UserFieldOutlookMap9ComboBox = New System.Windows.Forms.ComboBox()
        Me.lblSubjectMap = New System.Windows.Forms.Label()
        Me.SubjectMappedToComboBox = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboCategory = New System.Windows.Forms.ComboBox()
        Me.lblCustomForm = New System.Windows.Forms.Label()
        Me.cboCustomForms = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TreeFolderList = New System.Windows.Forms.TreeView()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TreeeMailFolderList = New System.Windows.Forms.TreeView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lblFolderMsg = New System.Windows.Forms.Label()
        Me.lbContactEntryIDs = New System.Windows.Forms.ListBox()
        Me.lbContactStoreIDs = New System.Windows.Forms.ListBox()
        Me.lbContactNames = New System.Windows.Forms.ListBox()
        Me.lbeMailEntryIds = New System.Windows.Forms.ListBox()
        Me.lbeMailStoreIDs = New System.Windows.Forms.ListBox()
        Me.lbeMailNames = New System.Windows.Forms.ListBox()
        Me.dgActivities = New System.Windows.Forms.DataGridView()
        Me.ActivityName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActivityType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DaysOut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailTemplateID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CampaginName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActivityID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AutomaticallySendEM = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Reminder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.eMailSubject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UField10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditActivityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteActivtyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.rbSMSAuto = New System.Windows.Forms.RadioButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tbCellNumber = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboCarrier = New System.Windows.Forms.ComboBox()
        Me.rbSMSManual = New System.Windows.Forms.RadioButton()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tbSMS = New System.Windows.Forms.TextBox()
        Me.lblSMS = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbNoticeEM = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tbEMNotice = New System.Windows.Forms.TextBox()
        Me.cbAttachVcard = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ckLinkDupes = New System.Windows.Forms.CheckBox()
        Me.ckDebug = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TBFname = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TBMI = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TBLName = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TBEmail = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TBRegCode = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tbTrialDaysLeft = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FieldMappingsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebMail2ContactDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabeMailSetup.SuspendLayout()
        Me.tabMainFields.SuspendLayout()
        Me.tabOtherFields.SuspendLayout()
        Me.tabFolders.SuspendLayout()
        Me.TabWorkFlow.SuspendLayout()
        Me.TabSettings.SuspendLayout()
        Me.TabRegister.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FieldMappingsBindingSource1
        '
        Me.FieldMappingsBindingSource1.DataMember = "FieldMappings"
        Me.FieldMappingsBindingSource1.DataSource = Me.WebMail2ContactDataSet
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.BindingSource = Me.FieldMappingsBindingSource1
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.SaveToolStripButton, Me.ToolStripButtonClone, Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.SeekToolStripTextBox1})
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem1
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "First"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "Previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(40, 25)
        Me.BindingNavigatorPositionItem1.Text = "0"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.Text = "Next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Text = "Last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Text = "Add"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStripButtonClone
        '
        Me.ToolStripButtonClone.Name = "ToolStripButtonClone"
        Me.ToolStripButtonClone.Text = "Clone"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "Seek:"
        '
        'SeekToolStripTextBox1
        '
        Me.SeekToolStripTextBox1.AutoSize = False
        Me.SeekToolStripTextBox1.Name = "SeekToolStripTextBox1"
        Me.SeekToolStripTextBox1.Size = New System.Drawing.Size(120, 25)
        Me.SeekToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "Test"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabeMailSetup)
        Me.TabControl1.Controls.Add(Me.tabMainFields)
        Me.TabControl1.Controls.Add(Me.tabOtherFields)
        Me.TabControl1.Controls.Add(Me.tabFolders)
        Me.TabControl1.Controls.Add(Me.TabWorkFlow)
        Me.TabControl1.Controls.Add(Me.TabSettings)
        Me.TabControl1.Controls.Add(Me.TabRegister)
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(4, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(712, 440)
        '
        'tabeMailSetup
        '
        Me.tabeMailSetup.Controls.Add(Me.Panel2)
        Me.tabeMailSetup.Name = "tabeMailSetup"
        Me.tabeMailSetup.Text = "E-mail Setup"
        '
        'tabMainFields
        '
        Me.tabMainFields.Controls.Add(Me.Panel4)
        Me.tabMainFields.Name = "tabMainFields"
        Me.tabMainFields.Text = "Main Fields"
        '
        'tabOtherFields
        '
        Me.tabOtherFields.Controls.Add(Me.Panel3)
        Me.tabOtherFields.Name = "tabOtherFields"
        Me.tabOtherFields.Text = "Other Fields"
        '
        'tabFolders
        '
        Me.tabFolders.Controls.Add(Me.Label2)
        Me.tabFolders.Controls.Add(Me.TreeFolderList)
        Me.tabFolders.Controls.Add(Me.Label14)
        Me.tabFolders.Controls.Add(Me.TreeeMailFolderList)
        Me.tabFolders.Controls.Add(Me.Button2)
        Me.tabFolders.Controls.Add(Me.Button3)
        Me.tabFolders.Controls.Add(Me.lblFolderMsg)
        Me.tabFolders.Controls.Add(Me.lbContactEntryIDs)
        Me.tabFolders.Controls.Add(Me.lbContactStoreIDs)
        Me.tabFolders.Controls.Add(Me.lbContactNames)
        Me.tabFolders.Controls.Add(Me.lbeMailEntryIds)
        Me.tabFolders.Controls.Add(Me.lbeMailStoreIDs)
        Me.tabFolders.Controls.Add(Me.lbeMailNames)
        Me.tabFolders.Name = "tabFolders"
        Me.tabFolders.Text = "Folders"
        '
        'TabWorkFlow
        '
        Me.TabWorkFlow.Controls.Add(Me.dgActivities)
        Me.TabWorkFlow.Controls.Add(Me.btnAdd)
        Me.TabWorkFlow.Controls.Add(Me.btnEdit)
        Me.TabWorkFlow.Controls.Add(Me.btnDelete)
        Me.TabWorkFlow.Name = "TabWorkFlow"
        Me.TabWorkFlow.Text = "Workflow"
        '
        'TabSettings
        '
        Me.TabSettings.Controls.Add(Me.GroupBox1)
        Me.TabSettings.Controls.Add(Me.GroupBox2)
        Me.TabSettings.Controls.Add(Me.GroupBox3)
        Me.TabSettings.Name = "TabSettings"
        Me.TabSettings.Text = "Settings"
        '
        'TabRegister
        '
        Me.TabRegister.Controls.Add(Me.Label26)
        Me.TabRegister.Controls.Add(Me.TBFname)
        Me.TabRegister.Controls.Add(Me.Label15)
        Me.TabRegister.Controls.Add(Me.TBMI)
        Me.TabRegister.Controls.Add(Me.Label25)
        Me.TabRegister.Controls.Add(Me.TBLName)
        Me.TabRegister.Controls.Add(Me.Label23)
        Me.TabRegister.Controls.Add(Me.TBEmail)
        Me.TabRegister.Controls.Add(Me.Label22)
        Me.TabRegister.Controls.Add(Me.TBRegCode)
        Me.TabRegister.Controls.Add(Me.Button1)
        Me.TabRegister.Controls.Add(Me.tbTrialDaysLeft)
        Me.TabRegister.Controls.Add(Me.lblVersion)
        Me.TabRegister.Controls.Add(Me.TextBox1)
        Me.TabRegister.Name = "TabRegister"
        Me.TabRegister.Text = "Register"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.ProfileNameTextBox)
        Me.Panel2.Controls.Add(Me.ckEnabledProfile)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.lblSubject)
        Me.Panel2.Controls.Add(Me.SubjectTextBox)
        Me.Panel2.Controls.Add(Me.SubjectAttribComboBox)
        Me.Panel2.Controls.Add(Me.lblFromEmail)
        Me.Panel2.Controls.Add(Me.FromEmailTextBox1)
        Me.Panel2.Controls.Add(Me.FromEmailAttribComboBox)
        Me.Panel2.Controls.Add(Me.lblFromName)
        Me.Panel2.Controls.Add(Me.FromEmailNameTextBox)
        Me.Panel2.Controls.Add(Me.FromEmailNameAttribComboBox)
        Me.Panel2.Controls.Add(Me.lblToEmail)
        Me.Panel2.Controls.Add(Me.ToEmailTextBox)
        Me.Panel2.Controls.Add(Me.ToEmailAttribComboBox)
        Me.Panel2.Controls.Add(Me.lblToName)
        Me.Panel2.Controls.Add(Me.ToEmailNameTextBox)
        Me.Panel2.Controls.Add(Me.ToEmailNameAttribComboBox)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.FilterBodyTextBox)
        Me.Panel2.Controls.Add(Me.FilterBodyAttribComboBox)
        Me.Panel2.AutoScroll = True
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Profile name:"
        '
        'ProfileNameTextBox
        '
        Me.ProfileNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ProfileName", True))
        Me.ProfileNameTextBox.Location = New System.Drawing.Point(110, 8)
        Me.ProfileNameTextBox.Name = "ProfileNameTextBox"
        Me.ProfileNameTextBox.Size = New System.Drawing.Size(180, 20)
        '
        'ckEnabledProfile
        '
        Me.ckEnabledProfile.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FieldMappingsBindingSource1, "ActiveProfile", True))
        Me.ckEnabledProfile.AutoSize = True
        Me.ckEnabledProfile.Location = New System.Drawing.Point(300, 10)
        Me.ckEnabledProfile.Name = "ckEnabledProfile"
        Me.ckEnabledProfile.Text = "Profile is active"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(110, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "The e-mail must contain"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Where"
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = True
        Me.lblSubject.Location = New System.Drawing.Point(8, 67)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Text = "Subject:"
        '
        'SubjectTextBox
        '
        Me.SubjectTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Subject", True))
        Me.SubjectTextBox.Location = New System.Drawing.Point(110, 64)
        Me.SubjectTextBox.Name = "SubjectTextBox"
        Me.SubjectTextBox.Size = New System.Drawing.Size(180, 20)
        '
        'SubjectAttribComboBox
        '
        Me.SubjectAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "SubjectAttrib", True))
        Me.SubjectAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubjectAttribComboBox.Items.AddRange(New Object() {"Anywhere in String", "Match Entire String", "Begining of Line"})
        Me.SubjectAttribComboBox.Location = New System.Drawing.Point(300, 64)
        Me.SubjectAttribComboBox.Name = "SubjectAttribComboBox"
        Me.SubjectAttribComboBox.Size = New System.Drawing.Size(150, 21)
        '
        'lblFromEmail
        '
        Me.lblFromEmail.AutoSize = True
        Me.lblFromEmail.Location = New System.Drawing.Point(8, 94)
        Me.lblFromEmail.Name = "lblFromEmail"
        Me.lblFromEmail.Text = "From address:"
        '
        'FromEmailTextBox1
        '
        Me.FromEmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FromEmail", True))
        Me.FromEmailTextBox1.Location = New System.Drawing.Point(110, 91)
        Me.FromEmailTextBox1.Name = "FromEmailTextBox1"
        Me.FromEmailTextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'FromEmailAttribComboBox
        '
        Me.FromEmailAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "FromEmailAttrib", True))
        Me.FromEmailAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromEmailAttribComboBox.Items.AddRange(New Object() {"Anywhere in String", "Match Entire String", "Begining of Line"})
        Me.FromEmailAttribComboBox.Location = New System.Drawing.Point(300, 91)
        Me.FromEmailAttribComboBox.Name = "FromEmailAttribComboBox"
        Me.FromEmailAttribComboBox.Size = New System.Drawing.Size(150, 21)
        '
        'lblFromName
        '
        Me.lblFromName.AutoSize = True
        Me.lblFromName.Location = New System.Drawing.Point(8, 121)
        Me.lblFromName.Name = "lblFromName"
        Me.lblFromName.Text = "From name:"
        '
        'FromEmailNameTextBox
        '
        Me.FromEmailNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FromEmailName", True))
        Me.FromEmailNameTextBox.Location = New System.Drawing.Point(110, 118)
        Me.FromEmailNameTextBox.Name = "FromEmailNameTextBox"
        Me.FromEmailNameTextBox.Size = New System.Drawing.Size(180, 20)
        '
        'FromEmailNameAttribComboBox
        '
        Me.FromEmailNameAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "FromEmailNameAttrib", True))
        Me.FromEmailNameAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromEmailNameAttribComboBox.Items.AddRange(New Object() {"Anywhere in String", "Match Entire String", "Begining of Line"})
        Me.FromEmailNameAttribComboBox.Location = New System.Drawing.Point(300, 118)
        Me.FromEmailNameAttribComboBox.Name = "FromEmailNameAttribComboBox"
        Me.FromEmailNameAttribComboBox.Size = New System.Drawing.Size(150, 21)
        '
        'lblToEmail
        '
        Me.lblToEmail.AutoSize = True
        Me.lblToEmail.Location = New System.Drawing.Point(8, 148)
        Me.lblToEmail.Name = "lblToEmail"
        Me.lblToEmail.Text = "To address:"
        '
        'ToEmailTextBox
        '
        Me.ToEmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ToEmail", True))
        Me.ToEmailTextBox.Location = New System.Drawing.Point(110, 145)
        Me.ToEmailTextBox.Name = "ToEmailTextBox"
        Me.ToEmailTextBox.Size = New System.Drawing.Size(180, 20)
        '
        'ToEmailAttribComboBox
        '
        Me.ToEmailAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "ToEmailAttrib", True))
        Me.ToEmailAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToEmailAttribComboBox.Items.AddRange(New Object() {"Anywhere in String", "Match Entire String", "Begining of Line"})
        Me.ToEmailAttribComboBox.Location = New System.Drawing.Point(300, 145)
        Me.ToEmailAttribComboBox.Name = "ToEmailAttribComboBox"
        Me.ToEmailAttribComboBox.Size = New System.Drawing.Size(150, 21)
        '
        'lblToName
        '
        Me.lblToName.AutoSize = True
        Me.lblToName.Location = New System.Drawing.Point(8, 175)
        Me.lblToName.Name = "lblToName"
        Me.lblToName.Text = "To name:"
        '
        'ToEmailNameTextBox
        '
        Me.ToEmailNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ToEmailName", True))
        Me.ToEmailNameTextBox.Location = New System.Drawing.Point(110, 172)
        Me.ToEmailNameTextBox.Name = "ToEmailNameTextBox"
        Me.ToEmailNameTextBox.Size = New System.Drawing.Size(180, 20)
        '
        'ToEmailNameAttribComboBox
        '
        Me.ToEmailNameAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "ToEmailNameAttrib", True))
        Me.ToEmailNameAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToEmailNameAttribComboBox.Items.AddRange(New Object() {"Anywhere in String", "Match Entire String", "Begining of Line"})
        Me.ToEmailNameAttribComboBox.Location = New System.Drawing.Point(300, 172)
        Me.ToEmailNameAttribComboBox.Name = "ToEmailNameAttribComboBox"
        Me.ToEmailNameAttribComboBox.Size = New System.Drawing.Size(150, 21)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 202)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Body:"
        '
        'FilterBodyTextBox
        '
        Me.FilterBodyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "FilterBody", True))
        Me.FilterBodyTextBox.Location = New System.Drawing.Point(110, 199)
        Me.FilterBodyTextBox.Name = "FilterBodyTextBox"
        Me.FilterBodyTextBox.Size = New System.Drawing.Size(180, 20)
        '
        'FilterBodyAttribComboBox
        '
        Me.FilterBodyAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "FilterBodyAttrib", True))
        Me.FilterBodyAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FilterBodyAttribComboBox.Items.AddRange(New Object() {"Anywhere in String", "Match Entire String", "Begining of Line"})
        Me.FilterBodyAttribComboBox.Location = New System.Drawing.Point(300, 199)
        Me.FilterBodyAttribComboBox.Name = "FilterBodyAttribComboBox"
        Me.FilterBodyAttribComboBox.Size = New System.Drawing.Size(150, 21)
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lblMainValue)
        Me.Panel4.Controls.Add(Me.lblMainEnds)
        Me.Panel4.Controls.Add(Me.PDEOSText)
        Me.Panel4.Controls.Add(Me.lblName)
        Me.Panel4.Controls.Add(Me.NameTextBox1)
        Me.Panel4.Controls.Add(Me.NameAttribComboBox)
        Me.Panel4.Controls.Add(Me.NameEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.CKSplitName)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.NameTextBox2)
        Me.Panel4.Controls.Add(Me.Name2AttribComboBox)
        Me.Panel4.Controls.Add(Me.Name2EOSTextTextBox)
        Me.Panel4.Controls.Add(Me.lblEMail)
        Me.Panel4.Controls.Add(Me.EMailTextBox)
        Me.Panel4.Controls.Add(Me.EMailAttribComboBox)
        Me.Panel4.Controls.Add(Me.EMailAttribEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.UseSenderEmailCheckBox)
        Me.Panel4.Controls.Add(Me.lblAddress1)
        Me.Panel4.Controls.Add(Me.Address1TextBox1)
        Me.Panel4.Controls.Add(Me.Address1AttribComboBox)
        Me.Panel4.Controls.Add(Me.Address1EOSTextTextBox)
        Me.Panel4.Controls.Add(Me.lblAddress2)
        Me.Panel4.Controls.Add(Me.Address2TextBox1)
        Me.Panel4.Controls.Add(Me.Address2AttribComboBox)
        Me.Panel4.Controls.Add(Me.Address2EOSTextTextBox)
        Me.Panel4.Controls.Add(Me.lblCity)
        Me.Panel4.Controls.Add(Me.CityTextBox1)
        Me.Panel4.Controls.Add(Me.CityAttribComboBox)
        Me.Panel4.Controls.Add(Me.CityEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.lblState)
        Me.Panel4.Controls.Add(Me.StateTextBox1)
        Me.Panel4.Controls.Add(Me.StateAttribComboBox)
        Me.Panel4.Controls.Add(Me.StateEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.lblZip)
        Me.Panel4.Controls.Add(Me.ZipTextBox1)
        Me.Panel4.Controls.Add(Me.ZipAttribComboBox)
        Me.Panel4.Controls.Add(Me.ZipEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.lblPhone)
        Me.Panel4.Controls.Add(Me.PhoneTextBox1)
        Me.Panel4.Controls.Add(Me.PhoneAttribComboBox)
        Me.Panel4.Controls.Add(Me.PhoneEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.lblComments)
        Me.Panel4.Controls.Add(Me.CommentsTextBox1)
        Me.Panel4.Controls.Add(Me.CommentsAttribComboBox)
        Me.Panel4.Controls.Add(Me.CommentsEOSTextTextBox)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.tbAddresType_hidden)
        Me.Panel4.AutoScroll = True
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Name = "Panel4"
        '
        'lblMainValue
        '
        Me.lblMainValue.AutoSize = True
        Me.lblMainValue.Location = New System.Drawing.Point(110, 8)
        Me.lblMainValue.Name = "lblMainValue"
        Me.lblMainValue.Text = "Text in the e-mail before the value"
        '
        'lblMainEnds
        '
        Me.lblMainEnds.AutoSize = True
        Me.lblMainEnds.Location = New System.Drawing.Point(300, 8)
        Me.lblMainEnds.Name = "lblMainEnds"
        Me.lblMainEnds.Text = "Value ends at"
        '
        'PDEOSText
        '
        Me.PDEOSText.AutoSize = True
        Me.PDEOSText.Location = New System.Drawing.Point(440, 8)
        Me.PDEOSText.Name = "PDEOSText"
        Me.PDEOSText.Text = "End text"
        Me.PDEOSText.Visible = False
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(8, 31)
        Me.lblName.Name = "lblName"
        Me.lblName.Text = "Name:"
        '
        'NameTextBox1
        '
        Me.NameTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Name", True))
        Me.NameTextBox1.Location = New System.Drawing.Point(110, 28)
        Me.NameTextBox1.Name = "NameTextBox1"
        Me.NameTextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'NameAttribComboBox
        '
        Me.NameAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "NameAttrib", True))
        Me.NameAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NameAttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.NameAttribComboBox.Location = New System.Drawing.Point(300, 28)
        Me.NameAttribComboBox.Name = "NameAttribComboBox"
        Me.NameAttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'NameEOSTextTextBox
        '
        Me.NameEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "NameEOSText", True))
        Me.NameEOSTextTextBox.Location = New System.Drawing.Point(440, 28)
        Me.NameEOSTextTextBox.Name = "NameEOSTextTextBox"
        Me.NameEOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.NameEOSTextTextBox.Visible = False
        '
        'CKSplitName
        '
        Me.CKSplitName.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FieldMappingsBindingSource1, "SplitName", True))
        Me.CKSplitName.AutoSize = True
        Me.CKSplitName.Location = New System.Drawing.Point(560, 30)
        Me.CKSplitName.Name = "CKSplitName"
        Me.CKSplitName.Text = "First and last name apart"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Last name:"
        '
        'NameTextBox2
        '
        Me.NameTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "LName", True))
        Me.NameTextBox2.Location = New System.Drawing.Point(110, 55)
        Me.NameTextBox2.Name = "NameTextBox2"
        Me.NameTextBox2.Size = New System.Drawing.Size(180, 20)
        '
        'Name2AttribComboBox
        '
        Me.Name2AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "LNameAttrib", True))
        Me.Name2AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Name2AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.Name2AttribComboBox.Location = New System.Drawing.Point(300, 55)
        Me.Name2AttribComboBox.Name = "Name2AttribComboBox"
        Me.Name2AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'Name2EOSTextTextBox
        '
        Me.Name2EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "LNameEOSText", True))
        Me.Name2EOSTextTextBox.Location = New System.Drawing.Point(440, 55)
        Me.Name2EOSTextTextBox.Name = "Name2EOSTextTextBox"
        Me.Name2EOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.Name2EOSTextTextBox.Visible = False
        '
        'lblEMail
        '
        Me.lblEMail.AutoSize = True
        Me.lblEMail.Location = New System.Drawing.Point(8, 85)
        Me.lblEMail.Name = "lblEMail"
        Me.lblEMail.Text = "E-mail:"
        '
        'EMailTextBox
        '
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMail", True))
        Me.EMailTextBox.Location = New System.Drawing.Point(110, 82)
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.EMailTextBox.Size = New System.Drawing.Size(180, 20)
        '
        'EMailAttribComboBox
        '
        Me.EMailAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "eMailAttrib", True))
        Me.EMailAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EMailAttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.EMailAttribComboBox.Location = New System.Drawing.Point(300, 82)
        Me.EMailAttribComboBox.Name = "EMailAttribComboBox"
        Me.EMailAttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'EMailAttribEOSTextTextBox
        '
        Me.EMailAttribEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "eMailAttribEOSText", True))
        Me.EMailAttribEOSTextTextBox.Location = New System.Drawing.Point(440, 82)
        Me.EMailAttribEOSTextTextBox.Name = "EMailAttribEOSTextTextBox"
        Me.EMailAttribEOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.EMailAttribEOSTextTextBox.Visible = False
        '
        'UseSenderEmailCheckBox
        '
        Me.UseSenderEmailCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FieldMappingsBindingSource1, "UseSenderEmail", True))
        Me.UseSenderEmailCheckBox.AutoSize = True
        Me.UseSenderEmailCheckBox.Location = New System.Drawing.Point(560, 84)
        Me.UseSenderEmailCheckBox.Name = "UseSenderEmailCheckBox"
        Me.UseSenderEmailCheckBox.Text = "Use the sender's address"
        '
        'lblAddress1
        '
        Me.lblAddress1.AutoSize = True
        Me.lblAddress1.Location = New System.Drawing.Point(8, 112)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Text = "Address 1:"
        '
        'Address1TextBox1
        '
        Me.Address1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address1", True))
        Me.Address1TextBox1.Location = New System.Drawing.Point(110, 109)
        Me.Address1TextBox1.Name = "Address1TextBox1"
        Me.Address1TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'Address1AttribComboBox
        '
        Me.Address1AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "Address1Attrib", True))
        Me.Address1AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Address1AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.Address1AttribComboBox.Location = New System.Drawing.Point(300, 109)
        Me.Address1AttribComboBox.Name = "Address1AttribComboBox"
        Me.Address1AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'Address1EOSTextTextBox
        '
        Me.Address1EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address1EOSText", True))
        Me.Address1EOSTextTextBox.Location = New System.Drawing.Point(440, 109)
        Me.Address1EOSTextTextBox.Name = "Address1EOSTextTextBox"
        Me.Address1EOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.Address1EOSTextTextBox.Visible = False
        '
        'lblAddress2
        '
        Me.lblAddress2.AutoSize = True
        Me.lblAddress2.Location = New System.Drawing.Point(8, 139)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Text = "Address 2:"
        '
        'Address2TextBox1
        '
        Me.Address2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address2", True))
        Me.Address2TextBox1.Location = New System.Drawing.Point(110, 136)
        Me.Address2TextBox1.Name = "Address2TextBox1"
        Me.Address2TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'Address2AttribComboBox
        '
        Me.Address2AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "Address2Attrib", True))
        Me.Address2AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Address2AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.Address2AttribComboBox.Location = New System.Drawing.Point(300, 136)
        Me.Address2AttribComboBox.Name = "Address2AttribComboBox"
        Me.Address2AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'Address2EOSTextTextBox
        '
        Me.Address2EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Address2EOSText", True))
        Me.Address2EOSTextTextBox.Location = New System.Drawing.Point(440, 136)
        Me.Address2EOSTextTextBox.Name = "Address2EOSTextTextBox"
        Me.Address2EOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.Address2EOSTextTextBox.Visible = False
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Location = New System.Drawing.Point(8, 166)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Text = "City:"
        '
        'CityTextBox1
        '
        Me.CityTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "City", True))
        Me.CityTextBox1.Location = New System.Drawing.Point(110, 163)
        Me.CityTextBox1.Name = "CityTextBox1"
        Me.CityTextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'CityAttribComboBox
        '
        Me.CityAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "CityAttrib", True))
        Me.CityAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityAttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.CityAttribComboBox.Location = New System.Drawing.Point(300, 163)
        Me.CityAttribComboBox.Name = "CityAttribComboBox"
        Me.CityAttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'CityEOSTextTextBox
        '
        Me.CityEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "CityEOSText", True))
        Me.CityEOSTextTextBox.Location = New System.Drawing.Point(440, 163)
        Me.CityEOSTextTextBox.Name = "CityEOSTextTextBox"
        Me.CityEOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.CityEOSTextTextBox.Visible = False
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Location = New System.Drawing.Point(8, 193)
        Me.lblState.Name = "lblState"
        Me.lblState.Text = "State:"
        '
        'StateTextBox1
        '
        Me.StateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "State", True))
        Me.StateTextBox1.Location = New System.Drawing.Point(110, 190)
        Me.StateTextBox1.Name = "StateTextBox1"
        Me.StateTextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'StateAttribComboBox
        '
        Me.StateAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "StateAttrib", True))
        Me.StateAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StateAttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.StateAttribComboBox.Location = New System.Drawing.Point(300, 190)
        Me.StateAttribComboBox.Name = "StateAttribComboBox"
        Me.StateAttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'StateEOSTextTextBox
        '
        Me.StateEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "StateEOSText", True))
        Me.StateEOSTextTextBox.Location = New System.Drawing.Point(440, 190)
        Me.StateEOSTextTextBox.Name = "StateEOSTextTextBox"
        Me.StateEOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.StateEOSTextTextBox.Visible = False
        '
        'lblZip
        '
        Me.lblZip.AutoSize = True
        Me.lblZip.Location = New System.Drawing.Point(8, 220)
        Me.lblZip.Name = "lblZip"
        Me.lblZip.Text = "Zip:"
        '
        'ZipTextBox1
        '
        Me.ZipTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Zip", True))
        Me.ZipTextBox1.Location = New System.Drawing.Point(110, 217)
        Me.ZipTextBox1.Name = "ZipTextBox1"
        Me.ZipTextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'ZipAttribComboBox
        '
        Me.ZipAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "ZipAttrib", True))
        Me.ZipAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZipAttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.ZipAttribComboBox.Location = New System.Drawing.Point(300, 217)
        Me.ZipAttribComboBox.Name = "ZipAttribComboBox"
        Me.ZipAttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'ZipEOSTextTextBox
        '
        Me.ZipEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "ZipEOSText", True))
        Me.ZipEOSTextTextBox.Location = New System.Drawing.Point(440, 217)
        Me.ZipEOSTextTextBox.Name = "ZipEOSTextTextBox"
        Me.ZipEOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.ZipEOSTextTextBox.Visible = False
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.Location = New System.Drawing.Point(8, 247)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Text = "Phone:"
        '
        'PhoneTextBox1
        '
        Me.PhoneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Phone", True))
        Me.PhoneTextBox1.Location = New System.Drawing.Point(110, 244)
        Me.PhoneTextBox1.Name = "PhoneTextBox1"
        Me.PhoneTextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'PhoneAttribComboBox
        '
        Me.PhoneAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "PhoneAttrib", True))
        Me.PhoneAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PhoneAttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.PhoneAttribComboBox.Location = New System.Drawing.Point(300, 244)
        Me.PhoneAttribComboBox.Name = "PhoneAttribComboBox"
        Me.PhoneAttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'PhoneEOSTextTextBox
        '
        Me.PhoneEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "PhoneEOSText", True))
        Me.PhoneEOSTextTextBox.Location = New System.Drawing.Point(440, 244)
        Me.PhoneEOSTextTextBox.Name = "PhoneEOSTextTextBox"
        Me.PhoneEOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.PhoneEOSTextTextBox.Visible = False
        '
        'lblComments
        '
        Me.lblComments.AutoSize = True
        Me.lblComments.Location = New System.Drawing.Point(8, 274)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Text = "Comments:"
        '
        'CommentsTextBox1
        '
        Me.CommentsTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Comments", True))
        Me.CommentsTextBox1.Location = New System.Drawing.Point(110, 271)
        Me.CommentsTextBox1.Name = "CommentsTextBox1"
        Me.CommentsTextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'CommentsAttribComboBox
        '
        Me.CommentsAttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "CommentsAttrib", True))
        Me.CommentsAttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CommentsAttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.CommentsAttribComboBox.Location = New System.Drawing.Point(300, 271)
        Me.CommentsAttribComboBox.Name = "CommentsAttribComboBox"
        Me.CommentsAttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'CommentsEOSTextTextBox
        '
        Me.CommentsEOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "CommentsEOSText", True))
        Me.CommentsEOSTextTextBox.Location = New System.Drawing.Point(440, 271)
        Me.CommentsEOSTextTextBox.Name = "CommentsEOSTextTextBox"
        Me.CommentsEOSTextTextBox.Size = New System.Drawing.Size(110, 20)
        Me.CommentsEOSTextTextBox.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 305)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Address type:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbBusiness)
        Me.Panel1.Controls.Add(Me.rbHome)
        Me.Panel1.Controls.Add(Me.rbOther)
        Me.Panel1.Location = New System.Drawing.Point(110, 302)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 22)
        '
        'rbBusiness
        '
        Me.rbBusiness.AutoSize = True
        Me.rbBusiness.Location = New System.Drawing.Point(0, 2)
        Me.rbBusiness.Name = "rbBusiness"
        Me.rbBusiness.Text = "Business"
        '
        'rbHome
        '
        Me.rbHome.AutoSize = True
        Me.rbHome.Location = New System.Drawing.Point(110, 2)
        Me.rbHome.Name = "rbHome"
        Me.rbHome.Text = "Home"
        '
        'rbOther
        '
        Me.rbOther.AutoSize = True
        Me.rbOther.Location = New System.Drawing.Point(220, 2)
        Me.rbOther.Name = "rbOther"
        Me.rbOther.Text = "Other"
        '
        'tbAddresType_hidden
        '
        Me.tbAddresType_hidden.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "AddressType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbAddresType_hidden.Name = "tbAddresType_hidden"
        Me.tbAddresType_hidden.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblUserText)
        Me.Panel3.Controls.Add(Me.lblUserEnds)
        Me.Panel3.Controls.Add(Me.ODEOSText)
        Me.Panel3.Controls.Add(Me.lblUserMap)
        Me.Panel3.Controls.Add(Me.UserFieldName0TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap0AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap0EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap0ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName1TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap1AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap1EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap1ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName2TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap2AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap2EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap2ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName3TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap3AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap3EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap3ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName4TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap4AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap4EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap4ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName5TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap5AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap5EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap5ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName6TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap6AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap6EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap6ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName7TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap7AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap7EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap7ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName8TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap8AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap8EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap8ComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldName9TextBox1)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap9AttribComboBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap9EOSTextTextBox)
        Me.Panel3.Controls.Add(Me.UserFieldOutlookMap9ComboBox)
        Me.Panel3.Controls.Add(Me.lblSubjectMap)
        Me.Panel3.Controls.Add(Me.SubjectMappedToComboBox)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.cboCategory)
        Me.Panel3.Controls.Add(Me.lblCustomForm)
        Me.Panel3.Controls.Add(Me.cboCustomForms)
        Me.Panel3.AutoScroll = True
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Name = "Panel3"
        '
        'lblUserText
        '
        Me.lblUserText.AutoSize = True
        Me.lblUserText.Location = New System.Drawing.Point(8, 8)
        Me.lblUserText.Name = "lblUserText"
        Me.lblUserText.Text = "Text in the e-mail before the value"
        '
        'lblUserEnds
        '
        Me.lblUserEnds.AutoSize = True
        Me.lblUserEnds.Location = New System.Drawing.Point(200, 8)
        Me.lblUserEnds.Name = "lblUserEnds"
        Me.lblUserEnds.Text = "Value ends at"
        '
        'ODEOSText
        '
        Me.ODEOSText.AutoSize = True
        Me.ODEOSText.Location = New System.Drawing.Point(340, 8)
        Me.ODEOSText.Name = "ODEOSText"
        Me.ODEOSText.Text = "End text"
        Me.ODEOSText.Visible = False
        '
        'lblUserMap
        '
        Me.lblUserMap.AutoSize = True
        Me.lblUserMap.Location = New System.Drawing.Point(470, 8)
        Me.lblUserMap.Name = "lblUserMap"
        Me.lblUserMap.Text = "Put into contact field"
        '
        'UserFieldName0TextBox1
        '
        Me.UserFieldName0TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName0", True))
        Me.UserFieldName0TextBox1.Location = New System.Drawing.Point(8, 28)
        Me.UserFieldName0TextBox1.Name = "UserFieldName0TextBox1"
        Me.UserFieldName0TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap0AttribComboBox
        '
        Me.UserFieldOutlookMap0AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap0Attrib", True))
        Me.UserFieldOutlookMap0AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap0AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap0AttribComboBox.Location = New System.Drawing.Point(200, 28)
        Me.UserFieldOutlookMap0AttribComboBox.Name = "UserFieldOutlookMap0AttribComboBox"
        Me.UserFieldOutlookMap0AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap0EOSTextTextBox
        '
        Me.UserFieldOutlookMap0EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap0EOSText", True))
        Me.UserFieldOutlookMap0EOSTextTextBox.Location = New System.Drawing.Point(340, 28)
        Me.UserFieldOutlookMap0EOSTextTextBox.Name = "UserFieldOutlookMap0EOSTextTextBox"
        Me.UserFieldOutlookMap0EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap0EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap0ComboBox
        '
        Me.UserFieldOutlookMap0ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap0", True))
        Me.UserFieldOutlookMap0ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap0ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap0ComboBox.Location = New System.Drawing.Point(470, 28)
        Me.UserFieldOutlookMap0ComboBox.Name = "UserFieldOutlookMap0ComboBox"
        Me.UserFieldOutlookMap0ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName1TextBox1
        '
        Me.UserFieldName1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName1", True))
        Me.UserFieldName1TextBox1.Location = New System.Drawing.Point(8, 55)
        Me.UserFieldName1TextBox1.Name = "UserFieldName1TextBox1"
        Me.UserFieldName1TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap1AttribComboBox
        '
        Me.UserFieldOutlookMap1AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap1Attrib", True))
        Me.UserFieldOutlookMap1AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap1AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap1AttribComboBox.Location = New System.Drawing.Point(200, 55)
        Me.UserFieldOutlookMap1AttribComboBox.Name = "UserFieldOutlookMap1AttribComboBox"
        Me.UserFieldOutlookMap1AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap1EOSTextTextBox
        '
        Me.UserFieldOutlookMap1EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap1EOSText", True))
        Me.UserFieldOutlookMap1EOSTextTextBox.Location = New System.Drawing.Point(340, 55)
        Me.UserFieldOutlookMap1EOSTextTextBox.Name = "UserFieldOutlookMap1EOSTextTextBox"
        Me.UserFieldOutlookMap1EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap1EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap1ComboBox
        '
        Me.UserFieldOutlookMap1ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap1", True))
        Me.UserFieldOutlookMap1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap1ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap1ComboBox.Location = New System.Drawing.Point(470, 55)
        Me.UserFieldOutlookMap1ComboBox.Name = "UserFieldOutlookMap1ComboBox"
        Me.UserFieldOutlookMap1ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName2TextBox1
        '
        Me.UserFieldName2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName2", True))
        Me.UserFieldName2TextBox1.Location = New System.Drawing.Point(8, 82)
        Me.UserFieldName2TextBox1.Name = "UserFieldName2TextBox1"
        Me.UserFieldName2TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap2AttribComboBox
        '
        Me.UserFieldOutlookMap2AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap2Attrib", True))
        Me.UserFieldOutlookMap2AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap2AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap2AttribComboBox.Location = New System.Drawing.Point(200, 82)
        Me.UserFieldOutlookMap2AttribComboBox.Name = "UserFieldOutlookMap2AttribComboBox"
        Me.UserFieldOutlookMap2AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap2EOSTextTextBox
        '
        Me.UserFieldOutlookMap2EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap2EOSText", True))
        Me.UserFieldOutlookMap2EOSTextTextBox.Location = New System.Drawing.Point(340, 82)
        Me.UserFieldOutlookMap2EOSTextTextBox.Name = "UserFieldOutlookMap2EOSTextTextBox"
        Me.UserFieldOutlookMap2EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap2EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap2ComboBox
        '
        Me.UserFieldOutlookMap2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap2", True))
        Me.UserFieldOutlookMap2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap2ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap2ComboBox.Location = New System.Drawing.Point(470, 82)
        Me.UserFieldOutlookMap2ComboBox.Name = "UserFieldOutlookMap2ComboBox"
        Me.UserFieldOutlookMap2ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName3TextBox1
        '
        Me.UserFieldName3TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName3", True))
        Me.UserFieldName3TextBox1.Location = New System.Drawing.Point(8, 109)
        Me.UserFieldName3TextBox1.Name = "UserFieldName3TextBox1"
        Me.UserFieldName3TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap3AttribComboBox
        '
        Me.UserFieldOutlookMap3AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap3Attrib", True))
        Me.UserFieldOutlookMap3AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap3AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap3AttribComboBox.Location = New System.Drawing.Point(200, 109)
        Me.UserFieldOutlookMap3AttribComboBox.Name = "UserFieldOutlookMap3AttribComboBox"
        Me.UserFieldOutlookMap3AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap3EOSTextTextBox
        '
        Me.UserFieldOutlookMap3EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap3EOSText", True))
        Me.UserFieldOutlookMap3EOSTextTextBox.Location = New System.Drawing.Point(340, 109)
        Me.UserFieldOutlookMap3EOSTextTextBox.Name = "UserFieldOutlookMap3EOSTextTextBox"
        Me.UserFieldOutlookMap3EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap3EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap3ComboBox
        '
        Me.UserFieldOutlookMap3ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap3", True))
        Me.UserFieldOutlookMap3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap3ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap3ComboBox.Location = New System.Drawing.Point(470, 109)
        Me.UserFieldOutlookMap3ComboBox.Name = "UserFieldOutlookMap3ComboBox"
        Me.UserFieldOutlookMap3ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName4TextBox1
        '
        Me.UserFieldName4TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName4", True))
        Me.UserFieldName4TextBox1.Location = New System.Drawing.Point(8, 136)
        Me.UserFieldName4TextBox1.Name = "UserFieldName4TextBox1"
        Me.UserFieldName4TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap4AttribComboBox
        '
        Me.UserFieldOutlookMap4AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap4Attrib", True))
        Me.UserFieldOutlookMap4AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap4AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap4AttribComboBox.Location = New System.Drawing.Point(200, 136)
        Me.UserFieldOutlookMap4AttribComboBox.Name = "UserFieldOutlookMap4AttribComboBox"
        Me.UserFieldOutlookMap4AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap4EOSTextTextBox
        '
        Me.UserFieldOutlookMap4EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap4EOSText", True))
        Me.UserFieldOutlookMap4EOSTextTextBox.Location = New System.Drawing.Point(340, 136)
        Me.UserFieldOutlookMap4EOSTextTextBox.Name = "UserFieldOutlookMap4EOSTextTextBox"
        Me.UserFieldOutlookMap4EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap4EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap4ComboBox
        '
        Me.UserFieldOutlookMap4ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap4", True))
        Me.UserFieldOutlookMap4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap4ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap4ComboBox.Location = New System.Drawing.Point(470, 136)
        Me.UserFieldOutlookMap4ComboBox.Name = "UserFieldOutlookMap4ComboBox"
        Me.UserFieldOutlookMap4ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName5TextBox1
        '
        Me.UserFieldName5TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName5", True))
        Me.UserFieldName5TextBox1.Location = New System.Drawing.Point(8, 163)
        Me.UserFieldName5TextBox1.Name = "UserFieldName5TextBox1"
        Me.UserFieldName5TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap5AttribComboBox
        '
        Me.UserFieldOutlookMap5AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap5Attrib", True))
        Me.UserFieldOutlookMap5AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap5AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap5AttribComboBox.Location = New System.Drawing.Point(200, 163)
        Me.UserFieldOutlookMap5AttribComboBox.Name = "UserFieldOutlookMap5AttribComboBox"
        Me.UserFieldOutlookMap5AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap5EOSTextTextBox
        '
        Me.UserFieldOutlookMap5EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap5EOSText", True))
        Me.UserFieldOutlookMap5EOSTextTextBox.Location = New System.Drawing.Point(340, 163)
        Me.UserFieldOutlookMap5EOSTextTextBox.Name = "UserFieldOutlookMap5EOSTextTextBox"
        Me.UserFieldOutlookMap5EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap5EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap5ComboBox
        '
        Me.UserFieldOutlookMap5ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap5", True))
        Me.UserFieldOutlookMap5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap5ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap5ComboBox.Location = New System.Drawing.Point(470, 163)
        Me.UserFieldOutlookMap5ComboBox.Name = "UserFieldOutlookMap5ComboBox"
        Me.UserFieldOutlookMap5ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName6TextBox1
        '
        Me.UserFieldName6TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName6", True))
        Me.UserFieldName6TextBox1.Location = New System.Drawing.Point(8, 190)
        Me.UserFieldName6TextBox1.Name = "UserFieldName6TextBox1"
        Me.UserFieldName6TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap6AttribComboBox
        '
        Me.UserFieldOutlookMap6AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap6Attrib", True))
        Me.UserFieldOutlookMap6AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap6AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap6AttribComboBox.Location = New System.Drawing.Point(200, 190)
        Me.UserFieldOutlookMap6AttribComboBox.Name = "UserFieldOutlookMap6AttribComboBox"
        Me.UserFieldOutlookMap6AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap6EOSTextTextBox
        '
        Me.UserFieldOutlookMap6EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap6EOSText", True))
        Me.UserFieldOutlookMap6EOSTextTextBox.Location = New System.Drawing.Point(340, 190)
        Me.UserFieldOutlookMap6EOSTextTextBox.Name = "UserFieldOutlookMap6EOSTextTextBox"
        Me.UserFieldOutlookMap6EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap6EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap6ComboBox
        '
        Me.UserFieldOutlookMap6ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap6", True))
        Me.UserFieldOutlookMap6ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap6ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap6ComboBox.Location = New System.Drawing.Point(470, 190)
        Me.UserFieldOutlookMap6ComboBox.Name = "UserFieldOutlookMap6ComboBox"
        Me.UserFieldOutlookMap6ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName7TextBox1
        '
        Me.UserFieldName7TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName7", True))
        Me.UserFieldName7TextBox1.Location = New System.Drawing.Point(8, 217)
        Me.UserFieldName7TextBox1.Name = "UserFieldName7TextBox1"
        Me.UserFieldName7TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap7AttribComboBox
        '
        Me.UserFieldOutlookMap7AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap7Attrib", True))
        Me.UserFieldOutlookMap7AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap7AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap7AttribComboBox.Location = New System.Drawing.Point(200, 217)
        Me.UserFieldOutlookMap7AttribComboBox.Name = "UserFieldOutlookMap7AttribComboBox"
        Me.UserFieldOutlookMap7AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap7EOSTextTextBox
        '
        Me.UserFieldOutlookMap7EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap7EOSText", True))
        Me.UserFieldOutlookMap7EOSTextTextBox.Location = New System.Drawing.Point(340, 217)
        Me.UserFieldOutlookMap7EOSTextTextBox.Name = "UserFieldOutlookMap7EOSTextTextBox"
        Me.UserFieldOutlookMap7EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap7EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap7ComboBox
        '
        Me.UserFieldOutlookMap7ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap7", True))
        Me.UserFieldOutlookMap7ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap7ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap7ComboBox.Location = New System.Drawing.Point(470, 217)
        Me.UserFieldOutlookMap7ComboBox.Name = "UserFieldOutlookMap7ComboBox"
        Me.UserFieldOutlookMap7ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName8TextBox1
        '
        Me.UserFieldName8TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName8", True))
        Me.UserFieldName8TextBox1.Location = New System.Drawing.Point(8, 244)
        Me.UserFieldName8TextBox1.Name = "UserFieldName8TextBox1"
        Me.UserFieldName8TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap8AttribComboBox
        '
        Me.UserFieldOutlookMap8AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap8Attrib", True))
        Me.UserFieldOutlookMap8AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap8AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap8AttribComboBox.Location = New System.Drawing.Point(200, 244)
        Me.UserFieldOutlookMap8AttribComboBox.Name = "UserFieldOutlookMap8AttribComboBox"
        Me.UserFieldOutlookMap8AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap8EOSTextTextBox
        '
        Me.UserFieldOutlookMap8EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap8EOSText", True))
        Me.UserFieldOutlookMap8EOSTextTextBox.Location = New System.Drawing.Point(340, 244)
        Me.UserFieldOutlookMap8EOSTextTextBox.Name = "UserFieldOutlookMap8EOSTextTextBox"
        Me.UserFieldOutlookMap8EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap8EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap8ComboBox
        '
        Me.UserFieldOutlookMap8ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap8", True))
        Me.UserFieldOutlookMap8ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap8ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap8ComboBox.Location = New System.Drawing.Point(470, 244)
        Me.UserFieldOutlookMap8ComboBox.Name = "UserFieldOutlookMap8ComboBox"
        Me.UserFieldOutlookMap8ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'UserFieldName9TextBox1
        '
        Me.UserFieldName9TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldName9", True))
        Me.UserFieldName9TextBox1.Location = New System.Drawing.Point(8, 271)
        Me.UserFieldName9TextBox1.Name = "UserFieldName9TextBox1"
        Me.UserFieldName9TextBox1.Size = New System.Drawing.Size(180, 20)
        '
        'UserFieldOutlookMap9AttribComboBox
        '
        Me.UserFieldOutlookMap9AttribComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap9Attrib", True))
        Me.UserFieldOutlookMap9AttribComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap9AttribComboBox.Items.AddRange(New Object() {"End of Line", "End of Data", "Specific Text"})
        Me.UserFieldOutlookMap9AttribComboBox.Location = New System.Drawing.Point(200, 271)
        Me.UserFieldOutlookMap9AttribComboBox.Name = "UserFieldOutlookMap9AttribComboBox"
        Me.UserFieldOutlookMap9AttribComboBox.Size = New System.Drawing.Size(130, 21)
        '
        'UserFieldOutlookMap9EOSTextTextBox
        '
        Me.UserFieldOutlookMap9EOSTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap9EOSText", True))
        Me.UserFieldOutlookMap9EOSTextTextBox.Location = New System.Drawing.Point(340, 271)
        Me.UserFieldOutlookMap9EOSTextTextBox.Name = "UserFieldOutlookMap9EOSTextTextBox"
        Me.UserFieldOutlookMap9EOSTextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.UserFieldOutlookMap9EOSTextTextBox.Visible = False
        '
        'UserFieldOutlookMap9ComboBox
        '
        Me.UserFieldOutlookMap9ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "UserFieldOutlookMap9", True))
        Me.UserFieldOutlookMap9ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UserFieldOutlookMap9ComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.UserFieldOutlookMap9ComboBox.Location = New System.Drawing.Point(470, 271)
        Me.UserFieldOutlookMap9ComboBox.Name = "UserFieldOutlookMap9ComboBox"
        Me.UserFieldOutlookMap9ComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'lblSubjectMap
        '
        Me.lblSubjectMap.AutoSize = True
        Me.lblSubjectMap.Location = New System.Drawing.Point(8, 315)
        Me.lblSubjectMap.Name = "lblSubjectMap"
        Me.lblSubjectMap.Text = "Put the e-mail's subject into:"
        '
        'SubjectMappedToComboBox
        '
        Me.SubjectMappedToComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.FieldMappingsBindingSource1, "SubjectMappedTo", True))
        Me.SubjectMappedToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SubjectMappedToComboBox.Items.AddRange(New Object() {"", "Account", "Anniversary", "Assistant's Name", "Assistant's Phone", "Birthday", "Body", "BusinessFax", "BusinessHomePage", "BusinessPhone2", "Callback", "CarPhone", "Categories", "Children", "Company", "CompanyMainPhone", "Department", "E-mail", "E-mail2", "E-mail3", "FTPSite", "GovernmentIDNumber", "Hobbies", "HomeAddress", "HomeAddressCity", "HomeAddressCountry", "HomeAddressPOBox", "HomeAddressPostalCode", "HomeAddressState", "HomeAddressStreet", "HomeFax", "HomePhone", "HomePhone2", "ISDN", "JobTitle", "Manager'sName", "Mileage", "MobilePhone", "OfficeLocation", "OrganizationalIDNumber", "OtherAddress", "OtherAddressCity", "OtherAddressCountry", "OtherAddressPOBox", "OtherAddressPostalCode", "OtherAddressState", "OtherAddressStreet", "OtherFax", "OtherPhone", "Pager", "PersonalHomePage", "Profession", "RadioPhone", "ReferredBy", "Spouse", "Telex", "Title", "TTY/TDDPhone", "UserField1", "UserField2", "UserField3", "UserField4", "WebPage"})
        Me.SubjectMappedToComboBox.Location = New System.Drawing.Point(200, 312)
        Me.SubjectMappedToComboBox.Name = "SubjectMappedToComboBox"
        Me.SubjectMappedToComboBox.Size = New System.Drawing.Size(180, 21)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 342)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Category:"
        '
        'cboCategory
        '
        Me.cboCategory.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "Category", True))
        Me.cboCategory.Location = New System.Drawing.Point(200, 339)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(180, 21)
        '
        'lblCustomForm
        '
        Me.lblCustomForm.AutoSize = True
        Me.lblCustomForm.Location = New System.Drawing.Point(8, 369)
        Me.lblCustomForm.Name = "lblCustomForm"
        Me.lblCustomForm.Text = "Contact form:"
        '
        'cboCustomForms
        '
        Me.cboCustomForms.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FieldMappingsBindingSource1, "MessageClass", True))
        Me.cboCustomForms.Location = New System.Drawing.Point(200, 366)
        Me.cboCustomForms.Name = "cboCustomForms"
        Me.cboCustomForms.Size = New System.Drawing.Size(180, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Put new contacts into:"
        '
        'TreeFolderList
        '
        Me.TreeFolderList.HideSelection = False
        Me.TreeFolderList.Location = New System.Drawing.Point(8, 26)
        Me.TreeFolderList.Name = "TreeFolderList"
        Me.TreeFolderList.Size = New System.Drawing.Size(330, 300)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(350, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Move processed e-mails to:"
        '
        'TreeeMailFolderList
        '
        Me.TreeeMailFolderList.HideSelection = False
        Me.TreeeMailFolderList.Location = New System.Drawing.Point(350, 26)
        Me.TreeeMailFolderList.Name = "TreeeMailFolderList"
        Me.TreeeMailFolderList.Size = New System.Drawing.Size(330, 300)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 332)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 23)
        Me.Button2.Text = "Refresh contact folders"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(350, 332)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(160, 23)
        Me.Button3.Text = "Refresh e-mail folders"
        '
        'lblFolderMsg
        '
        Me.lblFolderMsg.Location = New System.Drawing.Point(8, 362)
        Me.lblFolderMsg.Name = "lblFolderMsg"
        Me.lblFolderMsg.Size = New System.Drawing.Size(672, 32)
        '
        'lbContactEntryIDs
        '
        Me.lbContactEntryIDs.Name = "lbContactEntryIDs"
        Me.lbContactEntryIDs.Visible = False
        '
        'lbContactStoreIDs
        '
        Me.lbContactStoreIDs.Name = "lbContactStoreIDs"
        Me.lbContactStoreIDs.Visible = False
        '
        'lbContactNames
        '
        Me.lbContactNames.Name = "lbContactNames"
        Me.lbContactNames.Visible = False
        '
        'lbeMailEntryIds
        '
        Me.lbeMailEntryIds.Name = "lbeMailEntryIds"
        Me.lbeMailEntryIds.Visible = False
        '
        'lbeMailStoreIDs
        '
        Me.lbeMailStoreIDs.Name = "lbeMailStoreIDs"
        Me.lbeMailStoreIDs.Visible = False
        '
        'lbeMailNames
        '
        Me.lbeMailNames.Name = "lbeMailNames"
        Me.lbeMailNames.Visible = False
        '
        'dgActivities
        '
        Me.dgActivities.AllowUserToAddRows = False
        Me.dgActivities.AllowUserToDeleteRows = False
        Me.dgActivities.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ActivityName, Me.ActivityType, Me.DaysOut, Me.EmailTemplateID, Me.CampaginName, Me.ActivityID, Me.Description, Me.AutomaticallySendEM, Me.Reminder, Me.StartTime, Me.eMailSubject, Me.UField1, Me.UField2, Me.UField3, Me.UField4, Me.UField5, Me.UField6, Me.UField7, Me.UField8, Me.UField9, Me.UField10})
        Me.dgActivities.ContextMenuStrip = Me.ContextMenuStrip1
        Me.dgActivities.Location = New System.Drawing.Point(8, 8)
        Me.dgActivities.MultiSelect = False
        Me.dgActivities.Name = "dgActivities"
        Me.dgActivities.ReadOnly = True
        Me.dgActivities.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgActivities.Size = New System.Drawing.Size(680, 350)
        '
        'ActivityName
        '
        Me.ActivityName.HeaderText = "Activity"
        Me.ActivityName.Name = "ActivityName"
        '
        'ActivityType
        '
        Me.ActivityType.HeaderText = "Type"
        Me.ActivityType.Name = "ActivityType"
        '
        'DaysOut
        '
        Me.DaysOut.HeaderText = "Days out"
        Me.DaysOut.Name = "DaysOut"
        '
        'EmailTemplateID
        '
        Me.EmailTemplateID.HeaderText = "Template"
        Me.EmailTemplateID.Name = "EmailTemplateID"
        Me.EmailTemplateID.Visible = False
        '
        'CampaginName
        '
        Me.CampaginName.HeaderText = "Campaign"
        Me.CampaginName.Name = "CampaginName"
        Me.CampaginName.Visible = False
        '
        'ActivityID
        '
        Me.ActivityID.HeaderText = "ID"
        Me.ActivityID.Name = "ActivityID"
        Me.ActivityID.Visible = False
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        '
        'AutomaticallySendEM
        '
        Me.AutomaticallySendEM.HeaderText = "Send at once"
        Me.AutomaticallySendEM.Name = "AutomaticallySendEM"
        '
        'Reminder
        '
        Me.Reminder.HeaderText = "Reminder"
        Me.Reminder.Name = "Reminder"
        '
        'StartTime
        '
        Me.StartTime.HeaderText = "Start time"
        Me.StartTime.Name = "StartTime"
        '
        'eMailSubject
        '
        Me.eMailSubject.HeaderText = "E-mail subject"
        Me.eMailSubject.Name = "eMailSubject"
        '
        'UField1
        '
        Me.UField1.HeaderText = "User field 1"
        Me.UField1.Name = "UField1"
        Me.UField1.Visible = False
        '
        'UField2
        '
        Me.UField2.HeaderText = "User field 2"
        Me.UField2.Name = "UField2"
        Me.UField2.Visible = False
        '
        'UField3
        '
        Me.UField3.HeaderText = "User field 3"
        Me.UField3.Name = "UField3"
        Me.UField3.Visible = False
        '
        'UField4
        '
        Me.UField4.HeaderText = "User field 4"
        Me.UField4.Name = "UField4"
        Me.UField4.Visible = False
        '
        'UField5
        '
        Me.UField5.HeaderText = "User field 5"
        Me.UField5.Name = "UField5"
        Me.UField5.Visible = False
        '
        'UField6
        '
        Me.UField6.HeaderText = "User field 6"
        Me.UField6.Name = "UField6"
        Me.UField6.Visible = False
        '
        'UField7
        '
        Me.UField7.HeaderText = "User field 7"
        Me.UField7.Name = "UField7"
        Me.UField7.Visible = False
        '
        'UField8
        '
        Me.UField8.HeaderText = "User field 8"
        Me.UField8.Name = "UField8"
        Me.UField8.Visible = False
        '
        'UField9
        '
        Me.UField9.HeaderText = "User field 9"
        Me.UField9.Name = "UField9"
        Me.UField9.Visible = False
        '
        'UField10
        '
        Me.UField10.HeaderText = "User field 10"
        Me.UField10.Name = "UField10"
        Me.UField10.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(8, 364)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.Text = "Add"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(89, 364)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.Text = "Edit"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(170, 364)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.Text = "Delete"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditActivityToolStripMenuItem, Me.DeleteActivtyToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'EditActivityToolStripMenuItem
        '
        Me.EditActivityToolStripMenuItem.Name = "EditActivityToolStripMenuItem"
        Me.EditActivityToolStripMenuItem.Text = "Edit Activity"
        '
        'DeleteActivtyToolStripMenuItem1
        '
        Me.DeleteActivtyToolStripMenuItem1.Name = "DeleteActivtyToolStripMenuItem1"
        Me.DeleteActivtyToolStripMenuItem1.Text = "Delete Activity"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.rbSMSAuto)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.tbCellNumber)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.cboCarrier)
        Me.GroupBox1.Controls.Add(Me.rbSMSManual)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.tbSMS)
        Me.GroupBox1.Controls.Add(Me.lblSMS)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 200)
        Me.GroupBox1.Text = "SMS message for each new lead"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "Send an SMS message"
        '
        'rbSMSAuto
        '
        Me.rbSMSAuto.AutoSize = True
        Me.rbSMSAuto.Location = New System.Drawing.Point(10, 45)
        Me.rbSMSAuto.Name = "rbSMSAuto"
        Me.rbSMSAuto.Text = "To this cell phone"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(30, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Cell number:"
        '
        'tbCellNumber
        '
        Me.tbCellNumber.Location = New System.Drawing.Point(130, 67)
        Me.tbCellNumber.Name = "tbCellNumber"
        Me.tbCellNumber.Size = New System.Drawing.Size(190, 20)
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(30, 97)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Carrier:"
        '
        'cboCarrier
        '
        Me.cboCarrier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCarrier.Items.AddRange(New Object() {"AT&T (txt.att.net)", "Verizon (vtext.com)", "T-Mobile (tmomail.net)", "Sprint (messaging.sprintpcs.com)", "US Cellular (email.uscc.net)", "Boost Mobile (sms.myboostmobile.com)", "Cricket (sms.cricketwireless.net)", "Virgin Mobile (vmobl.com)"})
        Me.cboCarrier.Location = New System.Drawing.Point(130, 94)
        Me.cboCarrier.Name = "cboCarrier"
        Me.cboCarrier.Size = New System.Drawing.Size(190, 21)
        '
        'rbSMSManual
        '
        Me.rbSMSManual.AutoSize = True
        Me.rbSMSManual.Location = New System.Drawing.Point(10, 122)
        Me.rbSMSManual.Name = "rbSMSManual"
        Me.rbSMSManual.Text = "To this SMS e-mail address"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(30, 149)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "SMS address:"
        '
        'tbSMS
        '
        Me.tbSMS.Location = New System.Drawing.Point(130, 146)
        Me.tbSMS.Name = "tbSMS"
        Me.tbSMS.Size = New System.Drawing.Size(190, 20)
        '
        'lblSMS
        '
        Me.lblSMS.AutoSize = True
        Me.lblSMS.Location = New System.Drawing.Point(10, 175)
        Me.lblSMS.Name = "lblSMS"
        Me.lblSMS.Text = "The message is sent as an e-mail to the SMS address."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbNoticeEM)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.tbEMNotice)
        Me.GroupBox2.Controls.Add(Me.cbAttachVcard)
        Me.GroupBox2.Location = New System.Drawing.Point(356, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 100)
        Me.GroupBox2.Text = "E-mail notice for each new lead"
        '
        'cbNoticeEM
        '
        Me.cbNoticeEM.AutoSize = True
        Me.cbNoticeEM.Location = New System.Drawing.Point(10, 20)
        Me.cbNoticeEM.Name = "cbNoticeEM"
        Me.cbNoticeEM.Text = "Send an e-mail notice"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Send to:"
        '
        'tbEMNotice
        '
        Me.tbEMNotice.Location = New System.Drawing.Point(80, 44)
        Me.tbEMNotice.Name = "tbEMNotice"
        Me.tbEMNotice.Size = New System.Drawing.Size(230, 20)
        '
        'cbAttachVcard
        '
        Me.cbAttachVcard.AutoSize = True
        Me.cbAttachVcard.Location = New System.Drawing.Point(10, 72)
        Me.cbAttachVcard.Name = "cbAttachVcard"
        Me.cbAttachVcard.Text = "Attach the new contact"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ckLinkDupes)
        Me.GroupBox3.Controls.Add(Me.ckDebug)
        Me.GroupBox3.Location = New System.Drawing.Point(356, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 92)
        Me.GroupBox3.Text = "Other"
        '
        'ckLinkDupes
        '
        Me.ckLinkDupes.AutoSize = True
        Me.ckLinkDupes.Location = New System.Drawing.Point(10, 20)
        Me.ckLinkDupes.Name = "ckLinkDupes"
        Me.ckLinkDupes.Text = "Link duplicate contacts (same e-mail address)"
        '
        'ckDebug
        '
        Me.ckDebug.AutoSize = True
        Me.ckDebug.Location = New System.Drawing.Point(10, 45)
        Me.ckDebug.Name = "ckDebug"
        Me.ckDebug.Text = "Write a debug log"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "First name:"
        '
        'TBFname
        '
        Me.TBFname.Location = New System.Drawing.Point(120, 8)
        Me.TBFname.Name = "TBFname"
        Me.TBFname.Size = New System.Drawing.Size(200, 20)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Middle initial:"
        '
        'TBMI
        '
        Me.TBMI.Location = New System.Drawing.Point(120, 35)
        Me.TBMI.Name = "TBMI"
        Me.TBMI.Size = New System.Drawing.Size(40, 20)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 65)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Last name:"
        '
        'TBLName
        '
        Me.TBLName.Location = New System.Drawing.Point(120, 62)
        Me.TBLName.Name = "TBLName"
        Me.TBLName.Size = New System.Drawing.Size(200, 20)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "E-mail:"
        '
        'TBEmail
        '
        Me.TBEmail.Location = New System.Drawing.Point(120, 89)
        Me.TBEmail.Name = "TBEmail"
        Me.TBEmail.Size = New System.Drawing.Size(200, 20)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 119)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "Registration code:"
        '
        'TBRegCode
        '
        Me.TBRegCode.Location = New System.Drawing.Point(120, 116)
        Me.TBRegCode.Name = "TBRegCode"
        Me.TBRegCode.Size = New System.Drawing.Size(200, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(120, 145)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.Text = "Register"
        '
        'tbTrialDaysLeft
        '
        Me.tbTrialDaysLeft.AutoSize = True
        Me.tbTrialDaysLeft.Location = New System.Drawing.Point(8, 185)
        Me.tbTrialDaysLeft.Name = "tbTrialDaysLeft"
        Me.tbTrialDaysLeft.Text = ""
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(8, 210)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(340, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(340, 80)
        Me.TextBox1.Text = "Enter your name and e-mail address as you gave them when you bought WebMail2Contact, and the registration code you received."
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Location = New System.Drawing.Point(8, 482)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Text = ""
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(566, 474)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.Text = "Cancel"
        '
        'fmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(720, 508)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "fmConfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WebMail2Contact Profiles"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FieldMappingsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebMail2ContactDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgActivities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabRegister.ResumeLayout(False)
        Me.TabRegister.PerformLayout()
        Me.TabSettings.ResumeLayout(False)
        Me.TabSettings.PerformLayout()
        Me.TabWorkFlow.ResumeLayout(False)
        Me.TabWorkFlow.PerformLayout()
        Me.tabFolders.ResumeLayout(False)
        Me.tabFolders.PerformLayout()
        Me.tabOtherFields.ResumeLayout(False)
        Me.tabOtherFields.PerformLayout()
        Me.tabMainFields.ResumeLayout(False)
        Me.tabMainFields.PerformLayout()
        Me.tabeMailSetup.ResumeLayout(False)
        Me.tabeMailSetup.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabeMailSetup As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabMainFields As System.Windows.Forms.TabPage
    Friend WithEvents tabOtherFields As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents FieldMappingsTableAdapter As WebMail2Contact.WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter
    Friend WithEvents lbContactStoreIDs As System.Windows.Forms.ListBox
    Friend WithEvents lbContactEntryIDs As System.Windows.Forms.ListBox
    Friend WithEvents FieldMappingsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents UserFieldName9TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName8TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName7TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName6TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName5TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName4TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName3TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName2TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldName1TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap0ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap9ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap8ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap7ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap6ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap5ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap4ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldName0TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromEmailTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lbeMailStoreIDs As System.Windows.Forms.ListBox
    Friend WithEvents lbeMailEntryIds As System.Windows.Forms.ListBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ProfileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lbContactNames As System.Windows.Forms.ListBox
    Friend WithEvents tabFolders As System.Windows.Forms.TabPage
    Friend WithEvents WebMail2ContactDataSet As WebMail2ContactDataSet
    Friend WithEvents FieldMappingsTableAdapter1 As WebMail2Contact.WebMail2ContactDataSetTableAdapters.FieldMappingsTableAdapter

    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents lblFromEmail As System.Windows.Forms.Label
    Friend WithEvents lblFromName As System.Windows.Forms.Label
    Friend WithEvents lblToEmail As System.Windows.Forms.Label
    Friend WithEvents lblToName As System.Windows.Forms.Label
    Friend WithEvents lblMainValue As System.Windows.Forms.Label
    Friend WithEvents lblMainEnds As System.Windows.Forms.Label
    Friend WithEvents lblEMail As System.Windows.Forms.Label
    Friend WithEvents lblAddress1 As System.Windows.Forms.Label
    Friend WithEvents lblAddress2 As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblZip As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblComments As System.Windows.Forms.Label
    Friend WithEvents lblUserText As System.Windows.Forms.Label
    Friend WithEvents lblUserEnds As System.Windows.Forms.Label
    Friend WithEvents lblUserMap As System.Windows.Forms.Label
    Friend WithEvents lblSubjectMap As System.Windows.Forms.Label
    Friend WithEvents lblCustomForm As System.Windows.Forms.Label

End Class
