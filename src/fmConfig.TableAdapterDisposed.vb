' Subscribes the form to FieldMappingsTableAdapter's Disposed event through a handler with an
' empty body.
Partial Class fmConfig
    Inherits System.Windows.Forms.Form

    Private Sub FieldMappingsTableAdapter_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FieldMappingsTableAdapter.Disposed

    End Sub
End Class
