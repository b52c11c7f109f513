' Stand-in for the Outlook object model: folders and their item collections. The store is a directory tree
' on disk (see Application.vb): a folder is a directory, a subfolder a subdirectory, an item a .txt file.

Namespace Microsoft.Office.Interop.Outlook

    Public Class MAPIFolder
        Friend ReadOnly NS As [NameSpace]
        Friend ReadOnly Dir As String

        Friend Sub New(ns As [NameSpace], dir As String)
            Me.NS = ns
            Me.Dir = dir
        End Sub

        Private ReadOnly Property IsRoot As Boolean
            Get
                Return Dir = NS.Application.StoreRoot
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return If(IsRoot, "Personal Folders", Path.GetFileName(Dir))
            End Get
        End Property

        Public ReadOnly Property EntryID As String
            Get
                Return NS.IdOf(Dir)
            End Get
        End Property

        Public ReadOnly Property StoreID As String
            Get
                Return NS.StoreID
            End Get
        End Property

        Public ReadOnly Property [Class] As OlObjectClass = OlObjectClass.olFolder

        ' The top folder's parent is the namespace, as in Outlook.
        Public ReadOnly Property Parent As Object
            Get
                Return If(IsRoot, CObj(NS), New MAPIFolder(NS, Path.GetDirectoryName(Dir)))
            End Get
        End Property

        Public ReadOnly Property Folders As Folders
            Get
                Return New Folders(NS, Me)
            End Get
        End Property

        Public ReadOnly Property Items As Items
            Get
                Return New Items(Me, Nothing)
            End Get
        End Property

        ' A folder holds the kind of the top-level folder it is in: Contacts, Calendar and Tasks their
        ' own kinds, every other folder mail.
        Public ReadOnly Property DefaultMessageClass As String
            Get
                Select Case Dir.Substring(NS.Application.StoreRoot.Length).Split(Path.DirectorySeparatorChar).ElementAtOrDefault(1)
                    Case "Contacts" : Return "IPM.Contact"
                    Case "Calendar" : Return "IPM.Appointment"
                    Case "Tasks" : Return "IPM.Task"
                    Case Else : Return "IPM.Note"
                End Select
            End Get
        End Property
    End Class

    Public Class Folders
        Implements IEnumerable
        Private ReadOnly ns As [NameSpace]
        Private ReadOnly parent As MAPIFolder ' Nothing: the namespace's list of stores

        Friend Sub New(ns As [NameSpace], parent As MAPIFolder)
            Me.ns = ns
            Me.parent = parent
        End Sub

        ' Subfolders by name; incoming/ under the store root is not a folder.
        Private Function List() As List(Of MAPIFolder)
            If parent Is Nothing Then Return New List(Of MAPIFolder) From {New MAPIFolder(ns, ns.Application.StoreRoot)}
            Return Directory.GetDirectories(parent.Dir).Where(Function(d) d <> ns.Application.IncomingDir).
                OrderBy(Function(d) d, StringComparer.OrdinalIgnoreCase).Select(Function(d) New MAPIFolder(ns, d)).ToList()
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return List().Count
            End Get
        End Property

        ' By 1-based position or by name, as in Outlook.
        Default Public ReadOnly Property Item(Index As Object) As MAPIFolder
            Get
                If TypeOf Index Is String Then Return List().First(Function(f) String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                Return List()(CInt(Index) - 1)
            End Get
        End Property

        Public Function Add(Name As String) As MAPIFolder
            Dim dir = Path.Combine(parent.Dir, Name)
            If Directory.Exists(dir) Then Throw New COMException("Cannot create the folder.")
            Return New MAPIFolder(ns, Directory.CreateDirectory(dir).FullName)
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List().GetEnumerator()
        End Function
    End Class

    Public Class Items
        Implements IEnumerable
        Private ReadOnly folder As MAPIFolder
        Private ReadOnly restricted As List(Of String) ' the files Restrict kept, or Nothing for the whole folder

        Friend Sub New(folder As MAPIFolder, restricted As List(Of String))
            Me.folder = folder
            Me.restricted = restricted
        End Sub

        Private Function Files() As List(Of String)
            Return If(restricted, Directory.GetFiles(folder.Dir, "*.txt").OrderBy(Function(f) f, StringComparer.Ordinal).ToList())
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Files().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Return OutlookItem.Load(folder, Files()(CInt(Index) - 1))
            End Get
        End Property

        ' A new unsaved item of the given message class (default: the folder's); Save puts it here.
        Public Function Add(Optional ItemType As Object = Nothing) As Object
            Return OutlookItem.Create(If(TryCast(ItemType, String), folder.DefaultMessageClass), folder)
        End Function

        ' The filter is "[Property] = 'value'" (or <>) terms joined by And/Or, And binding tighter; strings
        ' compare without regard to case, as in Outlook.
        Public Function Restrict(Filter As String) As Items
            Return New Items(folder, Files().Where(Function(f) Matches(OutlookItem.Load(folder, f), Filter)).ToList())
        End Function

        Private Shared Function Matches(item As OutlookItem, filter As String) As Boolean
            Return Regex.Split(filter, "\s+or\s+(?=\[)", RegexOptions.IgnoreCase).Any(
                Function(alternative) Regex.Split(alternative, "\s+and\s+(?=\[)", RegexOptions.IgnoreCase).All(
                    Function(term)
                        Dim m = Regex.Match(term, "^\s*\[(\w+)\]\s*(=|<>)\s*'((?:[^']|'')*)'\s*$")
                        If Not m.Success Then Throw New COMException("Cannot parse condition. Error at """ & term & """.")
                        Dim equal = String.Equals(item.FieldText(m.Groups(1).Value), m.Groups(3).Value.Replace("''", "'"), StringComparison.OrdinalIgnoreCase)
                        Return equal = (m.Groups(2).Value = "=")
                    End Function))
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Files().Select(Function(f) OutlookItem.Load(folder, f)).GetEnumerator()
        End Function
    End Class

End Namespace
