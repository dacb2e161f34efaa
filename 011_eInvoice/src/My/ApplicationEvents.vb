Namespace My

    Partial Friend Class MyApplication

        ' Mono's WinForms can still deliver a paint message to an MDI child that has just closed and
        ' been disposed; the ObjectDisposedException that follows would otherwise end the program.
        ' Other errors on the window thread are shown, and the program goes on, as on Windows.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.ThreadException, AddressOf WindowThreadException
        End Sub

        Private Sub WindowThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
            If TypeOf e.Exception Is ObjectDisposedException Then Exit Sub
            MsgBox(e.Exception.ToString, MsgBoxStyle.Critical)
        End Sub

    End Class

End Namespace
