Imports Outlook = Microsoft.Office.Interop.Outlook
Imports AddinExpress.MSO

Partial Public Class fmConfig
    Inherits System.Windows.Forms.Form

    Private FormLoading As Boolean = True
    Friend IsDirty As Boolean = False
    Friend TreeLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Child components are released only on explicit disposal, never from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on both paths, including finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
