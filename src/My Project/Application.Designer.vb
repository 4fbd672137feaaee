Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Global.System.IO.Directory.SetCurrentDirectory(Global.System.AppDomain.CurrentDomain.BaseDirectory)
            Me.MainForm = Global.Machine_Assisted_Translation_Ar.__Cpt.Form2
        End Sub
    End Class
End Namespace
