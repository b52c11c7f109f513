' Stand-in for WM2CRedLib, the add-in's "safe" item wrappers (Redemption based): Item wraps an
' Outlook item; every other member passes through to it. CreateObject("WM2CRedLib.…") finds them
' by their ProgId.
Namespace WM2CRedLib

    <System.Runtime.InteropServices.ProgId("WM2CRedLib.WM2CSafeMailItem")>
    Public Class WM2CSafeMailItem
        Public Property Item As Object

        Public Property Subject As String
            Get
                Return Item.Subject
            End Get
            Set(value As String)
                Item.Subject = value
            End Set
        End Property

        Public Property Body As String
            Get
                Return Item.Body
            End Get
            Set(value As String)
                Item.Body = value
            End Set
        End Property

        Public Property HTMLBody As String
            Get
                Return Item.HTMLBody
            End Get
            Set(value As String)
                Item.HTMLBody = value
            End Set
        End Property

        Public Property [To] As String
            Get
                Return Item.To
            End Get
            Set(value As String)
                Item.To = value
            End Set
        End Property

        Public Sub Send()
            Item.Send()
        End Sub

        Public Sub Display()
            Item.Display()
        End Sub
    End Class

    <System.Runtime.InteropServices.ProgId("WM2CRedLib.WM2CSafeContactItem")>
    Public Class WM2CSafeContactItem
        Public Property Item As Object

        Public ReadOnly Property FullName As String
            Get
                Return Item.FullName
            End Get
        End Property

        Public ReadOnly Property Email1Address As String
            Get
                Return Item.Email1Address
            End Get
        End Property

        Public ReadOnly Property BusinessAddress As String
            Get
                Return Item.BusinessAddress
            End Get
        End Property

        Public ReadOnly Property HomeAddress As String
            Get
                Return Item.HomeAddress
            End Get
        End Property

        Public ReadOnly Property OtherAddress As String
            Get
                Return Item.OtherAddress
            End Get
        End Property

        Public ReadOnly Property EntryID As String
            Get
                Return Item.EntryID
            End Get
        End Property

        Public ReadOnly Property Links As Object
            Get
                Return Item.Links
            End Get
        End Property

        Public ReadOnly Property Parent As Object
            Get
                Return Item.Parent
            End Get
        End Property
    End Class

End Namespace
