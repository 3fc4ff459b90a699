Namespace My

    ' The window that runs is frmMain's default instance, which clsGPIO also reaches by name.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GPIO_Control.frmMain
        End Sub

    End Class

End Namespace
