' Shared helpers for an Outlook add-in. They cover small value types for Outlook items, folders,
' templates and scheduled mail, and an OleDb routine that copies one field-mapping profile under a
' new name. Folder probes turn COM failures into fallback values, an HTTP form POST stops at
' redirects, and a new-mail event handler ties several of these together. The handler pauses the
' due-activity timer, then either checks a registration email or queues the message for the
' processing timer, and turns the due-activity timer back on in its Finally. Most routines log
' their entry and catch exceptions into the log, so callers see defaults such as False, 0, "xxx"
' or "X" rather than errors.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports System.Data


Partial Module Module1


    Public Enum ActTypes
        Appt = 0
        Task = 1
        Email = 2
    End Enum

    ''' <summary>
    ''' A WebSteps variable that has never been set holds 0, which is Done.
    ''' </summary>
    Public Enum WebSteps
        Done = 0
        Login = 1
        SendContacts = 2
        SendTasks = 3
        GetContacts = 4
        GetTasks = 5
    End Enum

    ''' <summary>
    ''' EntryID together with StoreID is the pair Outlook uses to find an item again in a given
    ''' store; Dim fields in a Structure are Public.
    ''' </summary>
    Public Structure OutlookItemAttributes
        Dim EntryID As String
        Dim StoreID As String
        Dim Name As String
    End Structure

    Public Structure TemplateInfo
        Friend HTML As String
        Friend Subject As String
    End Structure

    Public Structure EmList
        Friend SendIt As Boolean
        Friend DueDate As Date
        Friend Subject As String
        Friend CancelIt As Boolean
    End Structure

    Public Structure CustomFormType
        Friend Friendly As String
        Friend MC As String
    End Structure

    ''' <summary>
    ''' Copies every mapped column of the fieldmappings row for CurrentName into a new row whose
    ''' ProfileName is NewName, using INSERT ... SELECT with a parameter as the first selected
    ''' value. If no row matches CurrentName, nothing is inserted and no error is raised. Any
    ''' failure is written to the log and swallowed, so the caller cannot tell a failed clone from a
    ''' successful one.
    ''' </summary>
    Public Sub CloneRecord(ByVal NewName, ByVal CurrentName)
        Dim gSQLString As String
10:
        Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)

30:

40:

50:

60:

70:

80:         gSQLString = " insert into fieldmappings select ? as  ProfileName , Subject, SubjectAttrib, ToEmail, ToEmailAttrib, ToEmailName, ToEmailNameAttrib, FromEmail, FromEmailAttrib, FromEmailName, " & _
                " FromEmailNameAttrib, FilterBody, FilterBodyAttrib, ContactFolderName, ContactFolderEntryID, ContactFolderStoreID, eMailFolderName, " & _
                " eMailFolderEntryID, eMailFolderStoreID, Name, NameAttrib, email, emailAttrib, Address1, Address1Attrib, Address2, Address2Attrib, City, CityAttrib, " & _
                " State, StateAttrib, Zip, ZipAttrib, Phone, PhoneAttrib, Comments, CommentsAttrib, UserFieldName1, UserFieldName2, UserFieldName3, " & _
                " UserFieldName4, UserFieldName5, UserFieldName6, UserFieldName7, UserFieldName8, UserFieldName9, UserFieldName0, UserFieldOutlookMap1, " & _
                " UserFieldOutlookMap1Attrib, UserFieldOutlookMap2, UserFieldOutlookMap2Attrib, UserFieldOutlookMap3, UserFieldOutlookMap3Attrib, " & _
                " UserFieldOutlookMap4, UserFieldOutlookMap4Attrib, UserFieldOutlookMap5, UserFieldOutlookMap5Attrib, UserFieldOutlookMap6, " & _
                " UserFieldOutlookMap6Attrib, UserFieldOutlookMap7, UserFieldOutlookMap7Attrib, UserFieldOutlookMap8, UserFieldOutlookMap8Attrib, " & _
                " UserFieldOutlookMap9, UserFieldOutlookMap9Attrib, UserFieldOutlookMap0, UserFieldOutlookMap0Attrib, UseSenderEmail, Address1EOSText, " & _
                " Address2EOSText, CityEOSText, CommentsEOSText, NameEOSText, PhoneEOSText, StateEOSText, SubjectMappedTo, " & _
                " UserFieldOutlookMap0EOSText, UserFieldOutlookMap1EOSText, UserFieldOutlookMap2EOSText, UserFieldOutlookMap3EOSText, " & _
                " UserFieldOutlookMap4EOSText, UserFieldOutlookMap5EOSText, UserFieldOutlookMap6EOSText, UserFieldOutlookMap7EOSText, " & _
                " UserFieldOutlookMap8EOSText, UserFieldOutlookMap9EOSText, ZipEOSText, eMailAttribEOSText, LName, LNameAttrib, " & _
                " LNameEOSText, SplitName, " & _
                " Category, SMS, NoticeEmail, ActiveProfile, AttachVCard, AddressType, MessageClass " & _
                " from fieldmappings where profilename = ?"
            Dim conn As OleDb.OleDbConnection
            Dim StrConnectionString As String
90:         StrConnectionString = My.Settings.WebMailToContactConnectionString

100:        conn = New OleDb.OleDbConnection(StrConnectionString)
110:        conn.Open()
120:        Dim CloneCmd As New OleDb.OleDbCommand(gSQLString, conn)
            ' OleDb parameters are matched by position, not name, so NewName must be added before
            ' CurrentName to fill the first ? (ProfileName) and then the WHERE clause. Appending
            ' "" turns Nothing into an empty string.
            CloneCmd.Parameters.AddWithValue("NewName", NewName & "")
            CloneCmd.Parameters.AddWithValue("CurrentName", CurrentName & "")
130:        CloneCmd.ExecuteNonQuery()
140:        conn.Close()
150:
        Catch ex As Exception
160:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                         & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
170:
        End Try
    End Sub

    ''' <summary>
    ''' Besides testing, this makes the first open form whose Name matches visible and brings it to
    ''' the front. A True result therefore means the existing window is already shown and a new
    ''' instance need not be created. It returns False when nothing matches or when enumeration
    ''' throws.
    ''' </summary>
    Public Function IsFormOpen(ByVal FormName As String) As Boolean
        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
            Dim frm As Form
            IsFormOpen = False
            For Each frm In Application.OpenForms
                If frm.Name = FormName Then
                    frm.Visible = True
                    frm.BringToFront()
                    IsFormOpen = True
                    Exit For
                End If
            Next frm
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                         & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Function

    ''' <summary>
    ''' Wraps a new Outlook MailItem in a COM object created by ProgID and sets the subject, body
    ''' and recipient on the wrapper, not on the item, then sends through it. Both COM references
    ''' are released only on the success path. A failure is logged, and the caller gets no signal.
    ''' </summary>
    Public Sub SendSafeEmail(ByVal Subject, ByVal ToEM, ByVal Body)
        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
            Dim outitem As Outlook.MailItem
            Dim objRedemption As Object
            outitem = gOutlook.CreateItem(Outlook.OlItemType.olMailItem)
            objRedemption = CreateObject("WM2CRedLib.WM2CSafeMailItem")
            objRedemption.item = outitem
            objRedemption.Subject = Subject
            objRedemption.Body = Body
            objRedemption.To = ToEM
            objRedemption.send()
            System.Runtime.InteropServices.Marshal.ReleaseComObject(outitem)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(objRedemption)
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                         & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
        End Try
    End Sub

    ''' <summary>
    ''' Posts a form body with the caller's cookie jar and credentials, with automatic redirects
    ''' turned off. For 302 Found it returns the Location header instead of following it; for any
    ''' other status it returns the trimmed body text. The cookies parameter must not be Nothing,
    ''' since response cookies are added to it. Exceptions, including the WebException that
    ''' GetResponse raises for error statuses, reach the caller.
    ''' </summary>
    Public Function HttpPostRedirect(ByVal uri As String, ByVal data As String, _
        ByVal networkCredentials As System.Net.NetworkCredential, ByVal cookies As _
        System.Net.CookieContainer) As String

        Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create(uri)

        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        request.UserAgent = "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.1; SV1; " & _
            ".NET CLR 2.0.50727)"
        request.KeepAlive = True ' or false ; doesn't seem to matter
        request.CookieContainer = cookies
        request.Credentials = networkCredentials
        request.AllowAutoRedirect = False

        ' ContentLength must equal the byte count. ASCII encoding replaces non-ASCII characters
        ' with '?', so data should already be URL-encoded.
        Dim buffer As Byte() = System.Text.Encoding.ASCII.GetBytes(data)
        request.ContentLength = buffer.Length

        Dim stream As System.IO.Stream = request.GetRequestStream()
        stream.Write(buffer, 0, buffer.Length)
        stream.Close()

        Dim response As System.Net.HttpWebResponse = request.GetResponse()
        If response Is System.DBNull.Value Then
            HttpPostRedirect = System.DBNull.Value.ToString
            Exit Function
        End If
        ' Merging the response cookies under the request URI lets a following call with the same
        ' container carry the session, for example a login followed by a data post.
        cookies.Add(request.RequestUri, response.Cookies)

        Dim responseData As String
        ' return what we expect is the final destination
        If response.StatusCode = Net.HttpStatusCode.Found Then
            ' Only 302 is treated as a redirect; 301, 303 or 307 fall through and return the
            ' response body.
            responseData = response.Headers.Item("Location")
        Else
            Dim stream3 As New System.IO.StreamReader(response.GetResponseStream())

            responseData = stream3.ReadToEnd().Trim()
        End If
        ' Closing the response closes its stream too and frees the connection for the next call.
        response.Close()
        Return responseData
    End Function

    ''' <summary>
    ''' Returns the folder's default message class, or the placeholder "xxx" when reading it throws,
    ''' for example through a stale folder reference.
    ''' </summary>
    Function GetMessageClass(ByVal MAPIFolder As Outlook.MAPIFolder) As String

        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
            Return MAPIFolder.DefaultMessageClass
        Catch ex As Exception
            WriteLogFile("Could not get the message class (" & ex.Message & ") returning xxx", True)
            Err.Clear()
            Return "xxx"
        End Try
    End Function

    Function ValidFolder(ByVal MAPIFolder As Outlook.MAPIFolder) As Boolean
        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
            ' Reading Name only probes the folder: if the COM reference cannot be used the read
            ' throws and the result becomes False. The value itself is discarded.
            Dim Temp As String = MAPIFolder.Name
            Return True
        Catch ex As Exception
            WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                         & ", Message: " & ex.Message & ",  ERL: " & Err.Erl, True)
            Err.Clear()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' valid tells whether the other fields came from a real folder or are the "X"/0 placeholders
    ''' set by FolderAttributes.
    ''' </summary>
    Public Structure FolderAtts
        Friend EntryID As String
        Friend StoreID As String
        Friend Name As String
        Friend MessageClass As String
        Friend FolderCount As Integer
        Friend valid As Boolean
    End Structure

    ''' <summary>
    ''' Reads all folder properties in one Try, so a single failing property discards the rest. The
    ''' result then carries placeholder values with valid False, and callers should test valid
    ''' rather than the strings.
    ''' </summary>
    Function FolderAttributes(ByVal MAPIFolder As Outlook.MAPIFolder) As FolderAtts

        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
            Dim FAtt As Module1.FolderAtts
            FAtt.Name = MAPIFolder.Name
            FAtt.MessageClass = MAPIFolder.DefaultMessageClass
            FAtt.EntryID = MAPIFolder.EntryID
            FAtt.StoreID = MAPIFolder.StoreID
            FAtt.FolderCount = MAPIFolder.Folders.Count
            FAtt.valid = True
            Return FAtt
        Catch ex As Exception
            WriteLogFile("FolderAttributes could not get an attribute, returning default error values", True)
            Err.Clear()
            Dim FAtt1 As Module1.FolderAtts

            FAtt1.Name = "X"
            FAtt1.MessageClass = "X"
            FAtt1.EntryID = "X"
            FAtt1.StoreID = "X"
            FAtt1.FolderCount = 0
            FAtt1.valid = False
            Return FAtt1
        End Try
    End Function

    Public Function GetFolderCount(ByVal MAPIFolder As Outlook.MAPIFolder) As Integer
        Try
            WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name, True)
            Return MAPIFolder.Folders.Count
        Catch ex As Exception
            WriteLogFile("Could not get the folder count, returning 0 ", True)
            Err.Clear()
            ' A failure returns 0, the same value as a folder with no subfolders.
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Writes Outlook.exe.config into the directory of the running executable. The file enables the
    ''' legacy v2 runtime activation policy with v4.0 as the supported runtime, letting assemblies
    ''' built for the older CLR load in a v4 process. Dir$ returns "" only when no file matches, so
    ''' an existing config is never overwritten. File errors are not caught here.
    ''' </summary>
    Public Sub WriteOutlookConfigFile()
        Dim FileName As String = ""
        Dim ConfigContents As String = "<?xml version=""1.0""?> " & vbCrLf & _
        "<configuration> " & vbCrLf & _
        "<startup useLegacyV2RuntimeActivationPolicy=""true"">" & vbCrLf & _
        "<supportedRuntime version=""v4.0"" sku="".NETFramework,Version=v4.0""/>" & vbCrLf & _
        "</startup>" & vbCrLf & _
        "</configuration> "
        FileName = Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath) & "\Outlook.exe.config"
        If Dir$(FileName) = "" Then
            'File doesn't exist so write it
            Using outfile As New StreamWriter(FileName)
                outfile.WriteLine(ConfigContents)
                outfile.Close()

            End Using
        End If
    End Sub

    ''' <summary>
    ''' Runs for each new-mail event from RDO_Session. The due-activity timer is switched off for
    ''' the whole handler and switched back on in Finally, so due-activity checks do not run while a
    ''' message is being handled. Items that are not mail, such as reports, fail TryCast and are
    ''' ignored.
    ''' </summary>
    Private Sub RDO_Session_OnNewMail(ByVal EntryID As String) Handles RDO_Session.OnNewMail
        Dim objItem As Outlook.MailItem
        Dim TheAddin As AddinModule
        Dim objNamespace As Outlook._NameSpace

        Try
20:         WriteLogFile("Entering: " & System.Reflection.MethodBase.GetCurrentMethod().Name & _
                         ", EM: " & EntryID.ToString, True)
            ' TheAddin is tested for Nothing in Finally because an exception before this
            ' assignment would leave it unset.
            TheAddin = CType(AddinModule.CurrentInstance, AddinModule)

110:
            ' GetItemFromID is called without a store ID, so the EntryID is resolved against the
            ' default store.
            objNamespace = gOutlook.GetNamespace("MAPI")
30:         TheAddin.tmrCheckForDueActs.Enabled = False
140:

150:        objItem = TryCast(objNamespace.GetItemFromID(EntryID.ToString, System.Type.Missing), Outlook.MailItem)
160:        If Not objItem Is Nothing Then
170:            If objItem.Subject = "Registration Codes for WebMail2Contact" And objItem.Body.IndexOf("Registration Code:") > 0 Then
                    ' A registration email needs the exact subject and the body marker at an index
                    ' above 0. sBody, a field shared across the module, is set before the three
                    ' GetEmailAttrib calls, which take no body argument. An accepted code clears
                    ' SWExpired; a rejected one is logged and reported by email through
                    ' SendSafeEmail. Any other mail is queued by EntryID and parent StoreID only
                    ' while SWExpired is False, and then the processing timer is enabled. The item
                    ' is released in an inner Finally even if queueing throws, and while expired
                    ' the mail is left untouched.
                    Dim RegistrationCode As String, eMail As String, FName As String

180:                sBody = objItem.Body

190:                FName = GetEmailAttrib("Name:", "EOL", "", False, True)

200:                eMail = GetEmailAttrib("eMail:", "EOL", "", False, True)

210:                RegistrationCode = GetEmailAttrib("WebMail To Contact Registration code::", "EOL", "", False, True)

220:                If ValidateRegistration(Trim(FName), "", "", Trim(eMail), RegistrationCode, True) Then
230:                    TheAddin.WriteStatus("****** Software is now Registered")
240:                    SWExpired = False
250:
                    Else
260:                    WriteLogFile("!!!!!!!!!!Registration Code was not accepted. FName:" & FName _
                                     & ", Email: " & eMail & ", Reg Code: " & RegistrationCode, True)
270:                    SendSafeEmail("Failed Registration", "Support@vendor.example", "FName:" & FName _
                                   & ", Email: " & eMail & ", Reg Code: " & RegistrationCode)
280:
                    End If
290:
                Else
300:                If SWExpired = False Then     '' if it is not a registration email and we are not expired then
                        '' process the email( let it flow thru )
310:                    Try
320:                        AddRemoveFromQueue(objItem.EntryID.ToString, objItem.Parent.StoreId.ToString, True)
330:                        TheAddin.TmrProcessEmail.Enabled = True
340:
                        Finally
350:                        System.Runtime.InteropServices.Marshal.ReleaseComObject(objItem)
360:
                        End Try
370:
                    End If
380:
                End If
390:
            End If
490:
        Catch ex As Exception
500:        WriteLogFile("Error Sub: " & System.Reflection.MethodBase.GetCurrentMethod().Name _
                         & ", Message: " & ex.ToString & ",  ERL: " & Err.Erl, True)
510:
        Finally
480:        If TheAddin IsNot Nothing Then TheAddin.tmrCheckForDueActs.Enabled = True
        End Try
    End Sub
End Module
