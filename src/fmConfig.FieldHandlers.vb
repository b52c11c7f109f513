Imports System.Data.OleDb
Imports System.Type
Imports System.Activator

Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    'User has selected a Comments attribute either for specific field or user text or for EOS_text
    'or a (non-null) box with or without text may have been clicked.
    Private Sub CommentsAttribComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommentsAttribComboBox.SelectedIndexChanged
        ' Shows the custom-text box only for the exact entry "Specific Text". PDEOSText visibility
        ' is recomputed from OnePrimEOSTextVisible on every change, whichever branch ran.
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.CommentsAttribComboBox_SelectedIndexChanged", True)
3:          If CommentsAttribComboBox.Text = "Specific Text" Then
4:              CommentsEOSTextTextBox.Visible = True ' help user by providing a text boxs allowing one to be entered
5:          Else
6:              CommentsEOSTextTextBox.Visible = False
7:          End If
8:          PDEOSText.Visible = OnePrimEOSTextVisible()
9:      Catch ex
10:         ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            ' ERL is the last numeric label passed before the exception, so the log shows which
            ' step failed. For example, it is 3 if reading the combo text threw. The error is
            ' swallowed and the handler returns normally.
            WriteLogFile(String.Concat(ErrString), True)
11:     End Try
    End Sub

    'User has selected an EMail attribute either for specific field or user text or for EOS_text
    'or a (non-null) box with or without text may have been clicked.
    Private Sub EMailAttribComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMailAttribComboBox.SelectedIndexChanged
        ' Follows the same rule as the Comments combo, for the e-mail custom-text box. Setting
        ' EMailAttribComboBox.SelectedIndex in EMailTextBox_Leave also runs this handler.
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.EMailAttribComboBox_SelectedIndexChanged", True)
3:          If EMailAttribComboBox.Text = "Specific Text" Then
4:              EMailAttribEOSTextTextBox.Visible = True ' help user by providing a text boxs allowing one to be entered
5:          Else
6:              EMailAttribEOSTextTextBox.Visible = False
7:          End If
8:          PDEOSText.Visible = OnePrimEOSTextVisible()
9:      Catch ex
10:         ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
11:     End Try
    End Sub

    ''' <summary>
    ''' Stores the chosen contact folder on the current mapping row. The node Tag is expected as
    ''' EntryID#StoreID and is split at the first '#'. A Tag of "AB12#CD34" stores "AB12" as the
    ''' entry ID and "CD34" as the store ID, and any later '#' stays part of the store ID.
    ''' </summary>
    Private Sub TreeFolderList_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeFolderList.AfterSelect
        ' If the Tag has no '#', IndexOf gives -1 and Substring(0, -1) throws after the folder
        ' name has already been written, so the row keeps the new name with the old IDs. A missing
        ' node or Tag also throws, and either error is only logged.
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.TreeFolderList_AfterSelect", True)
3:          If FormLoading = False Then
4:              FieldMappingsBindingSource1.Current.row.item("Contactfoldername") = TreeFolderList.SelectedNode.Text
5:              FieldMappingsBindingSource1.Current.row.item("ContactfolderEntryID") = TreeFolderList.SelectedNode.Tag.ToString.Substring(0, TreeFolderList.SelectedNode.Tag.ToString.IndexOf("#"))
6:              FieldMappingsBindingSource1.Current.row.item("ContactfolderStoreID") = TreeFolderList.SelectedNode.Tag.ToString.Substring(TreeFolderList.SelectedNode.Tag.ToString.IndexOf("#") + 1)
7:          End If
8:      Catch ex
9:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
10:     End Try
    End Sub

    ''' <summary>
    ''' Uses the same split as the contact folder tree but writes the e-mail folder columns. While
    ''' FormLoading is True nothing is written, so a node selected during form load leaves the
    ''' stored folder unchanged.
    ''' </summary>
    Private Sub TreeeMailFolderList_AfterSelect1(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeeMailFolderList.AfterSelect
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.TreeeMailFolderList_AfterSelect1", True)
3:          If FormLoading = False Then
4:              FieldMappingsBindingSource1.Current.row.item("EmailFolderName") = TreeeMailFolderList.SelectedNode.Text
5:              FieldMappingsBindingSource1.Current.row.item("EmailFolderEntryID") = TreeeMailFolderList.SelectedNode.Tag.ToString.Substring(0, TreeeMailFolderList.SelectedNode.Tag.ToString.IndexOf("#"))
6:              FieldMappingsBindingSource1.Current.row.item("EmailFolderStoreID") = TreeeMailFolderList.SelectedNode.Tag.ToString.Substring(TreeeMailFolderList.SelectedNode.Tag.ToString.IndexOf("#") + 1)
7:          End If
            ' This sits outside the FormLoading test, so it also runs during load. The folder
            ' message is cleared only when both trees have a selected node and is left as it is
            ' otherwise. An exception in the writes above skips this step.
            If (TreeeMailFolderList.SelectedNode Is Nothing = False) And (TreeFolderList.SelectedNode Is Nothing = False) Then lblFolderMsg.Text = ""
8:      Catch ex
9:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
10:     End Try
    End Sub

    ' Disable or enable the email addres text box as the sender address is to be used as
    ' the contact address
    Private Sub UseSenderEmailCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseSenderEmailCheckBox.CheckedChanged
        ' The text is cleared before the box is disabled, so no typed address stays next to the
        ' sender address. Unchecking only enables the box again, and the cleared text is not
        ' restored.
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UseSenderEmailCheckBox_CheckedChanged", True)
3:          If UseSenderEmailCheckBox.Checked Then
4:              EMailTextBox.Text = ""
5:              EMailTextBox.Enabled = False
6:          Else
7:              EMailTextBox.Enabled = True
8:          End If
9:      Catch ex
10:         ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
11:     End Try
    End Sub


#Region "TextBox Leave"
    'If user has entered a text in the Name Text box and has NOT selected an attribute value for
    ' this (the Name) field then choose the first one for user in the combo box
    Private Sub NameTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameTextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.NameTextBox1_Leave", True)
3:          WriteLogFile("Entered: WebMail2Contact.fmConfig.NameTextBox1_Leave", True)
4:          If NameTextBox1.TextLength > 0 And NameAttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' An existing choice is never replaced. Whitespace counts as text because only
                ' TextLength is tested. If the combo has no items, index 0 throws and the error is
                ' only logged.
                NameAttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
5:      Catch ex
6:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
7:      End Try
    End Sub

    'If user has entered a text in the Addresss Text1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub Address1TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address1TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.Address1TextBox1_Leave", True)
3:          If Address1TextBox1.TextLength > 0 And Address1AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' The default is set only while the combo has no selection, so editing the text
                ' later keeps whatever entry the user picked.
                Address1AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the Addresss Text2 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub Address2TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address2TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.Address2TextBox1_Leave", True)
3:          If Address2TextBox1.TextLength > 0 And Address2AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Both conditions are evaluated, since And does not short-circuit. Neither has
                ' side effects, so the order does not matter.
                Address2AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the City Text  box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub CityTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CityTextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.CityTextBox1_Leave", True)
3:          If CityTextBox1.TextLength > 0 And CityAttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Leaving an empty box changes nothing, so clearing the text does not clear an
                ' entry already chosen in the combo.
                CityAttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the State Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub StateTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles StateTextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.StateTextBox1_Leave", True)
3:          If StateTextBox1.TextLength > 0 And StateAttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Only index 0 is ever chosen here, so the order of the combo items decides the
                ' default.
                StateAttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the Zip Code Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub ZipTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZipTextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.ZipTextBox1_Leave", True)
3:          If ZipTextBox1.TextLength > 0 And ZipAttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' The default is applied on Leave, so it appears only after focus moves off the
                ' box, not while typing.
                ZipAttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the Phone Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub PhoneTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhoneTextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.PhoneTextBox1_Leave", True)
3:          If PhoneTextBox1.TextLength > 0 And PhoneAttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' As with the other fields, a combo without items throws here and the exception is
                ' logged, not shown.
                PhoneAttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the Comments Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub CommentsTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommentsTextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.CommentsTextBox1_Leave", True)
3:          If CommentsTextBox1.TextLength > 0 And CommentsAttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Setting SelectedIndex raises CommentsAttribComboBox.SelectedIndexChanged, which
                ' shows or hides the Comments custom-text box.
                CommentsAttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the Email Text box and has NOT selected an attribute value for
    ' this (the EMail) field then choose the first one for user in the combo box
    Private Sub EMailTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles EMailTextBox.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.EMailTextBox_Leave", True)
3:          If EMailTextBox.TextLength > 0 And EMailAttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Setting SelectedIndex raises EMailAttribComboBox.SelectedIndexChanged, so the
                ' custom-text box and PDEOSText are updated at once.
                EMailAttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub
#Region "UserFields"
    'If user has entered a text in the UserFieldName0TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName0TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName0TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName0TextBox1_Leave", True)
3:          If UserFieldName0TextBox1.TextLength > 0 And UserFieldOutlookMap0AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' The user fields follow the same rule. The first entry becomes the choice in
                ' UserFieldOutlookMap0AttribComboBox when none is set.
                UserFieldOutlookMap0AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName1TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName1TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName1TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName1TextBox1_Leave", True)
3:          If UserFieldName1TextBox1.TextLength > 0 And UserFieldOutlookMap1AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Each user field text box is paired only with the combo of the same digit, here
                ' 1.
                UserFieldOutlookMap1AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName2TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName2TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName2TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName2TextBox1_Leave", True)
3:          If UserFieldName2TextBox1.TextLength > 0 And UserFieldOutlookMap2AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Changing SelectedIndex raises that combo's SelectedIndexChanged event, so any
                ' handler on it runs before this one returns.
                UserFieldOutlookMap2AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName3TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName3TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName3TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName3TextBox1_Leave", True)
3:          If UserFieldName3TextBox1.TextLength > 0 And UserFieldOutlookMap3AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' The default is applied only when the text box has text, so an empty user field
                ' leaves its combo unselected.
                UserFieldOutlookMap3AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName4TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName4TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName4TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName4TextBox1_Leave", True)
3:          If UserFieldName4TextBox1.TextLength > 0 And UserFieldOutlookMap4AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Paired with UserFieldOutlookMap4AttribComboBox, and an existing selection is
                ' kept.
                UserFieldOutlookMap4AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName5TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName5TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName5TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName5TextBox1_Leave", True)
3:          If UserFieldName5TextBox1.TextLength > 0 And UserFieldOutlookMap5AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Paired with UserFieldOutlookMap5AttribComboBox, and an existing selection is
                ' kept.
                UserFieldOutlookMap5AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName6TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName6TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName6TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName6TextBox1_Leave", True)
3:          If UserFieldName6TextBox1.TextLength > 0 And UserFieldOutlookMap6AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Paired with UserFieldOutlookMap6AttribComboBox, and an existing selection is
                ' kept.
                UserFieldOutlookMap6AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName7TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName7TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName7TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName7TextBox1_Leave", True)
3:          If UserFieldName7TextBox1.TextLength > 0 And UserFieldOutlookMap7AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                ' Paired with UserFieldOutlookMap7AttribComboBox, and an existing selection is
                ' kept.
                UserFieldOutlookMap7AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName8TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName8TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName8TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName8TextBox1_Leave", True)
3:          If UserFieldName8TextBox1.TextLength > 0 And UserFieldOutlookMap8AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                UserFieldOutlookMap8AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub

    'If user has entered a text in the UserFieldName9TextBox1 Text box and has NOT selected an attribute value for
    ' this field then choose the first one for user in the combo box
    Private Sub UserFieldName9TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldName9TextBox1.Leave
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserFieldName9TextBox1_Leave", True)
3:          If UserFieldName9TextBox1.TextLength > 0 And UserFieldOutlookMap9AttribComboBox.SelectedIndex = -1 Then ' Nothing selected as yet
                UserFieldOutlookMap9AttribComboBox.SelectedIndex = 0 ' So use the first one
            End If
4:      Catch ex
5:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
6:      End Try
    End Sub
#End Region

#End Region

    'User has selected an attribute for one of the main fields: its end-text box shows only for
    '"Specific Text", the End text heading while any of them shows.
    Private Sub MainAttribComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NameAttribComboBox.SelectedIndexChanged, Address1AttribComboBox.SelectedIndexChanged, Address2AttribComboBox.SelectedIndexChanged, CityAttribComboBox.SelectedIndexChanged, StateAttribComboBox.SelectedIndexChanged, ZipAttribComboBox.SelectedIndexChanged, PhoneAttribComboBox.SelectedIndexChanged
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.MainAttribComboBox_SelectedIndexChanged", True)
3:          Me.Controls.Find(sender.Name.Replace("AttribComboBox", "EOSTextTextBox"), True)(0).Visible = (sender.Text = "Specific Text")
4:          PDEOSText.Visible = OnePrimEOSTextVisible()
5:      Catch ex
6:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
7:      End Try
    End Sub

    'The same for the user fields 0 to 9 and their End text heading, ODEOSText.
    Private Sub UserAttribComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserFieldOutlookMap0AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap1AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap2AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap3AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap4AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap5AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap6AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap7AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap8AttribComboBox.SelectedIndexChanged, UserFieldOutlookMap9AttribComboBox.SelectedIndexChanged
        Dim ex As Exception
        Dim ErrString() As String
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.UserAttribComboBox_SelectedIndexChanged", True)
3:          Me.Controls.Find(sender.Name.Replace("AttribComboBox", "EOSTextTextBox"), True)(0).Visible = (sender.Text = "Specific Text")
4:          ODEOSText.Visible = AnySpecificText(UserFieldOutlookMap0AttribComboBox, UserFieldOutlookMap1AttribComboBox, UserFieldOutlookMap2AttribComboBox, UserFieldOutlookMap3AttribComboBox, UserFieldOutlookMap4AttribComboBox, UserFieldOutlookMap5AttribComboBox, UserFieldOutlookMap6AttribComboBox, UserFieldOutlookMap7AttribComboBox, UserFieldOutlookMap8AttribComboBox, UserFieldOutlookMap9AttribComboBox)
5:      Catch ex
6:          ErrString = {"Error Sub: ", System.Reflection.MethodInfo.GetCurrentMethod.Name, ", Message: ", ex.Message, ",  ERL: ", Err.Erl}
            WriteLogFile(String.Concat(ErrString), True)
7:      End Try
    End Sub

    ''' <summary>
    ''' True while a main field's attribute is "Specific Text", that is while one of their end-text
    ''' boxes shows. Read from the combo boxes, since Visible reads False on a tab not shown.
    ''' </summary>
    Private Function OnePrimEOSTextVisible() As Boolean
        Return AnySpecificText(NameAttribComboBox, Name2AttribComboBox, EMailAttribComboBox, Address1AttribComboBox, Address2AttribComboBox, CityAttribComboBox, StateAttribComboBox, ZipAttribComboBox, PhoneAttribComboBox, CommentsAttribComboBox)
    End Function

    Private Function AnySpecificText(ByVal ParamArray Boxes() As ComboBox) As Boolean
        Return Boxes.Any(Function(Box) Box.Text = "Specific Text")
    End Function
End Class
