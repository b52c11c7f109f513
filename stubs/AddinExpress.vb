' Stand-in for Add-in Express: the add-in module that the Outlook host creates and connects, its
' command-bar buttons, and the Outlook forms (ADXOlForm) that the host shows in its pane.
Namespace AddinExpress.MSO

    Public Class ADXAddinModule
        Inherits System.ComponentModel.Component

        Public Event AddinStartupComplete(ByVal sender As Object, ByVal e As EventArgs)

        Public Shared Property CurrentInstance As ADXAddinModule
        Public Property HostApplication As Object
        Public ReadOnly Property CommandBars As New List(Of ADXCommandBar)
        Public ReadOnly Property FormsManagers As New List(Of AddinExpress.OL.ADXOlFormsManager)

        ' Called by the host once it has opened Outlook: as Add-in Express does on start-up.
        Public Sub Connect(ByVal app As Object)
            HostApplication = app
            CurrentInstance = Me
            RaiseEvent AddinStartupComplete(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ADXCommandBar
        Inherits System.ComponentModel.Component
        Public Property CommandBarName As String
        Public ReadOnly Property Controls As New List(Of ADXCommandBarButton)
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class ADXCommandBarButton
        Inherits System.ComponentModel.Component
        Public Event Click(ByVal sender As Object)
        Public Property Caption As String
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public Sub PerformClick()
            RaiseEvent Click(Me)
        End Sub
    End Class

End Namespace

Namespace AddinExpress.OL

    Public Class ADXOlExplorerCommandBar
        Inherits AddinExpress.MSO.ADXCommandBar
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ADXOlForm
        Inherits System.Windows.Forms.Form
        Public Event ADXBeforeFormShow()
        ' The forms manager calls this before it shows the form in the explorer.
        Public Sub OnADXBeforeFormShow()
            RaiseEvent ADXBeforeFormShow()
        End Sub
    End Class

    Public Class ADXOlFormsCollectionItem
        Inherits System.ComponentModel.Component
        Public Property FormClassName As String
        Private mForm As ADXOlForm
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        ' The one instance of the form, made on first call (Add-in Express makes one per explorer).
        Public Function GetForm() As ADXOlForm
            If mForm Is Nothing OrElse mForm.IsDisposed Then
                Dim formType = AppDomain.CurrentDomain.GetAssemblies().Select(Function(a) a.GetType(FormClassName)).First(Function(t) t IsNot Nothing)
                mForm = Activator.CreateInstance(formType)
            End If
            Return mForm
        End Function
    End Class

    Public Class ADXOlFormsManager
        Inherits System.ComponentModel.Component
        Public ReadOnly Property Items As New List(Of ADXOlFormsCollectionItem)
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public Sub Initialize(ByVal [module] As AddinExpress.MSO.ADXAddinModule)
            [module].FormsManagers.Add(Me)
        End Sub
    End Class

    ' Receives add, change and remove events of an Outlook folder's items.
    Public MustInherit Class ADXOutlookItemsEvents
        Public Sub New(ByVal ADXModule As AddinExpress.MSO.ADXAddinModule)
        End Sub
        Public MustOverride Sub ProcessItemAdd(ByVal Item As Object)
        Public MustOverride Sub ProcessItemChange(ByVal Item As Object)
        Public MustOverride Sub ProcessItemRemove()
    End Class

End Namespace
