Partial Class AddinModule
    Inherits AddinExpress.MSO.ADXAddinModule

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tmrCheckForDueActs = New System.Windows.Forms.Timer(Me.components)
        Me.TmrProcessEmail = New System.Windows.Forms.Timer(Me.components)
        Me.AdxOlFormsManager1 = New AddinExpress.OL.ADXOlFormsManager(Me.components)
        Me.AdxOlFormsCollectionItem1 = New AddinExpress.OL.ADXOlFormsCollectionItem(Me.components)
        Me.AdxOlExplorerCommandBar1 = New AddinExpress.OL.ADXOlExplorerCommandBar(Me.components)
        Me.btnConfigure = New AddinExpress.MSO.ADXCommandBarButton(Me.components)
        Me.btnProcessSelected = New AddinExpress.MSO.ADXCommandBarButton(Me.components)
        Me.btnDupeContacts = New AddinExpress.MSO.ADXCommandBarButton(Me.components)
        Me.btnPendingEmails = New AddinExpress.MSO.ADXCommandBarButton(Me.components)
        '
        'tmrCheckForDueActs
        '
        Me.tmrCheckForDueActs.Interval = CheckforDueAcctInterval
        '
        'TmrProcessEmail
        '
        Me.TmrProcessEmail.Interval = 2000
        '
        'AdxOlFormsManager1
        '
        Me.AdxOlFormsManager1.Items.Add(Me.AdxOlFormsCollectionItem1)
        '
        'AdxOlFormsCollectionItem1
        '
        Me.AdxOlFormsCollectionItem1.FormClassName = "WebMail2Contact.frmOutlookFeedback"
        '
        'AdxOlExplorerCommandBar1
        '
        Me.AdxOlExplorerCommandBar1.CommandBarName = "WebMail2Contact"
        Me.AdxOlExplorerCommandBar1.Controls.Add(Me.btnConfigure)
        Me.AdxOlExplorerCommandBar1.Controls.Add(Me.btnProcessSelected)
        Me.AdxOlExplorerCommandBar1.Controls.Add(Me.btnDupeContacts)
        Me.AdxOlExplorerCommandBar1.Controls.Add(Me.btnPendingEmails)
        Me.CommandBars.Add(Me.AdxOlExplorerCommandBar1)
        '
        'btnConfigure
        '
        Me.btnConfigure.Caption = "WebMail2Contact Setup"
        '
        'btnProcessSelected
        '
        Me.btnProcessSelected.Caption = "Process Selected eMails"
        '
        'btnDupeContacts
        '
        Me.btnDupeContacts.Caption = "Duplicate Contacts"
        '
        'btnPendingEmails
        '
        Me.btnPendingEmails.Caption = "Pending eMails"

    End Sub
    Friend WithEvents tmrCheckForDueActs As System.Windows.Forms.Timer
    Friend WithEvents TmrProcessEmail As System.Windows.Forms.Timer
    Friend WithEvents AdxOlFormsManager1 As AddinExpress.OL.ADXOlFormsManager
    Friend WithEvents AdxOlFormsCollectionItem1 As AddinExpress.OL.ADXOlFormsCollectionItem
    Friend WithEvents AdxOlExplorerCommandBar1 As AddinExpress.OL.ADXOlExplorerCommandBar
    Friend WithEvents btnConfigure As AddinExpress.MSO.ADXCommandBarButton
    Friend WithEvents btnProcessSelected As AddinExpress.MSO.ADXCommandBarButton
    Friend WithEvents btnDupeContacts As AddinExpress.MSO.ADXCommandBarButton
    Friend WithEvents btnPendingEmails As AddinExpress.MSO.ADXCommandBarButton

End Class
