''' <summary>
''' A form that loads the book records into Kitap_KayitBindingSource, lets the user narrow them to
''' one exact value in a chosen field, and prints the result as a paged landscape list. The form is
''' shown in the srapor preview control. Enter moves focus from kadeger to akadeger to dbvlistele.
''' dbvlistele_Click sets the binding source filter, checks the first match, then hands byzckkayit
''' to srapor. Printing depends on BeginPrint resetting the shared paging fields a, b, sno and x,
''' which PrintPage then reads and advances page by page as it moves the binding source Position
''' over the filtered rows.
''' </summary>
Public Class srkkayit
    'Baskı rapor ayarları bölümü
    Dim yzcfont As New System.Drawing.Font("Tahoma", 5.5, FontStyle.Regular, GraphicsUnit.Point)
    ''' <summary>
    ''' Bold 5.5 pt font for the column headings; the row values use the regular 5.5 pt font
    ''' declared above.
    ''' </summary>
    Dim yzcfontbas As New System.Drawing.Font("Tahoma", 5.5, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' 12 pt bold font, used only for the report title.
    ''' </summary>
    Dim yzcfontbaslik As New System.Drawing.Font("Tahoma", 12, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' These fields are shared by BeginPrint and PrintPage. a and b are the first and last record
    ''' indexes for the current page, sno is the page number, x is the y position of the next row,
    ''' and satir is the row loop counter.
    ''' </summary>
    Dim a, b, x, sno, satir As Integer 'Toplam sayfa aktarma sayısı ve kitap listeleme

    Private Sub srkkayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the dataset table that the binding source reads from, so the grid, the filter and
        ' the report all work on this loaded copy.
        Me.Kitap_KayitTableAdapter.Fill(Me.DataDataSet.Kitap_Kayit)
        ' Each item text must equal a Case label in dbvlistele_Click character for character. If
        ' an item has no matching label, pressing the list button does nothing.
        akadeger.Items.Add("KİTABIN YAZARI")
        akadeger.Items.Add("KİTABIN ADI")
        akadeger.Items.Add("BARKOD NO")
        akadeger.Items.Add("BASKI YERİ")
        akadeger.Items.Add("BASKI YILI")
        akadeger.Items.Add("YAYINEVİ")
        akadeger.Items.Add("EDİNİM ŞEKLİ")
        akadeger.Items.Add("KİTAP TÜRÜ")
        ' Selecting the first item makes author the default search field, so akadeger.Text is
        ' never empty when the list button is pressed.
        akadeger.SelectedIndex = 0
        'Sorguyu kaldırıyoruz.
        Kitap_KayitBindingSource.RemoveFilter()
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub

    'kadeger -----------------------------------------------
    Private Sub kadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.GotFocus
        kadeger.BackColor = Color.Azure
    End Sub

    Private Sub kadeger_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kadeger.KeyPress
        ' Character code 13 is Enter. Marking it handled keeps the key from being processed
        ' further by the text box, and focus moves on to the field choice.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            akadeger.Focus()
        End If
    End Sub

    'kadeger -----------------------------------------------
    Private Sub kadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.LostFocus
        kadeger.BackColor = Color.White
    End Sub

    'kadeger -----------------------------------------------
    Private Sub kadeger_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.TextChanged
        ' The caret is moved to the end first. The text is then uppercased, so the value used in
        ' the filter and in the exact comparison in dbvlistele_Click is always uppercase.
        kadeger.SelectionStart = kadeger.TextLength
        kadeger.Text = kadeger.Text.ToUpper
    End Sub

    'akadeger -----------------------------------------------
    Private Sub akadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.GotFocus
        akadeger.BackColor = Color.Azure
    End Sub

    Private Sub akadeger_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akadeger.KeyPress
        ' Enter in the field choice moves focus to the list button, so the whole search can be
        ' done from the keyboard.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            dbvlistele.Focus()
        End If
    End Sub

    Private Sub akadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.LostFocus
        akadeger.BackColor = Color.White
    End Sub

    'Kitap Kayıt baskı  Bölümü ----------------------------------------------
    Private Sub byzckkayit_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzckkayit.BeginPrint
        ' Runs once at the start of each print or preview pass. It resets paging so every pass
        ' starts at record 0. Page 1 covers indexes 0 to 47 (48 rows), numbered 1, with the first
        ' row at y=75.
        a = 0
        b = 47
        sno = 1
        x = 75
    End Sub
    Private Sub byzckkayit_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzckkayit.PrintPage
        ' Any error in this handler jumps to l1. For example, with an empty filtered list, Current
        ' has no row to index.
        On Error GoTo l1
        ' The page number is drawn at the top right from sno, which the end of this handler
        ' advances for the next page.
        e.Graphics.DrawString("Sayfa:", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("KİTAP LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        ' The rule sits at y=70, between the headings at y=55 and the first row at y=75.
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        ' These heading x positions must stay in step with the x positions used for the row values
        ' below, or the columns will not line up.
        e.Graphics.DrawString("K.NO", yzcfontbas, Brushes.Black, 10, 55)
        e.Graphics.DrawString("BARKOD NO", yzcfontbas, Brushes.Black, 45, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 105, 55)
        e.Graphics.DrawString("KİTABIN YAZARI", yzcfontbas, Brushes.Black, 325, 55)
        e.Graphics.DrawString("Ç.SADELEŞTİRME", yzcfontbas, Brushes.Black, 500, 55)
        e.Graphics.DrawString("TÜRÜ", yzcfontbas, Brushes.Black, 675, 55)
        e.Graphics.DrawString("EDİNİM", yzcfontbas, Brushes.Black, 740, 55)
        e.Graphics.DrawString("YAYINEVİ", yzcfontbas, Brushes.Black, 790, 55)
        e.Graphics.DrawString("B.Y.", yzcfontbas, Brushes.Black, 925, 55)
        e.Graphics.DrawString("B.S.", yzcfontbas, Brushes.Black, 955, 55)
        e.Graphics.DrawString("C.S.", yzcfontbas, Brushes.Black, 980, 55)
        e.Graphics.DrawString("S.S.", yzcfontbas, Brushes.Black, 1010, 55)
        e.Graphics.DrawString("BASKI YERİ", yzcfontbas, Brushes.Black, 1040, 55)

        ' Moves the binding source to the first record of this page, so Current returns that row.
        Kitap_KayitBindingSource.Position = a ' a sayfa atlama
        x = 75 ' ilk kayıt başlangıcı 75.Piksel
        ' Runs b-a+1 = 48 passes per page; on page 2 a=48 and b=95.
        For satir = a To b ' a ile b arasındaki kayıtların sayfa çıktısını ver.
            ' This branch handles the last record of the list. Neither x nor Position changes
            ' here, so any remaining passes of the loop draw the same record at the same place.
            If Kitap_KayitBindingSource.Position = (Kitap_KayitBindingSource.Count - 1) Then ' Son kayda gelindiğinde rapor sonlandırılacak.
                ' The total line is drawn one row below the last record and shows the filtered row
                ' count, not the page's row count.
                e.Graphics.DrawString("|===== " & Kitap_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                ' Columns 0 to 12 of the current row go to the same x positions as the headings.
                ' Column 3 sits under the author heading and column 12 under the print place
                ' heading.
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 45, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 105, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 325, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 500, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(5), yzcfont, Brushes.Black, 675, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(6), yzcfont, Brushes.Black, 740, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 790, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 925, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(9), yzcfont, Brushes.Black, 955, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(10), yzcfont, Brushes.Black, 980, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(11), yzcfont, Brushes.Black, 1010, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(12), yzcfont, Brushes.Black, 1040, x)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 45, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 105, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 325, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 500, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(5), yzcfont, Brushes.Black, 675, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(6), yzcfont, Brushes.Black, 740, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 790, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 925, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(9), yzcfont, Brushes.Black, 955, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(10), yzcfont, Brushes.Black, 980, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(11), yzcfont, Brushes.Black, 1010, x)
                e.Graphics.DrawString(Kitap_KayitBindingSource.Current(12), yzcfont, Brushes.Black, 1040, x)
                ' Each row advances 15 units, so the 48th row on a page lands at 75+47*15 = 780.
                x = x + 15
                ' Moving Position makes Current return the next record on the next pass.
                Kitap_KayitBindingSource.Position += 1
            End If
        Next
        e.Cancel = False
        ' Example with 100 records: on page 1, 47<99, so a=48, b=95 and sno=2. On page 2, 95<99,
        ' so a=96 and b=143. Page 3 reaches index 99 and stops. With exactly 48 records, 47 is not
        ' less than 47, so there is one page.
        If b < Kitap_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True 'Eğer yazılacak bir sayfa kaldıysa sayfa çıktısı vermeyi devam ettir.
            a = b + 1 ' Yeni başlangıç yeri
            b = a + 47 ' Yeni bitiş yeri
            sno = sno + 1
        End If
        ' Written on every page, so after the last page the label holds the total page count.
        srapor.esayfa.Text = sno ' Sayfa sayısını göster
        Exit Sub
l1:
        ' Shown for any error in this handler, not only an empty list, and the search form is then
        ' closed.
        MsgBox("Listelenecek kayıt bulunamadı.", MsgBoxStyle.Information)
        Me.Close()
    End Sub
    Private Sub byzckkayit_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzckkayit.QueryPageSettings
        ' Every page is set to landscape, which leaves room for the widest column, drawn at
        ' x=1040.
        e.PageSettings.Landscape = True
    End Sub
    Private Sub dtlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtlistele.Click
        Try
            ' Shows the report with whatever filter is active at that moment. Straight after Load
            ' this is none, so every record is listed.
            srapor.raporsayfasi.Document = byzckkayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub dbvlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbvlistele.Click
        ' Every branch follows the same pattern: filter on one column, compare the first filtered
        ' row with the typed text, then either show the report or clear the search.
        Select Case akadeger.Text
            Case "KİTABIN YAZARI"
                ' From here on, any error jumps to l1. With no matching rows, Current has no row,
                ' so indexing it throws and ends up there.
                On Error GoTo l1
                ' Single quotes are doubled so the typed text stays one string literal inside the
                ' filter expression. The filter keeps only exact equality matches.
                Kitap_KayitBindingSource.Filter = "KITABIN_YAZARI='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 3 is the author column in the print layout. If the value differs from the
                ' typed text, no report is shown.
                If Kitap_KayitBindingSource.Current(3) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    ' Clearing the box and refocusing lets the user type a new value straight
                    ' away.
                    kadeger.Text = ""
                    kadeger.Focus()
                End If
            Case "KİTABIN ADI"
                On Error GoTo l1
                Kitap_KayitBindingSource.Filter = "KITABIN_ADI='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 2 holds the book title, matching the title heading's position in the
                ' report.
                If Kitap_KayitBindingSource.Current(2) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    kadeger.Text = ""
                    kadeger.Focus()
                End If

            Case "BASKI YERİ"
                On Error GoTo l1
                Kitap_KayitBindingSource.Filter = "B_YERI='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 12 holds the print place, the last column of the report.
                If Kitap_KayitBindingSource.Current(12) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    kadeger.Text = ""
                    kadeger.Focus()
                End If

            Case "BASKI YILI"
                On Error GoTo l1
                Kitap_KayitBindingSource.Filter = "B_YILI='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 8 is the print year column (B.Y. in the report). VB converts the stored
                ' value for the comparison with the typed text.
                If Kitap_KayitBindingSource.Current(8) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    kadeger.Text = ""
                    kadeger.Focus()
                End If

            Case "BARKOD NO"
                On Error GoTo l1
                Kitap_KayitBindingSource.Filter = "BARKOD_NO='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 1 holds the barcode, the second report column.
                If Kitap_KayitBindingSource.Current(1) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    kadeger.Text = ""
                    kadeger.Focus()
                End If

            Case "YAYINEVİ"
                On Error GoTo l1
                Kitap_KayitBindingSource.Filter = "YAYINEVI='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 7 holds the publisher.
                If Kitap_KayitBindingSource.Current(7) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    kadeger.Text = ""
                    kadeger.Focus()
                End If

            Case "EDİNİM ŞEKLİ"
                On Error GoTo l1
                Kitap_KayitBindingSource.Filter = "EDINIM='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 6 holds the acquisition value, shown under the EDİNİM heading.
                If Kitap_KayitBindingSource.Current(6) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    kadeger.Text = ""
                    kadeger.Focus()
                End If

            Case "KİTAP TÜRÜ"
                On Error GoTo l1
                Kitap_KayitBindingSource.Filter = "TURU='" & kadeger.Text.Replace("'", "''") & "'"
                ' Column 5 holds the book type, shown under the TÜRÜ heading.
                If Kitap_KayitBindingSource.Current(5) = kadeger.Text Then
                    'Raporu göster
                    srapor.raporsayfasi.Document = byzckkayit
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else
                    'Arama sonuçsuz ise
                    Kitap_KayitBindingSource.RemoveFilter()
                    kadeger.Text = ""
                    kadeger.Focus()
                End If
        End Select
        ' Without this exit, a successful search would fall through into the not-found message
        ' below.
        Exit Sub
l1:
        'Genel sonuç
        MsgBox("Aradığnız değerde kayıt bulunamadı.", MsgBoxStyle.Exclamation)
        ' Removing the filter restores the full record list, so a later listing or report is not
        ' limited by the failed search.
        Kitap_KayitBindingSource.RemoveFilter()
        kadeger.Text = ""
        kadeger.Focus()
    End Sub
End Class
