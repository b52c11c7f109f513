Public Class frmOutlookFeedback
Dim WasHiddenByButtonClick As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' This runs before every showing, so a change to the option applies the next time a message
    ''' arrives.
    ''' </summary>
    Private Sub frmOutlookFeedback_ADXBeforeFormShow() Handles MyBase.ADXBeforeFormShow
        'This form does not get shown an the start, only when a message is being received.

        'The user has the ability to disable (in the Options|Basic tab) 
        '   the display of this form. The registry is used to store this value

        Dim cText As String = My.Computer.Registry.GetValue( _
        "HKEY_CURRENT_USER\Software\BribeMex\WebMail2Contact\Settings", _
        "ShowInboxForm", "9")

        'a value of 0 means the user does not want the form shown
        If cText = "0" Then
            ' A value of "9" comes back when the setting is missing, so any value other than "0"
            ' leaves the form shown.
            Me.Hide()
        End If


    End Sub

    Private Sub frmOutlookFeedback_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list fills the space below the label from the first display, before any resize
        ' occurs.
        lbFeedback.Height = Me.Height - Label1.Height - 5
    End Sub

    Private Sub frmOutlookFeedback_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'the listbox control should come up the entire width of the form
        'depending upon the height of the Label control, adjust the height of the ListBox to always fill to the bottom of the form

        lbFeedback.Height = Me.Height - Label1.Height - 5
    End Sub

End Class
