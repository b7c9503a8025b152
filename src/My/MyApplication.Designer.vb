Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        'フォームを作る前に、各フォームが読むパスと起動引数を設定する
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            RalvaNiaStartUpPath = Global.System.Windows.Forms.Application.StartupPath
            CompeDirPath = RalvaNiaStartUpPath & "\CompeDataFiles\"
            OutputStylePath = RalvaNiaStartUpPath & "\OutputStyle\"
            OpenCompeFormFlag = Me.CommandLineArgs.Contains("c")
            Me.MainForm = Global.RalvaNia.frmRalvaNia
        End Sub
    End Class
End Namespace
