Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' skutuphanem is the main window; the program ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Logon.skutuphanem
        End Sub
    End Class
End Namespace
