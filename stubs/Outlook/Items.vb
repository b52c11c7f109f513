' Stand-in for the Outlook object model: the items (mail, contact, appointment, task) with their links,
' attachments and user properties. The store is a directory tree on disk (see Application.vb); each saved
' item is one UTF-8 text file in its folder's directory, for example:
'
'   MessageClass: IPM.Contact.Lead
'   FullName: Ann Lee
'   BusinessAddress: 1 Main St\r\nSpringfield
'   UserProperty.Source: web form
'   Link: <EntryID of a linked item>
'   Attachment: <path of an attached file>
'
'   The body, its lines ending in CRLF.
'
' One "Property: value" line per property that differs from a new item's; in values, a backslash is
' written \\, CR \r and LF \n, so multi-line values stay on one line. Dates are yyyy-MM-dd HH:mm:ss.

Namespace Microsoft.Office.Interop.Outlook

    Public MustInherit Class OutlookItem
        Friend Folder As MAPIFolder   ' where the item is, or where its first Save puts it
        Friend FilePath As String     ' Nothing until first saved
        Private ReadOnly unknown As New Dictionary(Of String, String) ' lines of the file with no property here, kept as read

        Protected Sub New(cls As OlObjectClass)
            [Class] = cls
        End Sub

        Public ReadOnly Property [Class] As OlObjectClass
        Public Property MessageClass As String
        Public Property Subject As String
        Public Property Categories As String
        Public Property UnRead As Boolean
        Public Overridable Property Body As String
        Public ReadOnly Property Links As New Links
        Public ReadOnly Property Attachments As New Attachments
        Public ReadOnly Property UserProperties As New UserProperties

        ' Like Outlook's: empty until the item is saved, and changed by a move.
        Public ReadOnly Property EntryID As String
            Get
                Return If(FilePath Is Nothing, "", Folder.NS.IdOf(FilePath))
            End Get
        End Property

        Public ReadOnly Property Parent As MAPIFolder
            Get
                Return Folder
            End Get
        End Property

        Public Sub Save()
            If FilePath Is Nothing Then FilePath = NewFile(Folder.Dir, Now.ToString("yyyyMMdd-HHmmss-fff"))
            File.WriteAllText(FilePath, ToText())
        End Sub

        ' Moves the item's file (unsaved: saves it there); this object follows it.
        Public Function Move(DestFldr As MAPIFolder) As Object
            If FilePath IsNot Nothing AndAlso DestFldr.Dir <> Folder.Dir Then
                Dim target = NewFile(DestFldr.Dir, Path.GetFileNameWithoutExtension(FilePath))
                File.Move(FilePath, target)
                FilePath = target
            End If
            Folder = DestFldr
            If FilePath Is Nothing Then Save()
            Return Me
        End Function

        ' A plain window showing the item as it is stored; a mail not yet sent gets a Send button.
        Public Sub Display(Optional Modal As Object = False)
            Dim form As New Form With {.Text = MessageClass, .Width = 640, .Height = 480}
            form.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Text = ToText()})
            If TypeOf Me Is MailItem AndAlso FilePath Is Nothing Then
                Dim send As New Button With {.Text = "Send", .Dock = DockStyle.Bottom}
                AddHandler send.Click, Sub()
                                           DirectCast(Me, MailItem).Send()
                                           form.Close()
                                       End Sub
                form.Controls.Add(send)
            End If
            If CBool(Modal) Then form.ShowDialog() Else form.Show()
        End Sub

        Private Shared Function NewFile(dir As String, stem As String) As String
            Dim file = Path.Combine(dir, stem & ".txt"), n = 1
            While IO.File.Exists(file)
                file = Path.Combine(dir, stem & "-" & n & ".txt")
                n += 1
            End While
            Return file
        End Function

        ' The stored properties: every settable one, the body apart.
        Private Function Fields() As IEnumerable(Of PropertyInfo)
            Return [GetType]().GetProperties().Where(Function(p) p.CanWrite AndAlso p.Name <> "Body")
        End Function

        Private Function Field(name As String) As PropertyInfo
            Return Fields().FirstOrDefault(Function(f) String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Friend Function FieldText(name As String) As String
            Dim p = Field(name)
            Return If(p Is Nothing, "", Format(p.GetValue(Me)))
        End Function

        Private Shared Function Format(value As Object) As String
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            Return Convert.ToString(value, CultureInfo.InvariantCulture)
        End Function

        Friend Function ToText() As String
            Dim text As New StringBuilder, blank = Activator.CreateInstance([GetType](), True)
            Dim line = Sub(name As String, value As String) text.Append(name & ": " & If(value, "").Replace("\", "\\").Replace(vbCr, "\r").Replace(vbLf, "\n") & vbCrLf)
            For Each p In Fields().OrderBy(Function(f) f.Name <> "MessageClass")
                Dim value = Format(p.GetValue(Me))
                If value <> Format(p.GetValue(blank)) Then line(p.Name, value)
            Next
            For Each u In UserProperties.List
                line("UserProperty." & u.Name, Format(u.Value))
            Next
            Links.Values.ForEach(Sub(l) line("Link", l))
            Attachments.Values.ForEach(Sub(a) line("Attachment", a))
            For Each u In unknown
                line(u.Key, u.Value)
            Next
            Return text.Append(vbCrLf).Append(If(Body, "").Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)).ToString()
        End Function

        Friend Shared Function Load(folder As MAPIFolder, file As String) As OutlookItem
            Dim item = FromText(IO.File.ReadAllText(file), folder)
            item.FilePath = file
            Return item
        End Function

        ' An unsaved item from the text of an item file; the headers end at the first blank line.
        Friend Shared Function FromText(text As String, folder As MAPIFolder) As OutlookItem
            Dim lines = text.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
            Dim n = Array.IndexOf(lines, "")
            If n < 0 Then n = lines.Length
            Dim head = lines.Take(n).Where(Function(l) l.Contains(":")).Select(Function(l) New With {
                .Key = l.Substring(0, l.IndexOf(":")).Trim(),
                .Value = Regex.Replace(l.Substring(l.IndexOf(":") + 1).TrimStart(), "\\([\\rn])", Function(m) If(m.Value = "\r", vbCr, If(m.Value = "\n", vbLf, "\")))}).ToList()
            Dim item = Create(If(head.LastOrDefault(Function(h) h.Key = "MessageClass")?.Value, "IPM.Note"), folder)
            For Each h In head
                Dim p = item.Field(h.Key)
                If p IsNot Nothing Then
                    p.SetValue(item, Convert.ChangeType(h.Value, p.PropertyType, CultureInfo.InvariantCulture))
                ElseIf h.Key.StartsWith("UserProperty.") Then
                    item.UserProperties.Add(h.Key.Substring(13)).Value = h.Value
                ElseIf h.Key = "Link" Then
                    item.Links.Values.Add(h.Value)
                ElseIf h.Key = "Attachment" Then
                    item.Attachments.Values.Add(h.Value)
                Else
                    item.unknown(h.Key) = h.Value
                End If
            Next
            item.Body = String.Join(vbCrLf, lines.Skip(n + 1))
            Return item
        End Function

        Friend Shared Function Create(messageClass As String, folder As MAPIFolder) As OutlookItem
            Dim mc = messageClass.ToUpperInvariant()
            Dim item As OutlookItem = If(mc.StartsWith("IPM.CONTACT"), New ContactItem(), If(mc.StartsWith("IPM.APPOINTMENT"), New AppointmentItem(),
                                      If(mc.StartsWith("IPM.TASK"), New TaskItem(), CType(New MailItem(), OutlookItem))))
            item.MessageClass = messageClass
            item.Folder = folder
            Return item
        End Function
    End Class

    Public Class MailItem
        Inherits OutlookItem

        Friend Sub New()
            MyBase.New(OlObjectClass.olMail)
        End Sub

        Public Property [To] As String
        Public Property CC As String
        Public Property SenderName As String
        Public Property SenderEmailAddress As String
        Public Property ReceivedTime As Date
        Public Property HTMLBody As String

        ' As in Outlook, a mail with only an HTML body has that body's text as its Body.
        Public Overrides Property Body As String
            Get
                If MyBase.Body <> "" OrElse HTMLBody = "" Then Return MyBase.Body
                Dim text = Regex.Replace(HTMLBody, "<br\s*/?>|</p>|</div>|</tr>", vbCrLf, RegexOptions.IgnoreCase)
                Return WebUtility.HtmlDecode(Regex.Replace(text, "<(head|style|script)\b[\s\S]*?</\1>|<[^>]*>", "", RegexOptions.IgnoreCase))
            End Get
            Set(value As String)
                MyBase.Body = value
            End Set
        End Property

        ' Sending files the mail in Sent Items, from the current user; it needs a recipient, as in Outlook.
        Public Sub Send()
            If [To] = "" AndAlso CC = "" Then Throw New COMException("There must be at least one name or contact group in the To, Cc, or Bcc box.")
            If SenderEmailAddress = "" Then SenderName = Folder.NS.CurrentUser.Name : SenderEmailAddress = Folder.NS.CurrentUser.Address
            Dim sent = Folder.NS.GetDefaultFolder(OlDefaultFolders.olFolderSentMail)
            If FilePath Is Nothing Then Folder = sent Else Move(sent)
            Save()
        End Sub
    End Class

    Public Class ContactItem
        Inherits OutlookItem

        Friend Sub New()
            MyBase.New(OlObjectClass.olContact)
        End Sub

        Private name As String

        ' Setting FullName also sets FirstName and LastName, as Outlook does.
        Public Property FullName As String
            Get
                Return name
            End Get
            Set(value As String)
                name = value
                Dim words = If(value, "").Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                FirstName = words.FirstOrDefault()
                ' Only the first and last words are kept here, and a one-word name leaves LastName
                ' Nothing. Outlook's own parsing also fills MiddleName and recognizes titles and
                ' suffixes, whereas "Dr. Ann B. Lee" gives FirstName "Dr." in this stub.
                LastName = If(words.Length > 1, words.Last(), Nothing)
            End Set
        End Property

        Public Property FirstName As String
        Public Property LastName As String
        Public Property Title As String
        Public Property CompanyName As String
        Public Property Department As String
        Public Property JobTitle As String
        Public Property Profession As String
        Public Property OfficeLocation As String
        Public Property Account As String
        Public Property GovernmentIDNumber As String
        Public Property OrganizationalIDNumber As String
        Public Property Email1Address As String
        Public Property Email2Address As String
        Public Property Email3Address As String
        Public Property BusinessHomePage As String
        Public Property PersonalHomePage As String
        Public Property WebPage As String
        Public Property FTPSite As String
        Public Property BusinessTelephoneNumber As String
        Public Property Business2TelephoneNumber As String
        Public Property BusinessFaxNumber As String
        Public Property CompanyMainTelephoneNumber As String
        Public Property HomeTelephoneNumber As String
        Public Property Home2TelephoneNumber As String
        Public Property HomeFaxNumber As String
        Public Property MobileTelephoneNumber As String
        Public Property OtherTelephoneNumber As String
        Public Property OtherFaxNumber As String
        Public Property AssistantTelephoneNumber As String
        Public Property CallbackTelephoneNumber As String
        Public Property CarTelephoneNumber As String
        Public Property ISDNNumber As String
        Public Property PagerNumber As String
        Public Property RadioTelephoneNumber As String
        Public Property TelexNumber As String
        Public Property TTYTDDTelephoneNumber As String
        Public Property BusinessAddress As String
        Public Property HomeAddress As String
        Public Property HomeAddressStreet As String
        Public Property HomeAddressCity As String
        Public Property HomeAddressState As String
        Public Property HomeAddressPostalCode As String
        Public Property HomeAddressCountry As String
        Public Property HomeAddressPostOfficeBox As String
        Public Property OtherAddress As String
        Public Property OtherAddressStreet As String
        Public Property OtherAddressCity As String
        Public Property OtherAddressState As String
        Public Property OtherAddressPostalCode As String
        Public Property OtherAddressCountry As String
        Public Property OtherAddressPostOfficeBox As String
        Public Property AssistantName As String
        Public Property ManagerName As String
        Public Property Spouse As String
        Public Property Children As String
        Public Property Hobby As String
        Public Property ReferredBy As String
        Public Property Mileage As String
        Public Property User1 As String
        Public Property User2 As String
        Public Property User3 As String
        Public Property User4 As String
        Public Property Birthday As Date
        Public Property Anniversary As Date
    End Class

    Public Class AppointmentItem
        Inherits OutlookItem

        Friend Sub New()
            MyBase.New(OlObjectClass.olAppointment)
        End Sub

        Public Property Start As Date
        Public Property Duration As Integer = 30
        Public Property ReminderSet As Boolean
        Public Property ReminderMinutesBeforeStart As Integer = 15
    End Class

    Public Class TaskItem
        Inherits OutlookItem

        Friend Sub New()
            MyBase.New(OlObjectClass.olTask)
        End Sub

        Public Property DueDate As Date
        Public Property ReminderSet As Boolean
    End Class

    ' Links and Attachments: stored with the item as EntryIDs and file paths.
    Public MustInherit Class ItemReferences
        Friend ReadOnly Values As New List(Of String)

        Public ReadOnly Property Count As Integer
            Get
                Return Values.Count
            End Get
        End Property

        Protected Sub AddSaved(value As String)
            If value = "" Then Throw New COMException("The item must be saved first.")
            Values.Add(value)
        End Sub
    End Class

    Public Class Links
        Inherits ItemReferences

        Public Sub Add(Item As Object)
            AddSaved(DirectCast(Item, OutlookItem).EntryID)
        End Sub
    End Class

    Public Class Attachments
        Inherits ItemReferences

        ' A file is kept as its path; an item (by reference or embedded) as the path of its stored file.
        Public Sub Add(Source As Object, Optional AttachmentType As Object = Nothing, Optional Position As Object = Nothing, Optional DisplayName As Object = Nothing)
            ' Only a path is recorded here, and AttachmentType, Position and DisplayName are
            ' ignored, whereas Outlook copies the file's content into the item.
            AddSaved(If(TypeOf Source Is String, Path.GetFullPath(CStr(Source)), DirectCast(Source, OutlookItem).FilePath))
        End Sub
    End Class

    Public Class UserProperties
        Friend ReadOnly List As New List(Of UserProperty)

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        ''' <summary>
        ''' PropertyType, AddToFolderFields and DisplayFormat are ignored. Value keeps whatever
        ''' object is assigned, and after a reload from the item file it comes back as a String.
        ''' Outlook holds the value as the declared type.
        ''' </summary>
        Public Function Add(Name As String, Optional PropertyType As OlUserPropertyType = OlUserPropertyType.olText, Optional AddToFolderFields As Object = Nothing, Optional DisplayFormat As Object = Nothing) As UserProperty
            Dim found = Find(Name)
            If found Is Nothing Then found = New UserProperty With {.Name = Name} : List.Add(found)
            Return found
        End Function

        Public Function Find(Name As String, Optional Custom As Object = Nothing) As UserProperty
            Return List.FirstOrDefault(Function(p) String.Equals(p.Name, Name, StringComparison.OrdinalIgnoreCase))
        End Function

        Default Public ReadOnly Property Item(Index As Object) As UserProperty
            Get
                Return If(TypeOf Index Is String, Find(CStr(Index)), List(CInt(Index) - 1))
            End Get
        End Property
    End Class

    Public Class UserProperty
        Public Property Name As String
        Public Property Value As Object
    End Class

End Namespace
