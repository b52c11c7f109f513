<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to whatever control is currently in the field, so
    ''' assigning a new instance moves those handlers from the old control to the new one. Friend
    ''' lets any code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents ToEmailNameAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToEmailNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToEmailAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ToEmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromEmailNameAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FromEmailNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromEmailAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SubjectAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FilterBodyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FilterBodyAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here has no effect on layout, tab order or stacking. Windows Forms takes
    ''' those from each control's properties and from the order controls are added to their
    ''' container.
    ''' </summary>
    Friend WithEvents UserFieldOutlookMap5AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap4AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap3AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap2AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap1AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap6AttribComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These ten text boxes use the digits 0 to 9, the same digits as the ten AttribComboBox fields
    ''' above. Code that walks the slots by digit must run from 0 through 9 to reach every pair.
    ''' </summary>
    Friend WithEvents UserFieldOutlookMap0EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap9EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap8EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap7EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap6EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap5EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap4EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap3EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap2EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap1EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserFieldOutlookMap0AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap9AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap8AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UserFieldOutlookMap7AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ODEOSText As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is selected, so test for that
    ''' before using a selection.
    ''' </summary>
    Friend WithEvents lbeMailNames As System.Windows.Forms.ListBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each tree owns its own node collection. A TreeNode can sit in only one tree at a time, so
    ''' adding a node that is already in one tree to the other throws ArgumentException unless it is
    ''' removed or cloned first.
    ''' </summary>
    Friend WithEvents TreeeMailFolderList As System.Windows.Forms.TreeView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TreeFolderList As System.Windows.Forms.TreeView
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeekToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A HelpProvider adds help properties, such as a help string, to other controls on the form
    ''' and shows them when the user presses F1 on that control.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents TabRegister As System.Windows.Forms.TabPage
    Friend WithEvents TBMI As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TBRegCode As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TBEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TBLName As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TBFname As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button


    Friend WithEvents DeleteActivtyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' DataGridView lookups such as Cells("...") match a column's Name property, not the field
    ''' name. Where the two differ, index by the column object or its Index.
    ''' </summary>
    Friend WithEvents ActivityName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActivityType As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Text cells on the new row hold Nothing until edited, just as the check box cells do. Convert
    ''' them before any numeric or date use.
    ''' </summary>
    Friend WithEvents DaysOut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailTemplateID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CampaginName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActivityID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box column cell can hold Nothing or DBNull instead of a Boolean, notably on a new
    ''' row, so convert its Value before testing it.
    ''' </summary>
    Friend WithEvents AutomaticallySendEM As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Reminder As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents eMailSubject As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These columns are numbered 1 to 10, while the user-field controls are numbered 0 to 9. The
    ''' same digit therefore does not name the same position in both sets: UField1 is the first
    ''' column, while slot 1 is the second slot.
    ''' </summary>
    Friend WithEvents UField1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UField10 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A ToolStripButton raises Click only while it is both Enabled and visible.
    ''' </summary>
    Friend WithEvents ToolStripButtonClone As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Checked reports only True or False. CheckState gains a third, indeterminate value only when
    ''' ThreeState is True.
    ''' </summary>
    Friend WithEvents ckEnabledProfile As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Windows Forms unchecks a radio button only when a sibling in the same parent container is
    ''' checked. These three stay mutually exclusive only while they share one parent.
    ''' </summary>
    Friend WithEvents rbBusiness As System.Windows.Forms.RadioButton
    Friend WithEvents rbHome As System.Windows.Forms.RadioButton
    Friend WithEvents rbOther As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Hiding a text box neither clears its Text nor detaches any data binding, so a hidden box can
    ''' still carry a value that code reads and writes.
    ''' </summary>
    Friend WithEvents tbAddresType_hidden As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A panel's children move, hide and disable together with it, so setting Visible or Enabled on
    ''' the panel affects every control inside.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Controls on a TabPage stay reachable and keep their values while another page is selected.
    ''' </summary>
    Friend WithEvents TabSettings As System.Windows.Forms.TabPage
    Friend WithEvents UseSenderEmailCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' SelectedIndex is -1 until an item is chosen, and SelectedItem is Nothing then.
    ''' </summary>
    Friend WithEvents cboCustomForms As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbNoticeEM As System.Windows.Forms.CheckBox
    Friend WithEvents cbAttachVcard As System.Windows.Forms.CheckBox
    Friend WithEvents tbEMNotice As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents tbSMS As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' The SMS pair follows the same rule: they exclude each other only while they share a parent
    ''' container.
    ''' </summary>
    Friend WithEvents rbSMSAuto As System.Windows.Forms.RadioButton
    Friend WithEvents rbSMSManual As System.Windows.Forms.RadioButton
    Friend WithEvents lblSMS As System.Windows.Forms.Label
    Friend WithEvents tbCellNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unless DropDownStyle is DropDownList, the user can type text that matches no entry in Items.
    ''' Text can then hold that value while SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents cboCarrier As System.Windows.Forms.ComboBox
    Friend WithEvents SubjectMappedToComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The same rule holds here: with an editable style, Text and SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Setting Checked in code raises CheckedChanged just as a click does, so handlers run during
    ''' loading as well as on user input.
    ''' </summary>
    Friend WithEvents ckLinkDupes As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A label's Text can be changed at run time to show a message. AutoSize decides whether the
    ''' label grows to fit longer text or cuts it off.
    ''' </summary>
    Friend WithEvents lblFolderMsg As System.Windows.Forms.Label

    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until assigned. Reading Length or an
    ''' element before then throws NullReferenceException.
    ''' </summary>
    Friend CustomForms() As CustomFormType

End Class
