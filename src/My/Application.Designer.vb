Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' skutuphanem is the main window; the program ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Logon.skutuphanem
        End Sub

        ''' <summary>
        ''' Application.Exit in the main window's Load ("İptal" on the login form, or no data.mdb)
        ''' disposes the window before Mono's message loop shows it; the program then just ends.
        ''' </summary>
        Protected Overrides Sub OnRun()
            Try
                MyBase.OnRun()
            Catch ex As ObjectDisposedException
            End Try
        End Sub
    End Class
End Namespace
