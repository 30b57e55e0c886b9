Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

Public Class ApplicationTests

    <Fact>
    Public Sub ShutdownSavesSettingsOnlyWhenSaveMySettingsOnExitIsSet()
        Dim saves = 0
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saves += 1
        ' OnShutdown is not public, so it is called through reflection; this runs the shutdown
        ' logic without ending the test process.
        Dim onShutdown = GetType(WindowsFormsApplicationBase).GetMethod("OnShutdown", BindingFlags.Instance Or BindingFlags.NonPublic)

        ' SaveMySettingsOnExit has not been changed yet, so this shutdown is expected to raise
        ' SettingsSaving exactly once.
        onShutdown.Invoke(My.Application, Nothing)
        Assert.Equal(1, saves)

        My.Application.SaveMySettingsOnExit = False
        ' With the flag cleared, a second shutdown must leave the count at 1.
        onShutdown.Invoke(My.Application, Nothing)
        Assert.Equal(1, saves)
    End Sub
End Class
