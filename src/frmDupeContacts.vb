''' <summary>
''' Finds duplicate contacts across the folders in ContactFolders by e-mail address, after a
''' five-second countdown. Timer1 ticks once a second and, on the sixth tick, runs GetDupes on the
''' UI thread. GetDupes walks every item in each folder and passes each contact's first e-mail
''' address to DupContact. DupContact searches every folder for other contacts holding that address
''' in any of their three e-mail fields, adding one ListBox1 line per match. Pressing Escape on the
''' form or the list box sets QuitLoop, which both loops check after each item to end the scan
''' early.
''' </summary>
Public Class frmDupeContacts
    Friend QuitLoop As Boolean = False
    ''' <summary>
    ''' Counts timer ticks from 0 up to 5; the scan starts on the tick that finds it at 5.
    ''' </summary>
    Friend countDown As Integer = 0  'used to display a countdown timer

    Private Sub frmDupeContacts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        'Careful!! we have a push button on the form that closes the form..so "escape" will do the same thing..

        If e.KeyChar = Chr(27) Then
            ' Takes effect only because GetDupes calls Application.DoEvents, which lets this key
            ' event run in the middle of the scan.
            QuitLoop = True
        End If

    End Sub

    Private Sub frmDupeContacts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Timer1.Interval = 1000 ' a second
        Timer1.Enabled = True
    
    End Sub

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns one "FullName in Folder" line per distinct matching contact, other than
    ''' currentEntryID, joined by CrLf. Returns "" when email is empty, when nothing matches, or
    ''' when an exception is logged.
    ''' </summary>
    Public Function DupContact(ByVal email As String, ByVal currentEntryID As String, ByVal FullName As String, ByVal FolderName As String) As String

        Try

            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod.Name, True)

            Dim cign As String = "" 'collect the matched dupe contacts
            Dim lstEntryIDs(-1) As String
            'do some looking in the folders and files
            Dim myNameSpace As Outlook.NameSpace
            Dim oFolder As Outlook.MAPIFolder
            Dim oItems As Outlook.Items
            Dim j As Integer
            myNameSpace = gOutlook.GetNamespace("MAPI")
            ' Starts at -1 so the first match gives index 0 when lstEntryIDs is grown.
            Dim counter As Integer = -1
            For j = 0 To UBound(ContactFolders)
                If email <> "" Then

                    Dim strFilter As String
                    Dim i As Integer

                    ' Quotes inside the address are doubled so they stay inside the filter's
                    ' quoted value, e.g. o'neil@x becomes o''neil@x.
                    strFilter = "[Email1Address]='" & Replace(email, "'", "''") & "' or [Email2Address] = '" & Replace(email, "'", "''") & "' or [Email3Address] = '" & Replace(email, "'", "''") & "'"

                    oFolder = myNameSpace.GetFolderFromID(ContactFolders(j).EntryID, ContactFolders(j).StoreID)
                    oItems = oFolder.Items.Restrict(strFilter)

                    For i = 1 To oItems.Count
                        If currentEntryID <> oItems.Item(i).entryid Then 'if match is found increment the counter but exclude the current contact

                            counter = counter + 1
                            'run gc.collect every iteration to minimize resource usage
                            GC.Collect()
                            ' The IDs are joined and wrapped with Chr(0) so that only whole IDs
                            ' match. For example, the list {A, B} becomes \0A\0B\0, and searching
                            ' it for \0B\0 finds B, so B is not listed twice.
                            If InStr(1, Chr(0) & Join(lstEntryIDs, Chr(0)) & Chr(0), Chr(0) & oItems.Item(i).entryid & Chr(0), CompareMethod.Binary) = 0 Then
                                cign = cign & IIf(cign = "", "", vbCrLf) & oItems.Item(i).FullName & " in " & oItems.Item(i).parent.name.ToString 'include the folder name that matched
                                ListBox1.Items.Add(FullName & " in the folder " & FolderName & " matches the contact " & oItems.Item(i).FullName & " in the folder " & oItems.Item(i).parent.name.ToString)
                                ReDim Preserve lstEntryIDs(counter)
                                lstEntryIDs(counter) = oItems.Item(i).entryid
                            End If
                        End If
                        If QuitLoop = True Then Exit For
                    Next

                End If
                If QuitLoop = True Then Exit For
            Next
            DupContact = cign
            myNameSpace = Nothing
            oFolder = Nothing
            oItems = Nothing

            GC.Collect()
        Catch ex As Exception
            WriteLogFile("ERROR in " & System.Reflection.MethodBase.GetCurrentMethod.Name & " ==>" & ex.ToString, True)
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Results appear only through ListBox1, because the string DupContact returns is discarded
    ''' here.
    ''' </summary>
    Public Sub GetDupes()
        Dim i As Integer
        Dim j As Integer
        'do some looking in the folders and files
        Dim myNameSpace As Outlook.NameSpace
        Dim oFolder As Outlook.MAPIFolder
        Dim oItems As Outlook.Items
        myNameSpace = gOutlook.GetNamespace("MAPI")
        Dim counter As Integer = -1
        ListBox1.Items.Clear()
        For i = 0 To UBound(ContactFolders)

            oFolder = myNameSpace.GetFolderFromID(ContactFolders(i).EntryID, ContactFolders(i).StoreID)
            oItems = oFolder.Items

            For j = 1 To oItems.Count
                ' Counts every item, non-contacts included, so the status bar's first item is
                ' number 0.
                counter = counter + 1
                'run gc.collect every iteration to minimize resource usage
                GC.Collect()
                Application.DoEvents() 'free up the time
                ' A distribution list in the folder has no e-mail address or name of its own.
                If Not TypeOf oItems.Item(j) Is Outlook.ContactItem Then Continue For
                ' Only Email1Address is used as the search key, although the filter compares it
                ' with all three addresses of the other contacts.
                DupContact(oItems.Item(j).Email1Address, oItems.Item(j).entryid.ToString, oItems.Item(j).fullname.ToString, oItems.Item(j).parent.name.ToString)
                StatusBar.Text = "Processing item #: " & counter.ToString & " in Folder=" & oItems.Item(j).parent.name.ToString & ", item: " & oItems.Item(j).fullname.ToString
                If QuitLoop = True Then Exit For
            Next
            If QuitLoop = True Then Exit For
        Next
        myNameSpace = Nothing
        oFolder = Nothing
        oItems = Nothing

        GC.Collect()
        StatusBar.Text = "Complete looking for Duplicates"

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Ticks 1 to 5 show 4 down to 0 seconds. Str adds a leading space to positive numbers, so
        ' the message reads "in  4 seconds".
        If countDown = 5 Then
            ' Stopping the timer first matters because the DoEvents calls inside GetDupes would
            ' otherwise let further ticks start GetDupes again.
            Timer1.Enabled = False
            Button1.Text = "Press Escape to quit"
            'disable the button until the run is over
            Button1.Enabled = False
            GetDupes()
            Button1.Text = "Close"
            Button1.Enabled = True
        Else
            countDown = countDown + 1
            StatusBar.Text = "Scan will start in " & Str(5 - countDown) & " seconds"
        End If


    End Sub

    Private Sub ListBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListBox1.KeyPress
        If e.KeyChar = Chr(27) Then
            QuitLoop = True
        End If

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
