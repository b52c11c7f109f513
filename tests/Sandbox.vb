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
