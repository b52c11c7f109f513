' Stand-in for the Outlook program itself: opens the store (a directory), loads the add-in
' (the ADXAddinModule in WebMail2Contact.dll beside this program), shows an explorer window with
' the folder tree, the item list, the add-in's command-bar buttons and its Outlook forms, and
' delivers as new mail every file put into the store's incoming/ directory.
Namespace OutlookHost

    Public Class HostProgram
        Inherits Form

        Private ReadOnly App As Microsoft.Office.Interop.Outlook.Application
        Private ReadOnly AddIn As AddinExpress.MSO.ADXAddinModule
        Private WithEvents Tree As New TreeView With {.Dock = DockStyle.Left, .Width = 220, .HideSelection = False}
        Private WithEvents List As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True}
        Private ReadOnly Pane As New Panel With {.Dock = DockStyle.Right, .Width = 320}
        Private ReadOnly Bar As New ToolStrip With {.Dock = DockStyle.Top}
        Private WithEvents Clock As New Timer With {.Interval = 1000}
        Private ShownIDs As String = ""

        <STAThread>
        Public Shared Sub Main(ByVal args As String())
            Dim root As String = If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Store"))
            Application.EnableVisualStyles()
            Application.Run(New HostProgram(Path.GetFullPath(root)))
        End Sub

        Public Sub New(ByVal root As String)
            Text = "Outlook - " & root
            Size = New Size(1100, 650)
            App = New Microsoft.Office.Interop.Outlook.Application(root)
            ' Outlook keeps the master list of its categories in the registry (names, each ending in ";").
            Using categories = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Office\" & App.Version.Split("."c)(0) & ".0\Outlook\Categories")
                categories.SetValue("MasterList", Encoding.Unicode.GetBytes(String.Concat(App.Session.Categories.Select(Function(c) c.Name & ";"))))
            End Using
            List.Columns.Add("Subject", 320)
            List.Columns.Add("From / Name", 200)
            List.Columns.Add("Received", 140)
            Controls.AddRange(New Control() {List, New Splitter With {.Dock = DockStyle.Right}, Pane, Tree, Bar})
            For Each top As Object In App.Session.Folders
                Tree.Nodes.Add(FolderNode(top))
            Next
            Tree.ExpandAll()

            Dim addinFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WebMail2Contact.dll")
            Dim addinType = Reflection.Assembly.LoadFrom(addinFile).GetTypes().First(Function(t) t.IsSubclassOf(GetType(AddinExpress.MSO.ADXAddinModule)))
            AddIn = Activator.CreateInstance(addinType)
            AddIn.Connect(App)
            For Each cmdBar In AddIn.CommandBars
                For Each button In cmdBar.Controls
                    Dim b = button
                    Bar.Items.Add(b.Caption, Nothing, Sub() b.PerformClick())
                Next
            Next
            For Each manager In AddIn.FormsManagers
                For Each formItem In manager.Items
                    Dim f = formItem.GetForm()
                    f.TopLevel = False
                    f.FormBorderStyle = FormBorderStyle.None
                    f.Dock = DockStyle.Fill
                    Pane.Controls.Add(f)
                    f.Show()
                    ' ADXBeforeFormShow is raised once, at start-up, after Show has already made
                    ' the form visible. Add-in Express raises it before the form is shown.
                    f.OnADXBeforeFormShow()
                Next
            Next
            Clock.Start()
        End Sub

        Private Function FolderNode(ByVal folder As Object) As TreeNode
            Dim node As New TreeNode(folder.Name) With {.Tag = folder}
            For Each child As Object In folder.Folders
                node.Nodes.Add(FolderNode(child))
            Next
            Return node
        End Function

        Private Sub Tree_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles Tree.AfterSelect
            ShownIDs = ""
            ShowItems()
        End Sub

        ' Lists the selected folder's items again when its files have changed.
        Private Sub ShowItems()
            If Tree.SelectedNode Is Nothing Then Exit Sub
            Dim folder As Object = Tree.SelectedNode.Tag
            Dim items As New List(Of Object)
            For Each item As Object In folder.Items
                items.Add(item)
            Next
            Dim now As String = String.Join("|", items.Select(Function(i) CStr(i.EntryID)))
            If now = ShownIDs Then Exit Sub
            ShownIDs = now
            List.Items.Clear()
            For Each item As Object In items
                Dim who As String = If(item.Class = Microsoft.Office.Interop.Outlook.OlObjectClass.olMail, item.SenderName, If(item.Class = Microsoft.Office.Interop.Outlook.OlObjectClass.olContact, item.FullName, ""))
                Dim row = List.Items.Add(CStr(item.Subject))
                row.SubItems.Add(who)
                row.SubItems.Add(If(item.Class = Microsoft.Office.Interop.Outlook.OlObjectClass.olMail, CStr(item.ReceivedTime), ""))
                row.Tag = item
            Next
            ' The explorer's selection follows the list, as in Outlook.
            List_SelectedIndexChanged(List, EventArgs.Empty)
        End Sub

        Private Sub List_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles List.SelectedIndexChanged
            App.ActiveExplorer().SetSelection(List.SelectedItems.Cast(Of ListViewItem).Select(Function(r) r.Tag))
        End Sub

        Private Sub List_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles List.DoubleClick
            If List.SelectedItems.Count > 0 Then List.SelectedItems(0).Tag.Display()
        End Sub

        Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
            App.DeliverIncoming()
            ShowItems()
        End Sub
    End Class

End Namespace
