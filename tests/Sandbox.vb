<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh folder per test with the three data files made from the add-in's own schema scripts
''' (found through |DataDirectory|) and an empty Outlook store.
''' </summary>
Public Class Sandbox
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "wm2c-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Store As String = Path.Combine(Folder, "Store")

    Public Sub New()
        Directory.CreateDirectory(Folder)
        For Each script In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.sql")
            Sqlite(Path.GetFileNameWithoutExtension(script), ".read '" & script & "'")
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
    End Sub

    ''' <summary>Runs SQL on one of the data files with the sqlite3 program; returns its output.</summary>
    Public Function Sqlite(ByVal dataFile As String, ByVal sql As String) As String
        Dim start As New ProcessStartInfo("sqlite3", """" & Path.Combine(Folder, dataFile & ".mdb") & """ """ & sql.Replace("""", "\""") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(start)
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

End Class

''' <summary>
''' While it lives, each modal dialog that opens (a message box, an edit form) is noted in Shown by
''' its type name and handed to answer, or else closed.
''' </summary>
Public Class DialogWatcher
    Implements IDisposable
    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly Ticker As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(Optional ByVal answer As Action(Of Form) = Nothing)
        AddHandler Ticker.Tick, Sub()
                                    For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                                        Shown.Add(dialog.GetType().Name)
                                        If answer Is Nothing Then dialog.Close() Else answer(dialog)
                                    Next
                                End Sub
        Ticker.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
