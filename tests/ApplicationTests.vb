' My.Application is one a thread, and My.Settings hooks its save to the first reader's: the tests run on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ApplicationTests

    <Fact>
    Public Sub ShutdownSavesSettings()
        Dim saving = False
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saving = True
        My.Application.GetType().GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(My.Application, Nothing)
        Assert.True(saving)
    End Sub

End Class
