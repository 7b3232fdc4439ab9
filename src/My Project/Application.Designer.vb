Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.BriroNiaSoundboard
        End Sub
    End Class
End Namespace
