Imports System.IO

' My.Application is one per thread, so every test runs on one thread, one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

' Gives each test an empty user config: Mono keeps it under XDG_DATA_HOME, here a folder of this run.
Friend Module UserConfig
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "app-tests-" & Guid.NewGuid().ToString("N"))

    Sub StartFresh()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Folder)
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        My.Settings.Reload()
    End Sub
End Module
