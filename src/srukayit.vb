''' <summary>
''' Lets the user list member records from the Uye_Kayit table in one of two reports: a paged
''' landscape list of all members, or a portrait detail page for one member found by number or name.
''' Both reports go through the srapor form. A button assigns byzcukayit or byzcukayit1 to its
''' preview control and shows it maximised inside skutuphanem, and the matching PrintPage handler
''' then draws from Uye_KayitBindingSource. That binding source is shared state: the search sets its
''' Filter and Current record, which the detail page reads. The list clears the filter and walks
''' Position page by page using a, b and sno, which BeginPrint resets before each run.
''' </summary>
Public Class srukayit
    Dim yzcfont As New Font("Tahoma", 7, FontStyle.Regular, GraphicsUnit.Point)
    Dim yzcfontbas As New Font("Tahoma", 7, FontStyle.Bold, GraphicsUnit.Point)
    Dim yzcfontbaslik As New Font("Tahoma", 12, FontStyle.Bold, GraphicsUnit.Point)
    Dim uresim As Image
    ''' <summary>
    ''' a and b are the first and last row indexes of the list page being printed, sno is its page
    ''' number, x is the y coordinate of the next row and satir is the row loop counter.
    ''' </summary>
    Dim satir, sno, x, a, b As Integer
    Private Sub srukayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Uye_KayitTableAdapter.Fill(Me.DataDataSet.Uye_Kayit)
        ' The two entries are matched by exact text in dbvlistele_Click, so they must stay
        ' identical to the Case labels there.
        akaturu.Items.Add("ÜYE NO")
        akaturu.Items.Add("ÜYE ADI")
        akaturu.SelectedIndex = 0
    End Sub
    Private Sub byzcukayit_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcukayit.BeginPrint
        ' The first page covers rows 0 to 47 (48 rows); each later page moves a to b + 1 and adds
        ' 47 to b.
        a = 0
        b = 47
        sno = 1
    End Sub
    Private Sub byzcukayit_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcukayit.PrintPage
        ' Any error while drawing shows the no-records message and ends the page, for example when
        ' the list is empty and Current has no row to index.
        On Error GoTo hata
        e.Graphics.DrawString("Sayfa:", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("ÜYE LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        e.Graphics.DrawString("ÜYE NO", yzcfontbas, Brushes.Black, 20, 55)
        e.Graphics.DrawString("ÜYE'NİN ADI SOYADI", yzcfontbas, Brushes.Black, 80, 55)
        e.Graphics.DrawString("TELEFON NO", yzcfontbas, Brushes.Black, 330, 55)
        e.Graphics.DrawString("E-POSTA", yzcfontbas, Brushes.Black, 400, 55)
        e.Graphics.DrawString("ADRESİ", yzcfontbas, Brushes.Black, 610, 55)
        x = 75
        ' Moving Position to a makes Current the first row of this page, so the loop reads rows in
        ' order by advancing Position.
        Me.Uye_KayitBindingSource.Position = a
        For satir = a To b
            If Uye_KayitBindingSource.Position = Uye_KayitBindingSource.Count - 1 Then
                ' Field 4 goes under the member number heading and field 0 under the name; field 2
                ' is drawn at x 615 under the address heading and field 3 at x 400 under e-mail.
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 20, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 330, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 615, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 400, x)
                e.Graphics.DrawString("|===== " + CStr(Uye_KayitBindingSource.Count) + " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 20, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 330, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 615, x)
                e.Graphics.DrawString(Uye_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 400, x)
                ' Rows are 15 units apart from y 75, so the 48 rows of the first page end at 75 +
                ' 47 * 15 = 780.
                x = x + 15
                Uye_KayitBindingSource.Position = Uye_KayitBindingSource.Position + 1
            End If
        Next satir
        ' Clears the cancel flag set in the last-record branch before the page is returned.
        e.Cancel = False
        ' With Count = 100, page 1 covers 0–47 and page 2 covers 48–94. Since 94 < 99, page 3
        ' starts at 95 and reaches the last record at row 99, so HasMorePages is false.
        If b < Uye_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True
            sno = sno + 1
            a = b + 1
            b = b + 47
        Else
            e.HasMorePages = False
        End If
        ' Shows the current page number on the report form; after the final page this is the total
        ' page count.
        srapor.esayfa.Text = sno
        Exit Sub
hata:
        MsgBox("Listelenecek bir kayıt bulunamadı.", MsgBoxStyle.Exclamation)
    End Sub
    Private Sub kadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.GotFocus
        kadeger.BackColor = Color.Azure
    End Sub
    Private Sub kadeger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kadeger.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ' Enter moves on to the search type box instead of being typed into the field.
            akaturu.Focus()
        End If
    End Sub
    Private Sub kadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.LostFocus
        kadeger.BackColor = Color.White
    End Sub
    Private Sub kadeger_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.TextChanged
        kadeger.SelectionStart = kadeger.TextLength
        ' Upper-cases the typed value, which is then used as-is in the filter and in the equality
        ' check of dbvlistele_Click.
        kadeger.Text = kadeger.Text.ToUpper()
    End Sub

    Private Sub akaturu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akaturu.GotFocus
        akaturu.BackColor = Color.Azure
    End Sub
    Private Sub akaturu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akaturu.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ' Enter moves focus to the search button so the search can be run from the keyboard.
            dbvlistele.Focus()
        End If
    End Sub
    Private Sub akaturu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akaturu.LostFocus
        akaturu.BackColor = Color.White
    End Sub
    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub dbvlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbvlistele.Click
        ' Starts from the unfiltered table so a previous search does not narrow this one.
        Uye_KayitBindingSource.RemoveFilter()
        If kadeger.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kadeger.Focus()
        Else
            Select Case akaturu.Text
                Case "ÜYE NO"
                    On Error GoTo hata
                    ' Doubling single quotes keeps the typed value a single string literal in the
                    ' filter expression, e.g. O'NEIL becomes UYE_NO='O''NEIL'.
                    Uye_KayitBindingSource.Filter = "UYE_NO='" + kadeger.Text.Replace("'", "''") + "'"
                    ' When the filter matches nothing, Current is Nothing and indexing it raises
                    ' an error that jumps to hata. A match leaves that row as Current for
                    ' byzcukayit1 to print.
                    If Uye_KayitBindingSource.Current(4) = kadeger.Text Then
                        srapor.raporsayfasi.Document = byzcukayit1
                        srapor.MdiParent = skutuphanem
                        srapor.WindowState = FormWindowState.Maximized
                        srapor.Show()
                    Else
                        Uye_KayitBindingSource.RemoveFilter()
                        kadeger.Text = ""
                        kadeger.Focus()
                    End If
                Case "ÜYE ADI"
                    On Error GoTo hata
                    Uye_KayitBindingSource.Filter = "ADI_SOYADI='" + kadeger.Text.Replace("'", "''") + "'"
                    ' Same check as the member number case, but compares field 0, the column the
                    ' name filter targets.
                    If Uye_KayitBindingSource.Current(0) = kadeger.Text Then
                        srapor.raporsayfasi.Document = byzcukayit1
                        srapor.MdiParent = skutuphanem
                        srapor.WindowState = FormWindowState.Maximized
                        srapor.Show()
                    Else
                        Uye_KayitBindingSource.RemoveFilter()
                        kadeger.Text = ""
                        kadeger.Focus()
                    End If
            End Select
        End If
        Exit Sub
hata:
        MsgBox("Aranan değer bulunamadı.", MsgBoxStyle.Exclamation)
        ' Clears the filter and the input so the form is back to an unfiltered state after a
        ' failed search.
        Uye_KayitBindingSource.RemoveFilter()
        kadeger.Text = ""
        kadeger.Focus()
    End Sub

    Private Sub byzcukayit1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcukayit1.PrintPage
        e.Graphics.DrawString("ÜYE BİLGİLERİ", yzcfontbaslik, Brushes.Black, 350, 25)
        e.Graphics.DrawString("ÜYE NO        :", yzcfontbas, Brushes.Black, 10, 60)
        e.Graphics.DrawString("ADI SOYADI:", yzcfontbas, Brushes.Black, 10, 120)
        e.Graphics.DrawString("TELEFON NO:", yzcfontbas, Brushes.Black, 10, 180)
        e.Graphics.DrawString("E-POSTA      :", yzcfontbas, Brushes.Black, 10, 240)
        e.Graphics.DrawString("ADRESİ       :", yzcfontbas, Brushes.Black, 10, 300)

        ' A missing or unreadable photo file sends control to hata3, which draws the fallback
        ' image and the same fields.
        On Error GoTo hata3
        ' The photo file is named after field 0 of the current record, under Resimler/Uyeler
        ' beside the application.
        uresim = Image.FromFile(My.Application.Info.DirectoryPath & "/Resimler/Uyeler/" & Uye_KayitBindingSource.Current(0) & ".jpg")
        e.Graphics.DrawImage(uresim, 650, 60, 100, 120)
        ' Disposing right after drawing releases the file, which Image.FromFile keeps open while
        ' the image lives.
        uresim.Dispose()
        uresim = Nothing

        e.Graphics.DrawString(Uye_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 110, 60)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 110, 120)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 110, 180)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 110, 240)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 110, 300)
        ' HasMorePages is never set here, so the detail report is always one page.
        srapor.esayfa.Text = 1
        Exit Sub
hata3:
        ' Releases a photo that was loaded before the error so the file is not left open.
        If uresim IsNot Nothing Then uresim.Dispose() : uresim = Nothing
        e.Graphics.DrawImage(My.Resources.hataresim, 650, 60, 100, 120)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 110, 60)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 110, 120)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 110, 180)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 110, 240)
        e.Graphics.DrawString(Uye_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 110, 300)
        srapor.esayfa.Text = 1
    End Sub

    Private Sub dtulistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtulistele.Click
        Try
            ' Removes any search filter so the list report walks every record.
            Uye_KayitBindingSource.RemoveFilter()
            srapor.raporsayfasi.Document = byzcukayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub byzcukayit_QueryPageSettings(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcukayit.QueryPageSettings
        ' The list uses landscape because its columns are drawn out to x 1200.
        e.PageSettings.Landscape = True
    End Sub

    Private Sub byzcukayit1_QueryPageSettings(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcukayit1.QueryPageSettings
        e.PageSettings.Landscape = False
    End Sub

End Class
