Partial Class fmConfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents tbTrialDaysLeft As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents ckDebug As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PDEOSText As System.Windows.Forms.Label
    Friend WithEvents CommentsEOSTextTextBox As System.Windows.Forms.TextBox

    Friend WithEvents PhoneEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Address1EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMailAttribEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameEOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentsAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PhoneAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZipAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StateAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CityAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Address2AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Address1AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EMailAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NameAttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentsTextBox1 As System.Windows.Forms.TextBox

    Friend WithEvents PhoneTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Address2TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Address1TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CKSplitName As System.Windows.Forms.CheckBox
    Friend WithEvents Name2EOSTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Name2AttribComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NameTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents TabWorkFlow As System.Windows.Forms.TabPage
    Friend WithEvents dgActivities As DataGridView
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnEdit As Button
    Friend WithEvents btnAdd As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents EditActivityToolStripMenuItem As ToolStripMenuItem
End Class
