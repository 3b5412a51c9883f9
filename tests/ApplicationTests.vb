Imports System.Windows.Forms
Imports Xunit

Public Class ApplicationTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts from an empty user config.
    ''' </summary>
    Public Sub New()
        StartFresh()
    End Sub

    ' Runs the program as its Sub Main does and closes the main form once it is up; returns what its grid shows.
    Private Shared Function RunAndClose() As Object
        Dim shown As Object = Nothing
        ' Fires once the message loop is idle, reads the first control of the first open form as a
        ' PropertyGrid, then closes that form so Run returns.
        Dim closeMainForm As EventHandler =
            Sub()
                ' Idle can fire again after the form has closed, when there is nothing left to
                ' read.
                If Application.OpenForms.Count = 0 Then Return
                Dim form = Application.OpenForms(0)
                shown = DirectCast(form.Controls(0), PropertyGrid).SelectedObject
                form.Close()
            End Sub
        AddHandler Application.Idle, closeMainForm
        Try
            ' Blocks until the main form closes; shutdown saves My.Settings when
            ' SaveMySettingsOnExit is on.
            My.Application.Run(New String() {})
        Finally
            ' Removed even on failure so no stale handler fires in later tests.
            RemoveHandler Application.Idle, closeMainForm
        End Try
        Return shown
    End Function

    <Fact>
    Public Sub MainFormShowsMySettings()
        Assert.Same(My.Settings, RunAndClose())
    End Sub

    <Fact>
    Public Sub ChangedSettingIsSavedOnExitOnlyWhenAsked()
        Try
            My.Settings.LocalCOM = "COM5"
            RunAndClose()
            ' Reload drops in-memory values and rereads the saved file, so COM5 shows only if
            ' shutdown saved it.
            My.Settings.Reload()
            Assert.Equal("COM5", My.Settings.LocalCOM)

            My.Application.SaveMySettingsOnExit = False
            My.Settings.LocalCOM = "COM6"
            RunAndClose()
            My.Settings.Reload()
            Assert.Equal("COM5", My.Settings.LocalCOM)
        Finally
            ' Put back so later tests save on exit again.
            My.Application.SaveMySettingsOnExit = True
        End Try
    End Sub
End Class
