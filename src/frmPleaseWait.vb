''' <summary>
''' Shown while the profile editor reads the Outlook folder trees; ProgressBar1 is stepped by the
''' loaders.
''' </summary>
Public Class frmPleaseWait

End Class
