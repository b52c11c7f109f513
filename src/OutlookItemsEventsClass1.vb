' Derives from the Add-in Express Outlook items-events base so an add-in module receives
' notifications when Outlook items are added, changed or removed.
Imports AddinExpress.OL
Imports AddinExpress.MSO
Imports Outlook = Microsoft.Office.Interop.Outlook

Public Class OutlookItemsEventsClass1
	Inherits ADXOutlookItemsEvents

	Public Sub New(ByVal ADXModule As ADXAddinModule)
		MyBase.New(ADXModule)
	End Sub


	Public Overrides Sub ProcessItemAdd(ByVal Item As Object)
	End Sub

	Public Overrides Sub ProcessItemChange(ByVal Item As Object)
	End Sub

	''' <summary>
	''' Unlike add and change, the remove override receives no item argument.
	''' </summary>
	Public Overrides Sub ProcessItemRemove()
	End Sub

End Class
