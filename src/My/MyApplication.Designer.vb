Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend Class MyApplication
        Private dir_value As String
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = false
            Me.EnableVisualStyles = true
            Me.SaveMySettingsOnExit = true
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Public Property WorkDirectory() As Object
            Get
                Dim key As Microsoft.Win32.RegistryKey
                Dim key2 As Microsoft.Win32.RegistryKey
                Dim str As String
                key = My.Computer.Registry.LocalMachine.OpenSubKey("software\ubi soft\IL-2 Sturmovik 1946")
                key2 = My.Computer.Registry.LocalMachine.OpenSubKey("software\Wow6432Node\Ubi Soft\IL-2 Sturmovik 1946")
                If key IsNot Nothing Then
                    'Code ausführen, wenn der Registrierungsschlüssel nicht null ist
                    'Hier: Verzeichnis-Abfrage
                    str = CStr(key.GetValue("Directory"))
                    WorkDirectory = str + "\Missions"
                ElseIf key2 IsNot Nothing Then
                    'Code ausführen, wenn der Registrierungsschlüssel nicht null ist
                    'Hier: Verzeichnis-Abfrage
                    str = CStr(key2.GetValue("Directory"))
                    WorkDirectory = str + "\Missions"
                Else
                    'Code ausführen, wenn der Registrierungsschlüssel null ist
                    'Hier: Meine Dokumente als Arbeitsverzeichnis verwenden
                    WorkDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                End If
                If key IsNot Nothing Then key.Close()
                If key2 IsNot Nothing Then key2.Close()
            End Get
            Set(ByVal value As Object)
                dir_value = CStr(value)
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CalleFen.frm_mdiCalleFen
        End Sub
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.CalleFen.frm_splash
        End Sub
    End Class
End Namespace
