Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves edited field mappings in a fixed order. CommitFocusedValue commits the value still held
    ''' by the focused control, and EndEdit moves the current row edit into the dataset; without them,
    ''' Update would miss the row being edited. Update then writes the changed FieldMappings rows to
    ''' the data store. Any error is logged and shown to the user, and rows that were not written keep
    ''' their changes in the dataset. The numeric labels 1: to
    ''' 9: let Err.Erl report the last label reached before the error, so the logged ERL shows which
    ''' step failed. If the error comes before any label is reached, ERL is logged as 0. A profile
    ''' without a name is refused first; after a good update the settings are written back, LoadVars
    ''' reads the saved profiles and a new profile's navigation buttons come back.
    ''' </summary>
    Private Sub FieldMappingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.FieldMappingsBindingNavigatorSaveItem_Click", True)
3:          WriteLogFile("Entered: WebMail2Contact.fmConfig.FieldMappingsBindingNavigatorSaveItem_Click", True)
            If FieldMappingsBindingSource1.Current IsNot Nothing AndAlso ProfileNameRefused(ProfileNameTextBox.Text, FieldMappingsBindingSource1.Current("ProfileName").ToString) Then Exit Sub
4:          CommitFocusedValue()
5:          Me.FieldMappingsBindingSource1.EndEdit()
6:          Me.FieldMappingsTableAdapter.Update(Me.WebMail2ContactDataSet.FieldMappings)
            SaveSettings()
            LoadVars()
            ShowNextPrev(True)
            lblMessage.Text = "Saved at " & TimeOfDay
7:      Catch ex As Exception
8:          WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            MsgBox("The profile was not saved: " & ex.Message, MsgBoxStyle.Critical)
9:      End Try
    End Sub

End Class
