Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ' The splash bar runs to its end before the main window, the one every module routine
        ' reaches through DefInstance, is made the main form.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Global.WindowsApplication4.frmsplash.DefInstance.Show()
            Global.WindowsApplication4.frmsplash.DefInstance.Refresh()
            Global.WindowsApplication4.mod_common.progress1()
            Me.MainForm = Global.WindowsApplication4.MainForm.DefInstance
        End Sub

    End Class

End Namespace
