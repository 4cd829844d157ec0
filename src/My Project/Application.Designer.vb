Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            ' Under Mono a service call made while a WinForms synchronization context is installed now and then waits until it times out.
            WindowsFormsSynchronizationContext.AutoInstall = False
            Me.MainForm = Global.WindowsApplication1.FrmCtz
        End Sub
    End Class
End Namespace
