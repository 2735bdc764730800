Public Class SettingsTests

    Private Shared Function SavesDuring(action As Action) As Integer
        Dim saves As Integer = 0
        Dim handler As Configuration.SettingsSavingEventHandler = Sub(sender, e) saves += 1
        AddHandler My.Settings.SettingsSaving, handler
        Try
            action()
        Finally
            RemoveHandler My.Settings.SettingsSaving, handler
        End Try
        Return saves
    End Function

    Private Shared Sub ShutDown(saveOnExit As Boolean)
        My.Application.SaveMySettingsOnExit = saveOnExit
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(My.Application, Nothing)
    End Sub

    ' My.Application is kept per call context, and NUnit gives each test its own:
    ' the shutdown handler is added once, on first use of My.Settings, so all of the job runs in this one test.
    <Test>
    Public Sub SettingsAreTheSynchronizedDefaultAndSaveOnShutdownOnlyWhenAsked()
        Assert.That(My.Settings, [Is].SameAs(My.MySettings.Default))
        Assert.That(My.Settings.IsSynchronized, [Is].True)
        Assert.That(SavesDuring(Sub() My.Settings.Save()), [Is].EqualTo(1))
        Assert.That(SavesDuring(Sub() ShutDown(True)), [Is].EqualTo(1))
        Assert.That(SavesDuring(Sub() ShutDown(False)), [Is].EqualTo(0))
    End Sub

End Class
