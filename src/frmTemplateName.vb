''' <summary>
''' Dialog that collects the name a template is saved under. On load the text box takes focus. OK
''' rejects a blank entry with an error box and keeps the dialog open; otherwise it sets
''' DialogResult OK, stores the text in the shared gTemplateName and closes. Cancel sets
''' DialogResult Cancel and clears gTemplateName.
''' </summary>
Public Class frmTemplateName
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'this is the name under which the template will be saved

        If tbTemplateName.Text = "" Then
            MsgBox("Please enter a non-blank name", MsgBoxStyle.Critical)
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        gTemplateName = tbTemplateName.Text
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        gTemplateName = ""
        Me.Close()
    End Sub

    Private Sub frmTemplateName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tbTemplateName.Focus()
    End Sub
End Class
