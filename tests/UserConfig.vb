Imports System.IO

' Gives each test an empty user config: Mono keeps it under XDG_DATA_HOME, here a folder of this run.
Friend Module UserConfig
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "app-tests-" & Guid.NewGuid().ToString("N"))

    Sub StartFresh()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Folder)
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        My.Settings.Reload()
    End Sub
End Module
