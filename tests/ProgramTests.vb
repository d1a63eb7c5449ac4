''' <summary>
''' Checks through reflection on non-public members that building the main form sets the progress
''' window as the main form and creates the accounting application object, and that shutting down
''' saves the settings.
''' </summary>
Public Class ProgramTests
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    <Fact>
    Public Sub Start_OpensTheProgressWindowAsMainForm()
        Dim app = JK_ImportVAT_XLS_Korekty.My.MyProject.Application
        ' This member is non-public, so it is called by reflection with the Hidden flags.
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Assert.Same(Module_OPT1.JK_Progres, GetType(WindowsFormsApplicationBase).GetProperty("MainForm", Hidden).GetValue(app))
        Assert.IsType(Of CDNBase.Application)(Module_OPT1.JK_OPT_Application)
    End Sub

    <Fact>
    Public Sub Shutdown_SavesSettings()
        Dim saved = False
        ' The flag turns true only if SettingsSaving fires while OnShutdown runs.
        AddHandler JK_ImportVAT_XLS_Korekty.My.Settings.SettingsSaving, Sub() saved = True
        Dim app = JK_ImportVAT_XLS_Korekty.My.MyProject.Application
        GetType(WindowsFormsApplicationBase).GetMethod("OnShutdown", Hidden).Invoke(app, Nothing)
        Assert.True(saved)
    End Sub
End Class
