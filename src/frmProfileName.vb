''' <summary>
''' Dialog that returns a profile name: OK sets DialogResult OK, copies the text box into the shared
''' gProfileName and closes, while Cancel closes and leaves gProfileName as it was.
''' </summary>
Public Class frmProfileName
  

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        gProfileName = tbProfileName.Text
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
