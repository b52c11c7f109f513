' Stand-in for the Outlook object model (Microsoft.Office.Interop.Outlook): the application, the MAPI
' namespace, the explorer and its selection. The store is a directory tree on disk: the store root is the
' top folder ("Personal Folders"), each directory under it a folder, each .txt file an item (format: see
' Items.vb). The directory incoming/ under the root is not a folder: DeliverIncoming delivers each file put
' there into the Inbox as new mail.

Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
        olAppointmentItem = 1
        olContactItem = 2
        olTaskItem = 3
    End Enum

    Public Enum OlDefaultFolders
        olFolderDeletedItems = 3
        olFolderOutbox = 4
        olFolderSentMail = 5
        olFolderInbox = 6
        olFolderCalendar = 9
        olFolderContacts = 10
        olFolderTasks = 13
    End Enum

    Public Enum OlObjectClass
        olNamespace = 1
        olFolder = 2
        olAppointment = 26
        olContact = 40
        olMail = 43
        olTask = 48
    End Enum

    Public Enum OlAttachmentType
        olByValue = 1
        olByReference = 4
        olEmbeddeditem = 5
    End Enum

    Public Enum OlUserPropertyType
        olText = 1
        olNumber = 3
        olDateTime = 5
        olYesNo = 6
    End Enum

    Public Class Application
        Public Event NewMailEx(ByVal EntryIDCollection As String)
        Private theExplorer As Explorer

        Public Sub New(storeRoot As String)
            Me.StoreRoot = Path.GetFullPath(storeRoot).TrimEnd(Path.DirectorySeparatorChar)
            Directory.CreateDirectory(IncomingDir)
            For Each name In _NameSpace.DefaultFolderNames.Values
                Directory.CreateDirectory(Path.Combine(Me.StoreRoot, name))
            Next
            Session = New [NameSpace](Me)
        End Sub

        Public ReadOnly Property StoreRoot As String
        Public ReadOnly Property Version As String = "12.0.0.0"
        Public ReadOnly Property Session As [NameSpace]

        Friend ReadOnly Property IncomingDir As String
            Get
                Return Path.Combine(StoreRoot, "incoming")
            End Get
        End Property

        Public Function GetNamespace(NamespaceType As String) As [NameSpace]
            If NamespaceType <> "MAPI" Then Throw New COMException("Only the MAPI namespace is available.")
            Return Session
        End Function

        ' A new item goes into the default folder of its kind (mail: the Inbox) when saved; a mail that is
        ' sent goes to Sent Items.
        Public Function CreateItem(ItemType As OlItemType) As Object
            Dim folder = Session.GetDefaultFolder({OlDefaultFolders.olFolderInbox, OlDefaultFolders.olFolderCalendar, OlDefaultFolders.olFolderContacts, OlDefaultFolders.olFolderTasks}(ItemType))
            Return folder.Items.Add(folder.DefaultMessageClass)
        End Function

        Public Function ActiveExplorer() As Explorer
            If theExplorer Is Nothing Then theExplorer = New Explorer
            Return theExplorer
        End Function

        ''' <summary>
        ''' Delivers every file in incoming/ into the Inbox as a new mail item (a new file; the incoming
        ''' file is removed), raises NewMailEx with its EntryID and returns how many were delivered.
        ''' </summary>
        Public Function DeliverIncoming() As Integer
            Dim inbox = Session.GetDefaultFolder(OlDefaultFolders.olFolderInbox), count = 0
            For Each f In Directory.GetFiles(IncomingDir).OrderBy(Function(x) x, StringComparer.Ordinal)
                ' Headers the file leaves out take these values (a later line wins); MessageClass is IPM.Note.
                Dim defaults = "UnRead: True" & vbCrLf & "ReceivedTime: " & Now.ToString("yyyy-MM-dd HH:mm:ss") & vbCrLf
                Dim item = OutlookItem.FromText(defaults & File.ReadAllText(f), inbox)
                item.Save()
                File.Delete(f)
                count += 1
                RaiseEvent NewMailEx(item.EntryID)
            Next
            Return count
        End Function
    End Class

    ' Outlook's NameSpace interface derives from _NameSpace; here every member is on _NameSpace.
    Public MustInherit Class _NameSpace
        Friend Shared ReadOnly DefaultFolderNames As New Dictionary(Of OlDefaultFolders, String) From {
            {OlDefaultFolders.olFolderInbox, "Inbox"}, {OlDefaultFolders.olFolderSentMail, "Sent Items"},
            {OlDefaultFolders.olFolderOutbox, "Outbox"}, {OlDefaultFolders.olFolderDeletedItems, "Deleted Items"},
            {OlDefaultFolders.olFolderContacts, "Contacts"}, {OlDefaultFolders.olFolderCalendar, "Calendar"},
            {OlDefaultFolders.olFolderTasks, "Tasks"}}

        Friend Sub New(app As Application)
            Application = app
        End Sub

        Public ReadOnly Property Application As Application
        Public ReadOnly Property [Class] As OlObjectClass = OlObjectClass.olNamespace
        Public ReadOnly Property CurrentUser As New Recipient With {.Name = Environment.UserName, .Address = Environment.UserName & "@localhost"}

        Public ReadOnly Property Session As [NameSpace]
            Get
                Return DirectCast(Me, [NameSpace])
            End Get
        End Property

        Public ReadOnly Property MAPIOBJECT As Object
            Get
                Return Me
            End Get
        End Property

        ' The stores: just this one, whose top folder is the store root.
        Public ReadOnly Property Folders As Folders
            Get
                Return New Folders(Session, Nothing)
            End Get
        End Property

        ' The categories that the store's items carry, each once, in the order first met.
        Public ReadOnly Property Categories As List(Of Category)
            Get
                Dim names As New List(Of String)
                For Each f In Directory.GetFiles(Application.StoreRoot, "*.txt", SearchOption.AllDirectories).Where(Function(x) Not x.StartsWith(Application.IncomingDir & Path.DirectorySeparatorChar))
                    Dim cats = OutlookItem.Load(New MAPIFolder(Session, Path.GetDirectoryName(f)), f).Categories
                    If cats <> "" Then names.AddRange(cats.Split(","c, ";"c).Select(Function(c) c.Trim()).Where(Function(c) c <> ""))
                Next
                Return names.Distinct().Select(Function(n) New Category With {.Name = n}).ToList()
            End Get
        End Property

        Public Function GetDefaultFolder(FolderType As OlDefaultFolders) As MAPIFolder
            Return New MAPIFolder(Session, Path.Combine(Application.StoreRoot, DefaultFolderNames(FolderType)))
        End Function

        Public Function GetFolderFromID(EntryIDFolder As String, Optional EntryIDStore As Object = Nothing) As MAPIFolder
            Return New MAPIFolder(Session, PathOf(EntryIDFolder, EntryIDStore, True))
        End Function

        Public Function GetItemFromID(EntryIDItem As String, Optional EntryIDStore As Object = Nothing) As Object
            Dim file = PathOf(EntryIDItem, EntryIDStore, False)
            Return OutlookItem.Load(New MAPIFolder(Session, Path.GetDirectoryName(file)), file)
        End Function

        ' StoreID and EntryIDs are the hex of UTF-8 paths: the store root, and "/" plus the path under it.
        Friend ReadOnly Property StoreID As String
            Get
                Return ToHex(Application.StoreRoot)
            End Get
        End Property

        Friend Function IdOf(fullPath As String) As String
            Return ToHex("/" & fullPath.Substring(Application.StoreRoot.Length).TrimStart(Path.DirectorySeparatorChar).Replace(Path.DirectorySeparatorChar, "/"c))
        End Function

        ' Throws, as Outlook does, for an ID that names no folder (or item) of this store.
        Private Function PathOf(entryID As String, storeID As Object, folder As Boolean) As String
            Dim found As String = Nothing
            Try
                Dim rel = Encoding.UTF8.GetString(Enumerable.Range(0, entryID.Length \ 2).Select(Function(i) Convert.ToByte(entryID.Substring(i * 2, 2), 16)).ToArray())
                Dim full = Path.GetFullPath(Path.Combine(Application.StoreRoot, rel.TrimStart("/"c))).TrimEnd(Path.DirectorySeparatorChar)
                Dim otherStore = TypeOf storeID Is String AndAlso CStr(storeID) <> "" AndAlso CStr(storeID) <> Me.StoreID
                ' The ID must be the one this path gives, which also keeps it inside the store.
                If Not otherStore AndAlso String.Equals(IdOf(full), entryID, StringComparison.OrdinalIgnoreCase) AndAlso
                   Not (full & "/").StartsWith(Application.IncomingDir & "/") AndAlso If(folder, Directory.Exists(full), File.Exists(full)) Then found = full
            Catch ex As Exception ' a malformed ID names nothing
            End Try
            If found Is Nothing Then Throw New COMException("The operation failed. An object could not be found.")
            Return found
        End Function

        Private Shared Function ToHex(s As String) As String
            Return BitConverter.ToString(Encoding.UTF8.GetBytes(s)).Replace("-", "")
        End Function
    End Class

    Public Class [NameSpace]
        Inherits _NameSpace

        Friend Sub New(app As Application)
            MyBase.New(app)
        End Sub
    End Class

    Public Class Recipient
        Public Property Name As String
        Public Property Address As String
    End Class

    Public Class Category
        Public Property Name As String
    End Class

    Public Class Explorer
        Public ReadOnly Property Selection As New Selection

        ' The host calls this when the user selects items in its list.
        Public Sub SetSelection(items As IEnumerable(Of Object))
            Selection.Items = items.ToList()
        End Sub
    End Class

    Public Class Selection
        Implements IEnumerable
        Friend Items As New List(Of Object)

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

End Namespace
