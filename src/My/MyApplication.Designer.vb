Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Public Sub New()
            MyBase.New()
            Me.SaveMySettingsOnExit = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JK_ImportVAT_XLS_Korekty.JK_Progres
        End Sub
    End Class
End Namespace
