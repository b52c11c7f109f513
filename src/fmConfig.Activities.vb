' Manages one configuration form's profile navigation, its name-split controls and the
' per-campaign activity list kept in the ActivityDefinitions table. Moving to another profile in
' FieldMappingsBindingSource1 refreshes the tree and reloads dgActivities for the campaign named
' in ProfileNameTextBox. Adding and editing go through a frmWorkFlowActivity dialog, after which
' the Act* values held outside these methods are written by InsertActivity or UpdateActivity.
' Deleting goes through DeleteActivity, and LoadActivities runs after each save or delete so the
' grid matches the table again. Each data call opens its own OleDb connection from the settings
' string and returns the affected row count, which callers treat as failure when it is 0.
Imports System.Data.OleDb
Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs while the binding source builds a new mapping row, and passes False to ShowNextPrev
    ''' before that row becomes current.
    ''' </summary>
    Private Sub FieldMappingsBindingSource1_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles FieldMappingsBindingSource1.AddingNew
        ShowNextPrev(False)
    End Sub
    ''' <summary>
    ''' Any change of current record sets IsDirty, including plain navigation between profiles, not
    ''' only edits to field values.
    ''' </summary>
    Private Sub FieldMappingsBindingSource1_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldMappingsBindingSource1.CurrentChanged
        Me.IsDirty = True
    End Sub
    Private Sub FieldMappingsBindingSource1_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldMappingsBindingSource1.CurrentItemChanged
    End Sub
    ''' <summary>
    ''' Errors here are written to the log rather than shown, so a failed reload leaves the grid as
    ''' it was without telling the user.
    ''' </summary>
    Private Sub FieldMappingsBindingSource1_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldMappingsBindingSource1.PositionChanged
1:
        Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.FieldMappingsBindingSource1_PositionChanged", True)

3:
            ' Reloads the tree and the activity grid whenever the current record moves, so the
            ' grid shows the campaign now named in ProfileNameTextBox. There is nothing to mark in
            ' the trees while no profile is current (an empty table, or InitializeComponent).
            If FieldMappingsBindingSource1.Current Is Nothing Then Exit Sub
            ' Mono raises this before the bindings show the new profile: they show it first, so that
            ' a control validated below writes into this profile what is its own.
            For Each b As Binding In FieldMappingsBindingSource1.CurrencyManager.Bindings
                b.ReadValue()
            Next
            ' A tree just read from Outlook is then replayed too, which marks the profile's folders.
            If Not TreeLoaded Then LoadTree("")
            If TreeLoaded Then LoadTree("")
            ' The grid is refilled after the tree, so both reflect the same profile once the
            ' bindings have been read above.
            LoadActivities(ProfileNameTextBox.Text)

4:
        Catch ex As Exception
5:          WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

6:
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the second-name controls in step with the checkbox whenever the user or a binding
    ''' changes it.
    ''' </summary>
    Private Sub CKSplitName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKSplitName.CheckedChanged
1:
        Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.CKSplitName_CheckedChanged", True)

3:
            EnableDiableLN()

4:
        Catch ex As Exception
5:          WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

6:
        End Try
    End Sub
    ''' <summary>
    ''' Enables the second-name text box, attribute combo and end text box only when the name is
    ''' split, and relabels the first name field to match. With CKSplitName unchecked, all three are
    ''' disabled and the label reads "Name:". It is called from both the checkbox handler and
    ''' fmConfig_Shown, so the controls also match a value that binding set before the form
    ''' appeared.
    ''' </summary>
    Private Sub EnableDiableLN()
1:
        Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.EnableDiableLN", True)

3:          If CKSplitName.Checked Then
4:              NameTextBox2.Enabled = True

5:              Name2AttribComboBox.Enabled = True

6:              Name2EOSTextTextBox.Enabled = True

7:              lblName.Text = "First Name:"

8:
            Else
9:              NameTextBox2.Enabled = False

10:             Name2AttribComboBox.Enabled = False

11:             Name2EOSTextTextBox.Enabled = False

12:             lblName.Text = "Name:"

13:
            End If

14:
        Catch ex As Exception
15:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

16:
        End Try
    End Sub

    ''' <summary>
    ''' Brings the name controls in line with the bound checkbox value once the form is visible.
    ''' FormLoading is cleared only at the end, after that adjustment.
    ''' </summary>
    Private Sub fmConfig_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
1:
        Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.fmConfig_Shown", True)

3:
            EnableDiableLN()
36:
            FormLoading = False

4:
        Catch ex As Exception
5:          WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

6:
        End Try
    End Sub

    ''' <summary>
    ''' The end text box is shown only for the "Specific Text" choice, because only that choice
    ''' needs literal text typed in. PDEOSText's visibility is then recomputed by
    ''' OnePrimEOSTextVisible, so it follows this combo as well.
    ''' </summary>
    Private Sub Name2AttribComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Name2AttribComboBox.SelectedIndexChanged
1:
        Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.Name2AttribComboBox_SelectedIndexChanged", True)

3:          If Name2AttribComboBox.Text = "Specific Text" Then
4:              Name2EOSTextTextBox.Visible = True

5:
            Else
6:              Name2EOSTextTextBox.Visible = False

7:
            End If

8:          PDEOSText.Visible = OnePrimEOSTextVisible()

9:
        Catch ex As Exception
10:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

11:
        End Try
    End Sub

    ''' <summary>
    ''' Typing into a field whose attribute combo has nothing selected picks the first attribute by
    ''' default. For example, typing "A" while SelectedIndex is -1 sets it to 0, while an existing
    ''' choice such as 2 is left alone. And evaluates both sides, which is harmless here because
    ''' both are plain property reads.
    ''' </summary>
    Private Sub NameTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTextBox1.TextChanged
        If NameTextBox1.Text.Length > 0 And NameAttribComboBox.SelectedIndex < 0 Then
            NameAttribComboBox.SelectedIndex = 0
        End If
    End Sub
    Private Sub Address2TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address2TextBox1.TextChanged
        If Address2TextBox1.Text.Length > 0 And Address1AttribComboBox.SelectedIndex < 0 Then
            Address1AttribComboBox.SelectedIndex = 0
        End If
    End Sub
    Private Sub CityTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CityTextBox1.TextChanged
        If CityTextBox1.Text.Length > 0 And CityAttribComboBox.SelectedIndex < 0 Then
            CityAttribComboBox.SelectedIndex = 0
        End If
    End Sub
    Private Sub NameTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameTextBox2.TextChanged
        If NameTextBox2.Text.Length > 0 And Name2AttribComboBox.SelectedIndex < 0 Then
            Name2AttribComboBox.SelectedIndex = 0
        End If
    End Sub
    Private Sub Address1TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address1TextBox1.TextChanged
        If Address1TextBox1.Text.Length > 0 And Address1AttribComboBox.SelectedIndex < 0 Then
            Address1AttribComboBox.SelectedIndex = 0
        End If
    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblName.Click

    End Sub

    ''' <summary>
    ''' Returns the Outlook category names for the version olVer as one string, or "" when
    ''' MasterList is absent, the version is not handled, or anything throws. The registry key under
    ''' HKEY_CURRENT_USER must hold a MasterList value for every version, including 12, which
    ''' otherwise reads its names from Outlook itself.
    ''' </summary>
    Public Function GetListofCats(ByVal olVer As String) As String
        Dim regPath As String

        Dim regKey As Microsoft.Win32.RegistryKey
        Dim regSubKey As Microsoft.Win32.RegistryKey
        Dim valueBytes() As Byte

        Dim catList As String
        Dim tempChars() As Char
        ' get value data into byte array
        Dim ascii As System.Text.Encoding 'Fully expanded version of System.Text.Encoding.ASCII
        Dim unicode As System.Text.Encoding
        Dim tempBytes() As Byte
        Dim asciiBytes() As Byte

1:
        Try
2:          WriteLogFile("Entered Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

3:          Debug.Print("Entered Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name)

4:          regPath = "Software\Microsoft\Office\" & olVer & ".0\Outlook\Categories\"     'Office 12 is the 2007 version

5:          regKey = Microsoft.Win32.Registry.CurrentUser

6:          regSubKey = regKey.OpenSubKey(regPath)

7:          If regSubKey Is Nothing Then
8:              regKey.CreateSubKey(regPath)

9:              regSubKey = regKey.OpenSubKey(regPath, True)

10:             regSubKey.SetValue("MasterList", Nothing)

11:
            End If

12:         catList = "Unknown"

13:         valueBytes = Nothing

14:         valueBytes = regSubKey.GetValue("MasterList")

15:         regSubKey.Close()

16:         regKey.Close()

17:         If valueBytes Is Nothing Then
18:             Return ""
            End If

20:         If olVer = "12" Then
21:
22:
                ' The namespace comes from gOutlook, so this branch needs that Outlook application
                ' object to exist before the call.
                Dim oNS As Outlook.NameSpace
                Dim Item As Object

                oNS = gOutlook.GetNamespace("MAPI")

23:             For Each Item In CObj(oNS).categories

24:                 If catList = "Unknown" Then
25:                     catList = Item.name

26:
                    Else
27:                     catList = catList & "; " & Item.name

28:
                    End If

29:
                Next
                ' Names are joined with "; ". Two categories A and B give "A; B". With no
                ' categories, the "Unknown" seed set earlier is returned unchanged.
                Return catList

30:
            ElseIf olVer = "11" OrElse olVer = "10" Then
31:             ascii = System.Text.Encoding.ASCII
32:             unicode = System.Text.Encoding.Unicode

33:
34:             tempBytes = CType(valueBytes.Clone(), Byte())

35:             asciiBytes = System.Text.Encoding.Convert(unicode, ascii, tempBytes)


36:             ReDim tempChars(ascii.GetCharCount(asciiBytes, 0, asciiBytes.Length) - 1)
37:             ascii.GetChars(asciiBytes, 0, asciiBytes.Length, tempChars, 0)

38:             catList = New String(tempChars)

39:             If catList.Substring(catList.Length - 2, 1) = ";" Then
                    catList = catList.Substring(0, catList.Length - 2)
                End If

40:             Return catList

            ElseIf olVer = "9" Then
42:             Return catList
            End If
44:
        Catch ex As Exception
45:         WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)

46:
        End Try

47:
        Return ""
    End Function

    ''' <summary>
    ''' Opens a fresh activity dialog with ActEdit set False, the edit path setting it True. Unless
    ''' the dialog is cancelled, the Act* values are inserted for the current campaign. The grid is
    ''' reloaded even when the insert reports 0 rows.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
1:
        Try
2:          WriteLogFile("Entered Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
3:          ActEdit = False

4:
            ' A new dialog per click means no values linger from an earlier add or edit.
            Dim frmWorkFlowAct As New frmWorkFlowActivity

5:          frmWorkFlowAct.ShowDialog()
6:          If frmWorkFlowAct.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
7:              MsgBox("Cancel selected")

8:
            Else
9:              If InsertActivity(ProfileNameTextBox.Text, ActName, ActType, ActDaysOut, ActComments, ActEmTemplateID, ActStartTime, ActEMSubject) = 0 Then MsgBox("The activity was not added", MsgBoxStyle.Critical)

10:             LoadActivities(ProfileNameTextBox.Text)

11:
            End If

12:
        Catch ex As Exception
13:         MsgBox("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl)

14:
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected grid row into the dialog's controls before showing it, then writes the
    ''' result back to the same ActivityID. It needs a selected row: without one,
    ''' SelectedRows.Item(0) throws and the catch shows the message box. Cells are read by column
    ''' name, so the grid's column names must match the ones used here.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, EditActivityToolStripMenuItem.Click
1:
        Try
2:          WriteLogFile("Entered Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

3:          ActEdit = True

4:
            Dim frmWorkFlowAct As New frmWorkFlowActivity

5:          frmWorkFlowAct.tbActName.Text = Me.dgActivities.SelectedRows.Item(0).Cells("ActivityName").Value


6:          Select Case Me.dgActivities.SelectedRows.Item(0).Cells("ActivityType").Value
                ' These texts are the ones LoadActivities writes into the ActivityType column. A
                ' blank type matches no case and leaves every radio button unchecked.
                Case "Appointment"
7:                  frmWorkFlowAct.rbAppt.Checked = True

8:
                Case "Task"
9:                  frmWorkFlowAct.rbTask.Checked = True

10:
                Case "Email"
11:                 frmWorkFlowAct.rbEmail.Checked = True

12:
            End Select

13:         frmWorkFlowAct.tbDaysOut.Value = Me.dgActivities.SelectedRows.Item(0).Cells("DaysOut").Value

14:         frmWorkFlowAct.tbComments.Text = Me.dgActivities.SelectedRows.Item(0).Cells("Description").Value

15:         If frmWorkFlowAct.rbEmail.Checked Then
16:
                ' The loop walks BindingTemplates from the first item, comparing each TemplateID
                ' with the row's EmailTemplateID, selects the matching name and stops. For
                ' example, with Count 3 and a match on the second item, it does MoveFirst, then
                ' MoveNext, then exits. With no match, the combo is left unchanged and the
                ' position rests on the last item.
                Dim i As Integer
17:             For i = 1 To frmWorkFlowAct.BindingTemplates.Count
18:                 If i = 1 Then

19:                     frmWorkFlowAct.BindingTemplates.MoveFirst()

20:
                    Else
21:                     frmWorkFlowAct.BindingTemplates.MoveNext()

22:
                    End If

23:                 If frmWorkFlowAct.BindingTemplates.Current("TemplateID") = Me.dgActivities.SelectedRows.Item(0).Cells("EmailTemplateID").Value Then
24:                     frmWorkFlowAct.CboTemplateName.SelectedItem = frmWorkFlowAct.BindingTemplates.Current("TemplateName")

25:
                        Exit For
                    End If

27:
                Next

28:
            End If

29:         frmWorkFlowAct.cbAutomaticallySend.Checked = Me.dgActivities.SelectedRows.Item(0).Cells("AutomaticallySendEM").Value
30:         frmWorkFlowAct.cboReminder.Text = Me.dgActivities.SelectedRows.Item(0).Cells("Reminder").Value

31:         If Not (dgActivities.SelectedRows.Item(0).Cells("Reminder").Value.ToString.ToLower = "none" Or _
                dgActivities.SelectedRows.Item(0).Cells("Reminder").Value.ToString.ToLower = "") Then

32:             frmWorkFlowAct.cbReminder.Checked = True

33:
            End If

34:         If Me.dgActivities.SelectedRows.Item(0).Cells("StartTime").Value.ToString <> "" Then
35:
                ' StartTime is held as "hours:minutes" text. "09:30" splits into "9"-hour and
                ' "30"-minute parts and becomes today's date at 09:30:00. Text with no colon makes
                ' times(1) throw, which the catch reports.
                Dim ResultTime As String
                Dim times() As String


36:             ResultTime = Me.dgActivities.SelectedRows.Item(0).Cells("StartTime").Value.ToString

37:             times = ResultTime.Split(CChar(":"))

38:             frmWorkFlowAct.dtpStartTime.Value = New DateTime(Now.Year, Now.Month, Now.Day, times(0), times(1), 0)

39:
            End If

40:         If frmWorkFlowAct.rbEmail.Checked Then ActEmTemplateID = Me.dgActivities.SelectedRows.Item(0).Cells("EmailTemplateID").Value
            frmWorkFlowAct.tbEmSubject.Text = Me.dgActivities.SelectedRows.Item(0).Cells("EmailSubject").Value

41:         frmWorkFlowAct.ShowDialog()
42:         If frmWorkFlowAct.DialogResult = System.Windows.Forms.DialogResult.Cancel Then
43:             MsgBox("Cancel selected")

44:
            Else
45:             If UpdateActivity(ProfileNameTextBox.Text, ActName, ActType, ActDaysOut, ActComments, ActEmTemplateID, Me.dgActivities.SelectedRows.Item(0).Cells("ActivityID").Value, ActStartTime, ActEMSubject) = 0 Then MsgBox("The activity was not saved", MsgBoxStyle.Critical)

46:             LoadActivities(ProfileNameTextBox.Text)

47:
            End If

48:
        Catch ex As Exception
49:         MsgBox("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl)

50:
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected activity; the Delete button and the grid's context menu both come
    ''' here. Needs a selected row, as btnEdit_Click does.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click, DeleteActivtyToolStripMenuItem1.Click
1:
        ' A 0 count brings the message. That includes the case where DeleteActivity's error
        ' handler skipped the execute. The grid is reloaded either way.
        Try
2:          WriteLogFile("Entered Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

3:          If DeleteActivity(Me.dgActivities.SelectedRows.Item(0).Cells("ActivityID").Value) = 0 Then MsgBox("The activity was not deleted", MsgBoxStyle.Critical)

4:          LoadActivities(ProfileNameTextBox.Text)

5:
        Catch ex As Exception
6:          MsgBox("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl)

7:
        End Try
    End Sub

    ''' <summary>
    ''' Refills dgActivities with every activity of the campaign whose name is in
    ''' ProfileNameTextBox, in ascending DaysOut order. Each row is built as an array of strings
    ''' placed into the grid columns by position. A NULL field makes CStr throw, which ends the load
    ''' with the rows added so far and logs the error.
    ''' </summary>
    Public Sub LoadActivities(ByVal CampaginName)
        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

1:
            Dim userReader As OleDbDataReader
            Dim strSQL As String
            Dim dbConn As OleDbConnection
            Dim CMD As OleDbCommand
            Dim row As String()
            ' The grid is cleared before HasRows is checked, so a campaign with no activities
            ' shows an empty grid rather than the previous campaign's rows.
            Dim strActType As String

3:

6:          strSQL = "select * from ActivityDefinitions where CampaignName = ? order by daysout"

7:          dbConn = New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)

8:          dbConn.Open()

9:          CMD = New OleDbCommand(strSQL, dbConn)
            ' OleDb binds "?" markers by position, not by name, so the "@CampaignName" label only
            ' documents the value.
            CMD.Parameters.AddWithValue("@CampaignName", ProfileNameTextBox.Text)

10:         userReader = CMD.ExecuteReader()

15:         Me.dgActivities.Rows.Clear()

11:         If userReader.HasRows = False Then
12:             userReader.Close()

13:             CMD.Cancel()

14:
            Else
16:             ReDim row(11)

17:
18:             While userReader.Read()

19:                 row(0) = CStr(userReader.Item("ActivityName"))

20:                 Select Case userReader.Item("ActivityType")
                        ' The stored numeric type is turned into the text btnEdit_Click expects.
                        ' Any other value shows as a blank type.
                        Case ActTypes.Appt
21:                         strActType = "Appointment"

22:
                        Case ActTypes.Task
23:                         strActType = "Task"

24:
                        Case ActTypes.Email
25:                         strActType = "Email"

26:
                        Case Else
27:                         strActType = ""

28:
                    End Select

29:                 row(1) = strActType

30:                 row(2) = CStr(userReader.Item("DaysOut"))

31:                 row(3) = CStr(userReader.Item("TemplateID"))

32:                 row(4) = CStr(userReader.Item("CampaignName"))

33:                 row(5) = CStr(userReader.Item("ActivityID"))

34:                 row(6) = CStr(userReader.Item("Description"))

35:                 row(7) = CStr(userReader.Item("AutomaticallySendEM"))

36:                 row(8) = CStr(userReader.Item("Reminder"))
                    ' Indices 0 to 10 fill eleven columns, and the last slot of the twelve is
                    ' never set. The grid's column order must follow these indices for the named
                    ' cells read in btnEdit_Click to hold the right values.
                    row(9) = CStr(userReader.Item("StartTime"))
                    row(10) = CStr(userReader.Item("eMailSubject"))

37:                 Me.dgActivities.Rows.Add(row)

38:
                End While

39:
            End If

40:         userReader.Close()

41:         dbConn.Close()

            WriteLogFile("Clean exit?, err: " & Err.Description, True)

        Catch ex As Exception
            WriteLogFile("ERROR in " & System.Reflection.MethodBase.GetCurrentMethod().Name & " ==>" & ex.ToString(), True)
        End Try
    End Sub

    ''' <summary>
    ''' A right-click on a data row moves the selection from the current cell's row to the clicked
    ''' row and opens the context menu at the pointer. The menu's edit and delete items then act on
    ''' the clicked row. Clicks on a header, on empty space, or with no current cell do nothing.
    ''' </summary>
    Private Sub dgActivities_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgActivities.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Right Then

            Dim hti As DataGridView.HitTestInfo
            hti = Me.dgActivities.HitTest(e.X, e.Y)

            If hti.RowIndex >= 0 AndAlso Me.dgActivities.CurrentCell IsNot Nothing Then
                Me.dgActivities.Rows(Me.dgActivities.CurrentCell.RowIndex).Selected = False
                Me.dgActivities.Rows(hti.RowIndex).Selected = True


                Me.dgActivities.ContextMenuStrip.Show(Me.dgActivities, e.Location)
            End If

        End If
    End Sub
#Region "update sql"
    ''' <summary>
    ''' Writes one activity row and returns ExecuteNonQuery's count, 1 on success. The
    ''' automatic-send flag and reminder come from the fields ActEmSendImmed and ActReminder, not
    ''' from arguments, so they must be set before the call. Null strings are stored as "".
    ''' </summary>
    Public Function InsertActivity(ByVal ProfileNameTextBox As String, ByVal ActName As String, ByVal ActType As Integer, ByVal DaysOut As Integer, ByVal ActComments As String, ByVal ActEmTemplateID As String, ByVal ActStart As String, ByVal EMSubject As String) As Integer
1:
2:
        Dim dbConn As New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
        Dim strSQL As String
        Dim dbCommand As OleDbCommand

3:
        ' With resume-next handling, a failed Open or ExecuteNonQuery does not throw. The
        ' assignment to r is then skipped and r stays 0, so callers see errors and refused inserts
        ' the same way.
        On Error Resume Next
4:
        strSQL = "insert into ActivityDefinitions ( CampaignName , ActivityName, ActivityType, DaysOut, Description, TemplateID, AutomaticallySendEM, Reminder, StartTime , emailSubject)" & _
            "values ( ?, ?, ?, ?, ?, ?, ?, ?, ?, ?) "

5:
        dbConn.Open()
6:
        dbCommand = New OleDbCommand(strSQL, dbConn)
        ' Values are added in the order of the column list above, because the "?" markers are
        ' matched by position.
        dbCommand.Parameters.AddWithValue("@CampaignName", If(ProfileNameTextBox, ""))
        dbCommand.Parameters.AddWithValue("@ActivityName", If(ActName, ""))
        dbCommand.Parameters.AddWithValue("@ActivityType", ActType)
        dbCommand.Parameters.AddWithValue("@DaysOut", DaysOut)
        dbCommand.Parameters.AddWithValue("@Description", If(ActComments, ""))
        dbCommand.Parameters.AddWithValue("@TemplateID", If(ActEmTemplateID, ""))
        dbCommand.Parameters.AddWithValue("@AutomaticallySendEM", ActEmSendImmed)
        dbCommand.Parameters.AddWithValue("@Reminder", If(ActReminder, ""))
        dbCommand.Parameters.AddWithValue("@StartTime", If(ActStart, ""))
        dbCommand.Parameters.AddWithValue("@emailSubject", If(EMSubject, ""))
7:
        Dim r As Integer = dbCommand.ExecuteNonQuery()
8:
        dbConn.Close()

        Return (r)

    End Function

    ''' <summary>
    ''' InsertActivity's values written over the activity ActivityID, under On Error Resume Next
    ''' likewise. It returns the affected row count, 1 when the activity exists.
    ''' </summary>
    Public Function UpdateActivity(ByVal ProfileNameTextBox As String, ByVal ActName As String, ByVal ActType As Integer, ByVal DaysOut As Integer, ByVal ActComments As String, ByVal ActEmTemplateID As String, ByVal ActivityID As Integer, ByVal ActStart As String, ByVal EMSubject As String) As Integer
        Dim dbConn As New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
        Dim strSQL As String
        Dim dbCommand As OleDbCommand

        On Error Resume Next
        strSQL = "update ActivityDefinitions set CampaignName = ?, ActivityName = ?, ActivityType = ?, DaysOut = ?, Description = ?, TemplateID = ?, " & _
            "AutomaticallySendEM = ?, Reminder = ?, StartTime = ?, emailSubject = ? where ActivityID = ?"
        dbConn.Open()
        dbCommand = New OleDbCommand(strSQL, dbConn)
        dbCommand.Parameters.AddWithValue("@CampaignName", If(ProfileNameTextBox, ""))
        dbCommand.Parameters.AddWithValue("@ActivityName", If(ActName, ""))
        dbCommand.Parameters.AddWithValue("@ActivityType", ActType)
        dbCommand.Parameters.AddWithValue("@DaysOut", DaysOut)
        dbCommand.Parameters.AddWithValue("@Description", If(ActComments, ""))
        dbCommand.Parameters.AddWithValue("@TemplateID", If(ActEmTemplateID, ""))
        dbCommand.Parameters.AddWithValue("@AutomaticallySendEM", ActEmSendImmed)
        dbCommand.Parameters.AddWithValue("@Reminder", If(ActReminder, ""))
        dbCommand.Parameters.AddWithValue("@StartTime", If(ActStart, ""))
        dbCommand.Parameters.AddWithValue("@emailSubject", If(EMSubject, ""))
        ' ActivityID goes last because its "?" is the last marker, the one in the WHERE clause.
        ' Moving it would shift every value into the wrong column.
        dbCommand.Parameters.AddWithValue("@ActivityID", ActivityID)
        Dim r As Integer = dbCommand.ExecuteNonQuery()
        dbConn.Close()

        Return (r)

    End Function

    ''' <summary>
    ''' Removes the activity ActivityID; returns the affected row count, 0 when nothing was removed.
    ''' </summary>
    Public Function DeleteActivity(ByVal ActivityID As Integer) As Integer
        Dim dbConn As New OleDbConnection(My.Settings.WebMailToContact_CampaignsConnectionString)
        Dim dbCommand As OleDbCommand

        On Error Resume Next
        dbConn.Open()
        dbCommand = New OleDbCommand("delete from ActivityDefinitions where ActivityID = ?", dbConn)
        dbCommand.Parameters.AddWithValue("@ActivityID", ActivityID)
        ' If the delete fails under resume-next handling, r keeps its default of 0, which is what
        ' btnDelete_Click checks for.
        Dim r As Integer = dbCommand.ExecuteNonQuery()
        dbConn.Close()

        Return (r)

    End Function
#End Region

End Class
