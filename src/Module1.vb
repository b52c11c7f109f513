' Holds the program's shared state as module-level globals: the Outlook and Redemption sessions,
' registry key paths, registration and notification settings, many parallel per-item arrays,
' web-upload flags and a queue of messages waiting to be processed. Several members are created or
' read from the registry when the module is first initialized, so that work happens before any of
' them is first used. AddRemoveFromQueue is the only routine; it appends to the queue or removes
' entries from it, rebuilding the array each time and logging every entry and error.
Imports System.Reflection
Imports System.Runtime.InteropServices

Partial Module Module1

#Region " Global Variables "

    ''' <summary>
    ''' Private to the module, unlike the public globals around it, so no other module can see it.
    ''' </summary>
    Dim oContact As Outlook.ContactItem
    Public gOutlook As Outlook.Application
    Public InDebugMode As Boolean = False

    ''' <summary>
    ''' The constant has no declared type and takes its type from the string literal.
    ''' </summary>
    Public Const ConApp = "WebMail2Contact"
    Public Const RegistryRegKey As String = "HKEY_CURRENT_USER\Software\BribeMex\WebMail2Contact\Register"
    Public Const RegistryHiddenRegKey As String = "HKEY_CURRENT_USER\SWSecurityKeys\WB2C\Register"
    Public Const RegistrySettingsKey As String = "HKEY_CURRENT_USER\Software\BribeMex\WebMail2Contact\Settings"

    ''' <summary>
    ''' In VB.NET the trailing As String applies to every name in the list, so all five are Strings,
    ''' not Objects.
    ''' </summary>
    Public RegCode, RegLname, RegFname, RegMI, RegeMail As String
    Public SMSSend As Boolean
    Public SMSCarrier As String
    Public SMSCustom As Boolean
    Public SMSEMAddress As String
    Public SMSNumber As String
    Public EMNotice As Boolean
    Public EMNoticeAddress As String
    Public EMAttachVC As Boolean

    Public gProfileName As String
    Public BetaCode As Boolean = True
    Public iCntr_PW As Integer = 0
    ''' <summary>
    ''' Read once, when the module is initialized; GetValue returns the "0" default when the value
    ''' is missing under an existing key, and Nothing when the key itself does not exist.
    ''' </summary>
    Public LinkDupesFlag As String = My.Computer.Registry.GetValue(WebMail2Contact.Module1.RegistrySettingsKey, "LinkDupes", "0")
    Public gTemplateName As String = ""
    Public sBody As String
    Public PassedDate As String = ""
    ''' <summary>
    ''' Both forms are single shared instances created when the module initializes, so every caller
    ''' shows and hides the same window.
    ''' </summary>
    Public PleaseWait As New frmPleaseWait
    Public CheckforDueAcctInterval As Integer = 600000
    Public TrialDaysLeft As Integer
    Public fEMList As New frmDueEmails
    ''' <summary>
    ''' Starts at the moment the module initializes, not at a fixed time.
    ''' </summary>
    Public SnoozedUntil As Date = Now()
    Public Snoozing As Boolean = False
    Public DueEMLastUpdated As Date
    Public DefaultsSet As Boolean        'Used to store whether the default profile has been set yet

    ''' <summary>
    ''' Starts True and stays True until other code clears it.
    ''' </summary>
    Public AppInitalizing As Boolean = True
    Public FoundOne As Boolean = False

    '################## RDO VARIABLES
    ' Session with Redemption
    Public WithEvents RDO_Session As New Redemption.RDOSession

    '#################### ACTION VARIABLES
    Public ActName As String
    Public ActDaysOut As Integer
    Public ActType As Integer
    Public ActEmTemplateID As Integer
    Public ActComments As String
    Public ActEmSendImmed As Boolean
    Public ActReminder As String
    Public ActEdit As Boolean
    Public ActStartTime As String
    Public ActEMSubject As String

    '######################################
    '############ ARRAYS ##################
    '######################################

    Public ContactFolders() As OutlookItemAttributes
    Public DuplicateContacts() As OutlookItemAttributes
    '##############MAIN PROFILES ARRAY######################
    Public ProfileName() As String

    Public email() As String
    Public emailAttrib() As String
    Public emailEOS() As String
    Public Attrib() As String
    Public EOS() As String

    '######Using below arrays in case we use more than 1 extraction
    '############################################################

    Public ToEmail() As String
    Public ToEmailAttrib() As String
    Public ToEmailName() As String
    Public ToEmailNameAttrib() As String

    Public FromEmail() As String
    Public FromEmailAttrib() As String
    Public FromEmailName() As String
    Public FromEmailNameAttrib() As String
    Public FilterBody() As String
    Public FilterBodyAttrib() As String

    Public UseSenderEmail() As Boolean
    Public Subject() As String
    Public SubjectAttrib() As String
    Public ContactFolderName() As String
    Public ContactFolderEntryID() As String
    Public ContactFolderStoreID() As String
    Public eMailFolderName() As String
    Public eMailFolderEntryID() As String
    Public eMailFolderStoreID() As String

    Public Name() As String
    Public NameAttrib() As String
    Public NameEOS() As String
    Public LName() As String
    Public LNameAttrib() As String
    Public LNameEOS() As String
    Public SplitName() As Boolean

    Public Address1() As String
    Public Address1Attrib() As String
    Public Address1EOS() As String

    Public Address2() As String
    Public Address2Attrib() As String
    Public Address2EOS() As String

    Public City() As String
    Public CityAttrib() As String
    Public CityEOS() As String

    Public State() As String
    Public StateAttrib() As String
    Public StateEOS() As String

    Public Zip() As String
    Public ZipAttrib() As String
    Public ZipEOS() As String

    Public Phone() As String
    Public PhoneAttrib() As String
    Public PhoneEOS() As String

    Public Comments() As String
    Public CommentsAttrib() As String
    Public CommentsEOS() As String

    Public Category() As String
    Public SMS() As Boolean

    Public UserFieldName1() As String
    Public UserFieldName2() As String
    Public UserFieldName3() As String
    Public UserFieldName4() As String
    Public UserFieldName5() As String
    Public UserFieldName6() As String
    Public UserFieldName7() As String
    Public UserFieldName8() As String
    Public UserFieldName9() As String
    Public UserFieldName0() As String

    Public UserFieldOutlookMap1() As String
    Public UserFieldOutlookMap1Attrib() As String
    Public UserFieldOutlookMap1EOS() As String
    Public UserFieldOutlookMap2() As String
    Public UserFieldOutlookMap2Attrib() As String
    Public UserFieldOutlookMap2EOS() As String
    Public UserFieldOutlookMap3() As String
    Public UserFieldOutlookMap3Attrib() As String
    Public UserFieldOutlookMap3EOS() As String
    Public UserFieldOutlookMap4() As String
    Public UserFieldOutlookMap4Attrib() As String
    Public UserFieldOutlookMap4EOS() As String
    Public UserFieldOutlookMap5() As String
    Public UserFieldOutlookMap5Attrib() As String
    Public UserFieldOutlookMap5EOS() As String
    Public UserFieldOutlookMap6() As String
    Public UserFieldOutlookMap6Attrib() As String
    Public UserFieldOutlookMap6EOS() As String
    Public UserFieldOutlookMap7() As String
    Public UserFieldOutlookMap7Attrib() As String
    Public UserFieldOutlookMap7EOS() As String
    Public UserFieldOutlookMap8() As String
    Public UserFieldOutlookMap8Attrib() As String
    Public UserFieldOutlookMap8EOS() As String
    Public UserFieldOutlookMap9() As String
    Public UserFieldOutlookMap9Attrib() As String
    Public UserFieldOutlookMap9EOS() As String
    Public UserFieldOutlookMap0() As String
    Public UserFieldOutlookMap0Attrib() As String
    Public UserFieldOutlookMap0EOS() As String

    Public SubjectMappedTo() As String
    Public ActiveProfile() As Boolean
    Public NoticeEmail() As String
    Public AttachVCard() As Boolean
    Public AddressType() As String
    Public MessageClass() As String

    ' WEBMAIL2CONTACT.com stuff
    Public WebRequest1 As System.Net.HttpWebRequest
    ''' <summary>
    ''' A single shared container, so cookies set by one response are sent again with any later
    ''' request that uses it.
    ''' </summary>
    Public CookieC As New System.Net.CookieContainer
    Public web As New System.Net.WebClient

    Public XMLToSend As String
    Public WroteAllXML As Boolean
    Public WroteXMLBatch As Short
    Public WrotePausePage As Boolean
    Public NoDataToSend As Boolean
    Public WebStep As Integer
    Public UID_PW_Passed As Boolean
    Public SubscriptionValid As Boolean

    Public SWExpired As Boolean
    Public SWRegistered As Boolean

#End Region

    ''' <summary>
    ''' The Office control-type value for a plain command button.
    ''' </summary>
    Private Const msoControlButton As Short = 1

    ''' <summary>
    ''' Declared with bounds 0 To -1, giving an empty array rather than Nothing, so UBound returns
    ''' -1 and the first added item lands at index 0.
    ''' </summary>
    Public QueueOfEmailsToProcess(0 To -1) As MessageIDs

    ''' <summary>
    ''' An EntryID is paired with the StoreID of the store holding the item, so the pair can locate
    ''' a message.
    ''' </summary>
    Public Structure MessageIDs
        Dim EntryID As String
        Dim StoreID As String
    End Structure

    ''' <summary>
    ''' With AddOne True the pair is appended; with AddOne False every entry whose EntryID matches
    ''' is removed. The caller is never told whether the call succeeded, because errors are only
    ''' logged.
    ''' </summary>
    Public Sub AddRemoveFromQueue(ByVal EntryId As String, ByVal StoreId As String, ByVal AddOne As Boolean)
        Try
            ' Writes a log line on every call, including every enqueue.
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

            Dim i As Integer
            Dim UBoundOfQueue As Integer

            ' For a new queue this is -1, so the first add grows the array to 0 To 0.
            UBoundOfQueue = UBound(QueueOfEmailsToProcess)

            'Add a queued email...
            'make copy of current array, increase size by one and add new entry in
            If AddOne = True Then
                ' ReDim Preserve copies the whole array on each add. There is no duplicate check,
                ' so the same message can be queued twice.
                ReDim Preserve QueueOfEmailsToProcess(0 To UBoundOfQueue + 1)
                QueueOfEmailsToProcess(UBoundOfQueue + 1).EntryID = EntryId
                QueueOfEmailsToProcess(UBoundOfQueue + 1).StoreID = StoreId
            Else 'Remove a queued email
                'Create a temporary array, loop thru current array and add to temp array
                'all items that doesn't match Entry Id
                Dim NewQueueOfEmailsToProcess(0 To -1) As MessageIDs
                ' Starts at -1 so the first kept entry goes to index 0; if nothing is kept, the
                ' new array stays empty at 0 To -1.
                Dim NewCounter As Integer = -1

                ' Loops through the current array and adds entryids to the new array
                For i = 0 To UBound(QueueOfEmailsToProcess)
                    ' Only EntryID is compared, and StoreId plays no part in removal. All matches
                    ' are dropped, so with a queue of A, B, A, removing A leaves just B.
                    If QueueOfEmailsToProcess(i).EntryID <> EntryId Then
                        NewCounter = NewCounter + 1
                        ReDim Preserve NewQueueOfEmailsToProcess(0 To NewCounter)
                        NewQueueOfEmailsToProcess(NewCounter).EntryID = QueueOfEmailsToProcess(i).EntryID
                        NewQueueOfEmailsToProcess(NewCounter).StoreID = QueueOfEmailsToProcess(i).StoreID
                    End If
                Next

                'Copy the new array back to the queue list
                ReDim QueueOfEmailsToProcess(0 To UBound(NewQueueOfEmailsToProcess))
                ' The queue now refers to the rebuilt array; in the A, B, A example UBound becomes
                ' 0.
                QueueOfEmailsToProcess = NewQueueOfEmailsToProcess

            End If

        Catch ex As System.Exception
            ' Exceptions are logged and swallowed rather than rethrown.
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
            & ", Message: " & ex.Message & ",  ERL: " & Erl(), True)
        End Try
    End Sub

End Module
