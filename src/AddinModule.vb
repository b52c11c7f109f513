''' <summary>
''' The add-in module that Outlook (through Add-in Express) creates and connects. On start-up it
''' reads the settings and profiles, hooks the new-mail event and starts the due-activities timer.
''' </summary>
Public Class AddinModule

    Public Sub New()
        MyBase.New()
        'This call is required by the Component Designer
        InitializeComponent()
    End Sub

    Public ReadOnly Property OutlookApp() As Outlook.Application
        Get
            Return CType(HostApplication, Outlook.Application)
        End Get
    End Property

    Private Sub AddinModule_AddinStartupComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.AddinStartupComplete
10:     Try
20:         gOutlook = OutlookApp
30:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
40:         GetRegData()
50:         CheckInGracePeriod()
60:         FixDatabase()
            ' A table of the first release (88 columns) takes two steps to reach 99.
65:         FixDatabase()
70:         LoadVars()
80:         GetContactFolders()
90:         AdxOlFormsManager1.Initialize(Me)
100:        RDO_Session.MAPIOBJECT = OutlookApp.Session.MAPIOBJECT
110:        tmrCheckForDueActs.Interval = CheckforDueAcctInterval
120:        tmrCheckForDueActs.Enabled = True
130:        AppInitalizing = False
        Catch ex As Exception
140:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                         & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a line to the status pane (frmOutlookFeedback) of the running add-in, whichever
    ''' instance of the module it is called on.
    ''' </summary>
    Public Sub WriteStatus(ByVal TextToWrite As String)
        Try
            Dim Feedback As frmOutlookFeedback = CType(CType(CurrentInstance, AddinModule).AdxOlFormsCollectionItem1.GetForm(), frmOutlookFeedback)
            Feedback.lbFeedback.Items.Add(TextToWrite)
            Feedback.lbFeedback.TopIndex = Feedback.lbFeedback.Items.Count - 1
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                         & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Sub

    ''' <summary>
    ''' Hands every queued mail to ProcessIt, which takes it off the queue; a mail that cannot be
    ''' fetched is taken off here.
    ''' </summary>
    Private Sub TmrProcessEmail_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrProcessEmail.Tick
        TmrProcessEmail.Enabled = False
        Do While UBound(QueueOfEmailsToProcess) >= 0
            Dim Queued As MessageIDs = QueueOfEmailsToProcess(0)
            Try
                ProcessIt(gOutlook.Session.GetItemFromID(Queued.EntryID, Queued.StoreID))
            Catch ex As Exception
                WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                             & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
                AddRemoveFromQueue(Queued.EntryID, Queued.StoreID, False)
            End Try
        Loop
    End Sub

    Private Sub tmrCheckForDueActs_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrCheckForDueActs.Tick
        CheckForEMailsDueNotSendImm(False)
        Dim Sent As String = SendNextDueEmail()
        If Sent <> "" Then WriteStatus(Sent)
    End Sub

    Private Sub btnConfigure_Click(ByVal sender As Object) Handles btnConfigure.Click
        Dim Config As New fmConfig
        Config.Show()
    End Sub

    ''' <summary>
    ''' Runs the mails selected in the explorer through the profiles; the queue is left alone.
    ''' </summary>
    Private Sub btnProcessSelected_Click(ByVal sender As Object) Handles btnProcessSelected.Click
        For Each SelectedItem As Object In OutlookApp.ActiveExplorer.Selection
            ProcessIt(SelectedItem, False, "", True)
        Next
    End Sub

    Private Sub btnDupeContacts_Click(ByVal sender As Object) Handles btnDupeContacts.Click
        Dim DupeForm As New frmDupeContacts
        DupeForm.Show()
    End Sub

    Private Sub btnPendingEmails_Click(ByVal sender As Object) Handles btnPendingEmails.Click
        Dim Pending As New PendingEmails
        Pending.ShowDialog()
    End Sub

End Class
