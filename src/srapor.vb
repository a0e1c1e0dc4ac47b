''' <summary>
''' Drives a print preview control, raporsayfasi: buttons step its zoom, print its document through
''' a print dialog, set how many page rows it shows, and close the MDI children of skutuphanem. The
''' nsayfa spinner takes its upper bound from esayfa's text when it gains focus, and maps its
''' 1-based value onto the preview's 0-based StartPage. On load, the controls are placed relative to
''' the form's width.
''' </summary>
Public Class srapor
    Private Sub dbuyut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbuyut.Click
        On Error Resume Next

        raporsayfasi.Zoom = raporsayfasi.Zoom + 0.1

    End Sub

    Private Sub dkucult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkucult.Click
        ' At a zoom of 0.1, subtracting gives 0, which the preview control rejects; that error is
        ' ignored and the zoom stays unchanged.
        On Error Resume Next

        raporsayfasi.Zoom = raporsayfasi.Zoom - 0.1

    End Sub

    Private Sub dyazici_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dyazici.Click
        On Error GoTo hata

        ' The dialog gets the preview's document, so the printer chosen there applies to what is
        ' printed.
        yazici.Document = raporsayfasi.Document

        If yazici.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Mono's preview leaves its own print controller on the document; this one prints.
            yazici.Document.PrintController = New Printing.StandardPrintController
            yazici.Document.Print()
        End If


        Exit Sub
hata:
        MsgBox("Yazdırma hatası oluştu.", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click

        raporsayfasi.Document.Dispose()

        For Each frm As Form In My.Forms.skutuphanem.MdiChildren
            frm.Close()
        Next

    End Sub

    Private Sub dtsgor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtsgor.Click
        On Error GoTo hata
        ' Val reads only leading digits, so "3 pages" gives 3.
        raporsayfasi.Rows = CInt(Val(esayfa.Text))
        ' Both controls are turned off only after the rows are set without error.
        dtsgor.Enabled = False
        nsayfa.Enabled = False
        Exit Sub
hata:
        MsgBox("Sayfalarda gösterilecek bir rapor bulunamadı.", MsgBoxStyle.Exclamation)

    End Sub

    Private Sub nsayfa_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles nsayfa.Enter
        ' The text is converted implicitly to the Decimal that Maximum takes.
        nsayfa.Maximum = esayfa.Text

    End Sub

    Private Sub nsayfa_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nsayfa.ValueChanged
        ' For example, a spinner value of 1 gives StartPage 0, the first page.
        raporsayfasi.StartPage = nsayfa.Value - 1

    End Sub

    Private Sub srapor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each control sits at a fixed offset from the form's right edge.
        dkucult.Location = New Size(Me.Size.Width - 112, 50)
        dbuyut.Location = New Size(Me.Size.Width - 112, 90)
        dtsgor.Location = New Size(Me.Size.Width - 112, 170)
        dyazici.Location = New Size(Me.Size.Width - 112, 210)
        dkapat.Location = New Size(Me.Size.Width - 112, 350)
        Label1.Location = New Size(Me.Size.Width - 100, 290)
        nsayfa.Location = New Size(Me.Size.Width - 60, 285)

    End Sub
End Class
