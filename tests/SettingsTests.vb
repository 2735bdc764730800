Public Class SettingsTests

    Private Shared Function SavesOnShutdown(saveOnExit As Boolean) As Boolean
        Dim saved As Boolean = False
        Dim handler As Configuration.SettingsSavingEventHandler = Sub(sender, e) saved = True
        AddHandler My.Settings.SettingsSaving, handler
        Try
            My.Application.SaveMySettingsOnExit = saveOnExit
            GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(My.Application, Nothing)
        Finally
            RemoveHandler My.Settings.SettingsSaving, handler
        End Try
        Return saved
    End Function

    ' My.Application is kept per call context, and NUnit gives each test its own:
    ' the shutdown handler is added once, on first use of My.Settings, so all of the job runs in this one test.
    <Test>
    Public Sub SettingsAreTheSynchronizedDefaultAndSaveOnShutdownOnlyWhenAsked()
        Assert.That(My.Settings, [Is].SameAs(My.MySettings.Default))
        Assert.That(My.Settings.IsSynchronized, [Is].True)
        Dim saving As Integer = 0
        Dim handler As Configuration.SettingsSavingEventHandler = Sub(sender, e) saving += 1
        AddHandler My.Settings.SettingsSaving, handler
        My.Settings.Save()
        RemoveHandler My.Settings.SettingsSaving, handler
        Assert.That(saving, [Is].EqualTo(1))
        Assert.That(SavesOnShutdown(True), [Is].True)
        Assert.That(SavesOnShutdown(False), [Is].False)
    End Sub

End Class
