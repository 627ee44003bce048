Namespace My

    'The compiler's WindowsForms start (MyType WindowsForms) creates this class and calls Run.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        'reg stores RegKey "Yes" once a right key is given; until then the registration window comes first.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            If CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\0000808data", "RegKey", Nothing)) = "Yes" Then
                Me.MainForm = Global.Windows_Control.mainfrm
            Else
                Me.MainForm = Global.Windows_Control.reg
            End If
        End Sub
    End Class
End Namespace
