''' <summary>
''' Closes itself when the dkapat control raises its Click event.
''' </summary>
Public Class sdetay

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Close()
    End Sub
End Class
