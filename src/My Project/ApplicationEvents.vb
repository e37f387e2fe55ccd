Namespace My
    Partial Friend Class MyApplication

        ' The windows call the web service and wait for its reply. Under Mono the web client hands
        ' parts of that reply to the thread's synchronization context, which is the waiting window
        ' thread, so a call could hang until it timed out. The windows therefore get none.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            WindowsFormsSynchronizationContext.AutoInstall = False
        End Sub
    End Class
End Namespace
