' My.Application is one per thread, and My.Settings saves through the first one: keep the tests on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

Public Class SettingsTests

    <Fact>
    Public Sub SettingsAreKeptBetweenRuns()
        ' Start from default values so settings left by other tests cannot satisfy the assertions.
        My.Settings.Reset()
        My.Settings.LastCall = "kept"
        My.Settings.Col_3 = 42
        My.Settings.Save()
        ' A new MySettings instance reads what Save stored, as a later run would.
        Dim nextRun As New My.MySettings()
        Assert.Equal("kept", nextRun.LastCall)
        Assert.Equal(42, nextRun.Col_3)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedWhenTheApplicationShutsDown()
        My.Settings.Reset()
        My.Settings.LastPicFile = "saved on exit"
        ' Closing the main form on Idle ends the message loop, so Run returns.
        AddHandler Application.Idle, AddressOf CloseMainWindow
        My.Application.Run(New String() {})
        RemoveHandler Application.Idle, AddressOf CloseMainWindow
        ' Reload rereads the stored values, so the assertion checks what was saved on exit.
        My.Settings.Reload()
        Assert.Equal("saved on exit", My.Settings.LastPicFile)
    End Sub

    Private Sub CloseMainWindow(sender As Object, e As EventArgs)
        ' Idle can fire after the form has closed.
        If Application.OpenForms.Count > 0 Then Application.OpenForms(0).Close()
    End Sub
End Class
