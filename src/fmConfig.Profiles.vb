Imports Outlook = Microsoft.Office.Interop.Outlook
Imports AddinExpress.MSO

Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    Private FormLoading As Boolean = True
    Friend IsDirty As Boolean = False
    Friend TreeLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on explicit disposal, never from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on both paths, including finalization.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Fills the profiles and, while PleaseWait shows, the folder trees; then the categories, the
    ''' custom contact forms, the settings that GetRegData reads and the registration tab. A new
    ''' profile starts active, with Business addresses, no Yes/No column left empty (LoadVars reads
    ''' them without a null check) and empty folder IDs (LoadTree compares them as text).
    ''' </summary>
    Private Sub fmConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Cats As String
        Dim Item As Object
        Dim i As Integer
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.fmConfig_Load", True)
3:          With Me.WebMail2ContactDataSet.FieldMappings.Columns
                .Item("ActiveProfile").DefaultValue = True
                .Item("UseSenderEmail").DefaultValue = False
                .Item("SplitName").DefaultValue = False
                .Item("SMS").DefaultValue = False
                .Item("AttachVCard").DefaultValue = False
                .Item("AddressType").DefaultValue = "B"
                For Each Col As String In New String() {"ContactFolderName", "ContactFolderEntryID", "ContactFolderStoreID", "eMailFolderName", "eMailFolderEntryID", "eMailFolderStoreID"}
                    .Item(Col).DefaultValue = ""
                Next
            End With
4:          PleaseWait.Show()
5:          Me.FieldMappingsTableAdapter.Fill(Me.WebMail2ContactDataSet.FieldMappings)
6:          If Not TreeLoaded And FieldMappingsBindingSource1.Count > 0 Then LoadTree()
7:          PleaseWait.Hide()
8:          Cats = GetListofCats(Split(gOutlook.Version, ".")(0))
9:          If Cats <> "" Then cboCategory.Items.AddRange(Split(Cats, "; "))
            ' The custom forms are the IPM.Contact.X classes of the contacts in the default
            ' Contacts folder.
10:         cboCustomForms.Items.Add("Normal Contact")
11:         For Each Item In gOutlook.GetNamespace("MAPI").GetDefaultFolder(Outlook.OlDefaultFolders.olFolderContacts).Items
12:             If UCase(Item.MessageClass) Like "IPM.CONTACT.?*" AndAlso Not cboCustomForms.Items.Contains(Mid(Item.MessageClass, 13)) Then cboCustomForms.Items.Add(Mid(Item.MessageClass, 13))
13:         Next
14:         ReDim CustomForms(cboCustomForms.Items.Count - 1)
15:         For i = 0 To UBound(CustomForms)
16:             CustomForms(i).Friendly = cboCustomForms.Items(i)
17:             CustomForms(i).MC = IIf(i = 0, "IPM.Contact", "IPM.Contact." & cboCustomForms.Items(i))
18:         Next
19:         GetRegData()
20:         CheckBox1.Checked = SMSSend
21:         rbSMSManual.Checked = SMSCustom
22:         rbSMSAuto.Checked = Not SMSCustom
23:         tbCellNumber.Text = SMSNumber
24:         cboCarrier.SelectedItem = SMSCarrier
25:         tbSMS.Text = SMSEMAddress
26:         cbNoticeEM.Checked = EMNotice
27:         tbEMNotice.Text = EMNoticeAddress
28:         cbAttachVcard.Checked = EMAttachVC
29:         ckLinkDupes.Checked = (LinkDupesFlag = "1")
30:         ckDebug.Checked = InDebugMode
31:         TBFname.Text = RegFname
32:         TBMI.Text = RegMI
33:         TBLName.Text = RegLname
34:         TBEmail.Text = RegeMail
35:         TBRegCode.Text = RegCode
36:         ShowTrialDays()
37:     Catch ex As Exception
38:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
39:     End Try
    End Sub

    Private Sub ShowTrialDays()
        tbTrialDaysLeft.Text = IIf(SWRegistered, "Registered", IIf(SWExpired, "The trial has ended.", "Trial days left: " & TrialDaysLeft))
        lblVersion.Text = "Version " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
    End Sub

    Private Sub TabRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabRegister.Click
        ShowTrialDays()
    End Sub

    ''' <summary>
    ''' Writes the SMS, notice, duplicate-link and debug settings back where GetRegData reads them,
    ''' then reads them in again. With "To this cell phone" the SMS address is the cell number's
    ''' digits at the carrier's gateway: "(555) 123-4567" with "Verizon (vtext.com)" gives
    ''' "5551234567@vtext.com".
    ''' </summary>
    Private Sub SaveSettings()
        If rbSMSAuto.Checked And cboCarrier.SelectedIndex >= 0 Then
            tbSMS.Text = System.Text.RegularExpressions.Regex.Replace(tbCellNumber.Text, "\D", "") & "@" & Split(Split(cboCarrier.Text, "(")(1), ")")(0)
        End If
        My.Computer.Registry.SetValue(RegistrySettingsKey, "SMSSend", IIf(CheckBox1.Checked, 1, 0))
        My.Computer.Registry.SetValue(RegistrySettingsKey, "SMSCustom", IIf(rbSMSManual.Checked, 1, 0))
        My.Computer.Registry.SetValue(RegistrySettingsKey, "SMSCarrier", cboCarrier.Text)
        My.Computer.Registry.SetValue(RegistrySettingsKey, "SMSEMAddress", tbSMS.Text)
        My.Computer.Registry.SetValue(RegistryRegKey, "SMSNumber", tbCellNumber.Text)
        My.Computer.Registry.SetValue(RegistrySettingsKey, "EMNotice", IIf(cbNoticeEM.Checked, 1, 0))
        My.Computer.Registry.SetValue(RegistrySettingsKey, "EMNoticeAddress", tbEMNotice.Text)
        My.Computer.Registry.SetValue(RegistrySettingsKey, "EMNoticeVcard", IIf(cbAttachVcard.Checked, "1", "0"))
        My.Computer.Registry.SetValue(RegistrySettingsKey, "LinkDupes", IIf(ckLinkDupes.Checked, "1", "0"))
        My.Computer.Registry.SetValue(RegistrySettingsKey, "DebugMode", IIf(ckDebug.Checked, "1", "0"))
        LinkDupesFlag = IIf(ckLinkDupes.Checked, "1", "0")
        GetRegData()
    End Sub

    ''' <summary>
    ''' While a new profile is not saved yet, the buttons that leave it are hidden.
    ''' </summary>
    Private Sub ShowNextPrev(ByVal ShowThem As Boolean)
        BindingNavigatorMoveFirstItem1.Visible = ShowThem
        BindingNavigatorMovePreviousItem1.Visible = ShowThem
        BindingNavigatorMoveNextItem1.Visible = ShowThem
        BindingNavigatorMoveLastItem1.Visible = ShowThem
        BindingNavigatorPositionItem1.Visible = ShowThem
    End Sub

    ''' <summary>
    ''' Shows the form's message and returns True when NewName cannot name a profile: it is empty,
    ''' or a profile other than OldName has it already (names compare without case).
    ''' </summary>
    Private Function ProfileNameRefused(ByVal NewName As String, ByVal OldName As String) As Boolean
        If Trim(NewName) = "" Then
            MsgBox("Please enter a name for the profile.", MsgBoxStyle.Exclamation)
        ElseIf StrComp(Trim(NewName), OldName, CompareMethod.Text) <> 0 AndAlso Me.WebMail2ContactDataSet.FieldMappings.FindByProfileName(Trim(NewName)) IsNot Nothing Then
            MsgBox("A profile named """ & Trim(NewName) & """ already exists.", MsgBoxStyle.Exclamation)
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Asks frmProfileName for a new profile's name (gProfileName); "" when cancelled or refused.
    ''' </summary>
    Private Function AskProfileName() As String
        Dim f As New frmProfileName
        If f.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso Not ProfileNameRefused(gProfileName, "") Then Return Trim(gProfileName)
        Return ""
    End Function

    ''' <summary>
    ''' Moves to the first profile whose name starts with Name, or equals it when Exact, ignoring
    ''' case.
    ''' </summary>
    Private Sub SeekProfile(ByVal Name As String, ByVal Exact As Boolean)
        Dim i As Integer
        Dim ThisName As String
        For i = 0 To FieldMappingsBindingSource1.Count - 1
            ThisName = FieldMappingsBindingSource1(i)("ProfileName").ToString
            If String.Equals(IIf(Exact, ThisName, Microsoft.VisualBasic.Left(ThisName, Len(Name))), Name, StringComparison.OrdinalIgnoreCase) Then
                FieldMappingsBindingSource1.Position = i
                Exit Sub
            End If
        Next
    End Sub

    Private Sub BindingNavigatorAddNewItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem1.Click
        Dim NewName As String
        Dim NewRow As Object
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.BindingNavigatorAddNewItem1_Click", True)
3:          NewName = AskProfileName()
4:          If NewName <> "" Then
5:              CommitFocusedValue()
6:              NewRow = FieldMappingsBindingSource1.AddNew()
7:              NewRow("ProfileName") = NewName
8:              FieldMappingsBindingSource1.EndEdit()
9:              FieldMappingsBindingSource1.Position = FieldMappingsBindingSource1.IndexOf(NewRow)
10:         End If
11:     Catch ex As Exception
12:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
13:     End Try
    End Sub

    ''' <summary>
    ''' The deletion is saved at once, with any other change.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem1.Click
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.BindingNavigatorDeleteItem1_Click", True)
3:          If FieldMappingsBindingSource1.Count > 0 AndAlso MsgBox("Delete the profile """ & ProfileNameTextBox.Text & """?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
4:              FieldMappingsBindingSource1.RemoveCurrent()
5:              FieldMappingsBindingNavigatorSaveItem_Click(sender, e)
6:          End If
7:      Catch ex As Exception
8:          WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
9:      End Try
    End Sub

    ''' <summary>
    ''' CloneRecord copies the saved row, so the current profile is saved first; the data set is
    ''' then filled again and shows the copy.
    ''' </summary>
    Private Sub ToolStripButtonClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClone.Click
        Dim NewName As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.ToolStripButtonClone_Click", True)
3:          FieldMappingsBindingNavigatorSaveItem_Click(sender, e)
4:          If FieldMappingsBindingSource1.Count > 0 AndAlso Not Me.WebMail2ContactDataSet.HasChanges() Then
5:              NewName = AskProfileName()
6:              If NewName <> "" Then
7:                  CloneRecord(NewName, ProfileNameTextBox.Text)
8:                  Me.FieldMappingsTableAdapter.Fill(Me.WebMail2ContactDataSet.FieldMappings)
9:                  SeekProfile(NewName, True)
10:                 LoadVars()
11:             End If
12:         End If
13:     Catch ex As Exception
14:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
15:     End Try
    End Sub

    ''' <summary>
    ''' A toolbar click leaves the focus where it is, so the value being typed is committed first.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem1.Click, BindingNavigatorMovePreviousItem1.Click
        CommitFocusedValue()
        If sender Is BindingNavigatorMoveNextItem1 Then FieldMappingsBindingSource1.MoveNext() Else FieldMappingsBindingSource1.MovePrevious()
    End Sub

    ''' <summary>
    ''' Writes what every bound control shows into the current profile: the value being typed in the
    ''' focused control (Validate does that on .NET, Mono's ContainerControl.Validate does nothing)
    ''' and the values the form's code put into the other controls. An empty box leaves a Null value
    ''' Null. A profile name being typed is checked as on leaving its box.
    ''' </summary>
    Private Sub CommitFocusedValue()
        If Me.ActiveControl Is ProfileNameTextBox Then ProfileNameTextBox_Leave(ProfileNameTextBox, EventArgs.Empty)
        Me.Validate()
        If FieldMappingsBindingSource1.Current Is Nothing Then Exit Sub
        For Each b As Binding In FieldMappingsBindingSource1.CurrencyManager.Bindings
            If Not (IsDBNull(FieldMappingsBindingSource1.Current(b.BindingMemberInfo.BindingField)) AndAlso CStr(CallByName(b.Control, b.PropertyName, CallType.Get)) = "") Then b.WriteValue()
        Next
    End Sub

    Private Sub SeekToolStripTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeekToolStripTextBox1.TextChanged
        If SeekToolStripTextBox1.Text <> "" Then SeekProfile(SeekToolStripTextBox1.Text, False)
    End Sub

    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        SeekToolStripTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Runs the saved profile on the e-mail selected in Outlook: ProcessIt's test shows the contact
    ''' it would make, unsaved.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.ToolStripButton1_Click", True)
3:          FieldMappingsBindingNavigatorSaveItem_Click(sender, e)
4:          If gOutlook.ActiveExplorer.Selection.Count = 0 Then
5:              MsgBox("Select an e-mail in Outlook to test this profile on.", MsgBoxStyle.Information)
6:          ElseIf Not ProcessIt(gOutlook.ActiveExplorer.Selection.Item(1), True, ProfileNameTextBox.Text, True) Then
7:              MsgBox("The selected e-mail does not match the profile """ & ProfileNameTextBox.Text & """.", MsgBoxStyle.Information)
8:          End If
9:      Catch ex As Exception
10:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
11:     End Try
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        FieldMappingsBindingNavigatorSaveItem_Click(sender, e)
        If Not Me.WebMail2ContactDataSet.HasChanges() Then Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refuses an empty name, or the name of another profile, by putting the saved name back.
    ''' </summary>
    Private Sub ProfileNameTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProfileNameTextBox.Leave
        If FieldMappingsBindingSource1.Current IsNot Nothing AndAlso ProfileNameRefused(ProfileNameTextBox.Text, FieldMappingsBindingSource1.Current("ProfileName").ToString) Then
            ProfileNameTextBox.Text = FieldMappingsBindingSource1.Current("ProfileName").ToString
        End If
    End Sub

    Private Sub ProfileNameTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProfileNameTextBox.TextChanged
        Me.IsDirty = True
    End Sub

    ''' <summary>
    ''' ProcessIt skips a profile whose folders are not found, so switching one on without them is
    ''' pointed out.
    ''' </summary>
    Private Sub ckEnabledProfile_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckEnabledProfile.CheckedChanged
        If ckEnabledProfile.Checked And ckEnabledProfile.Focused And (TreeFolderList.SelectedNode Is Nothing Or TreeeMailFolderList.SelectedNode Is Nothing) Then
            MsgBox("Choose the contact and e-mail folders on the Folders tab: the profile is not run until both are chosen.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Duplicates are looked for in the folders GetContactFolders lists, so that list is brought up
    ''' to date when linking is switched on.
    ''' </summary>
    Private Sub ckLinkDupes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ckLinkDupes.CheckedChanged
        If ckLinkDupes.Checked And Not FormLoading Then GetContactFolders()
    End Sub

    ''' <summary>
    ''' The hidden box holds AddressType ("B", "H" or "O"); the radio buttons show it and set it.
    ''' </summary>
    Private Sub tbAddresType_hidden_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbAddresType_hidden.TextChanged
        Select Case tbAddresType_hidden.Text
            Case "H"
                rbHome.Checked = True
            Case "O"
                rbOther.Checked = True
            Case Else
                rbBusiness.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' The letter goes into the profile as well: Mono does not write a hidden control's binding back.
    ''' </summary>
    Private Sub rbBusiness_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbBusiness.CheckedChanged, rbBusiness.Click, rbHome.Click, rbOther.Click
        If sender.Checked And FieldMappingsBindingSource1.Current IsNot Nothing Then
            tbAddresType_hidden.Text = Microsoft.VisualBasic.Left(sender.Text, 1)
            FieldMappingsBindingSource1.Current("AddressType") = tbAddresType_hidden.Text
        End If
    End Sub

    ''' <summary>
    ''' Each refresh button reads one tree again from Outlook; its name and ID lists start empty.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.Button2_Click", True)
3:          PleaseWait.Show()
4:          TreeLoaded = False
5:          If sender Is Button2 Then
6:              lbContactEntryIDs.Items.Clear()
7:              lbContactStoreIDs.Items.Clear()
8:              lbContactNames.Items.Clear()
9:              LoadTree("Contact")
10:         Else
11:             lbeMailEntryIds.Items.Clear()
12:             lbeMailStoreIDs.Items.Clear()
13:             lbeMailNames.Items.Clear()
14:             LoadTree("Email")
15:         End If
16:         PleaseWait.Hide()
17:     Catch ex As Exception
18:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
19:     End Try
    End Sub

    ''' <summary>
    ''' Reloads the activities when their tab is chosen. The tab page's Enter would do it on every
    ''' focus change inside the page under Mono, and each reload selects the first row again.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is TabWorkFlow Then LoadActivities(ProfileNameTextBox.Text)
    End Sub

    ''' <summary>
    ''' Registers with the name, e-mail address and code typed on the Register tab.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.Button1_Click", True)
3:          If ValidateRegistration(TBFname.Text, TBMI.Text, TBLName.Text, TBEmail.Text, TBRegCode.Text, True) Then
4:              tbTrialDaysLeft.Text = "Registered"
5:              MsgBox("Thank you for registering WebMail2Contact.", MsgBoxStyle.Information)
6:          Else
7:              MsgBox("The registration code does not match the name and e-mail address. Please check them and try again.", MsgBoxStyle.Exclamation)
8:          End If
9:      Catch ex As Exception
10:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
11:     End Try
    End Sub

End Class
