' Stand-in for Redemption's RDOSession: only OnNewMail, fed by the Outlook stand-in's new-mail
' event once MAPIOBJECT is set to a session's MAPIOBJECT.
Namespace Redemption

    Public Class RDOSession
        Public Event OnNewMail(ByVal EntryID As String)
        Private mSession As Microsoft.Office.Interop.Outlook.NameSpace

        Public Property MAPIOBJECT As Object
            Get
                Return mSession
            End Get
            Set(value As Object)
                If mSession IsNot Nothing Then RemoveHandler mSession.Application.NewMailEx, AddressOf NewMailEx
                mSession = value
                AddHandler mSession.Application.NewMailEx, AddressOf NewMailEx
            End Set
        End Property

        Private Sub NewMailEx(ByVal EntryIDCollection As String)
            For Each id As String In EntryIDCollection.Split(","c)
                RaiseEvent OnNewMail(id)
            Next
        End Sub
    End Class

End Namespace
