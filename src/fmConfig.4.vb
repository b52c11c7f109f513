Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves edited field mappings in a fixed order. Validate commits the value still held by the
    ''' focused control, and EndEdit moves the current row edit into the dataset; without them,
    ''' Update would miss the row being edited. Update then writes the changed FieldMappings rows to
    ''' the data store. Any error is only logged, not shown or rethrown, so the user gets no notice,
    ''' and rows that were not written keep their changes in the dataset. The numeric labels 1: to
    ''' 9: let Err.Erl report the last label reached before the error, so the logged ERL shows which
    ''' step failed. If the error comes before any label is reached, ERL is logged as 0.
    ''' </summary>
    Private Sub FieldMappingsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
1:      Try
2:          WriteLogFile("Entered: WebMail2Contact.fmConfig.FieldMappingsBindingNavigatorSaveItem_Click", True)
3:          WriteLogFile("Entered: WebMail2Contact.fmConfig.FieldMappingsBindingNavigatorSaveItem_Click", True)
4:          Me.Validate()
5:          Me.FieldMappingsBindingSource1.EndEdit()
6:          Me.FieldMappingsTableAdapter.Update(Me.WebMail2ContactDataSet.FieldMappings)
7:      Catch ex As Exception
8:          WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
9:      End Try
    End Sub

End Class
