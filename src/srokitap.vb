''' <summary>
''' A form for searching and printing the Okunan_Kayit table, loaded into the DataSet when the form
''' opens. The user types a value in kadeger and picks in akadeger whether it is a member name or a
''' book title; dbvlistele filters Okunan_KayitBindingSource to exact matches, while dtlistele
''' clears the filter and duokitaplar keeps only rows whose BITIS is 'OKUNUYOR...'. Each button then
''' hands the byzcokkitap document to the srapor form, shown maximized inside skutuphanem. Printing
''' reads whatever filter the binding source holds at that moment, and the window fields a, b and
''' sno carry the paging state from one PrintPage call to the next.
''' </summary>
Public Class srokitap
    Dim yzcfont As New Font("Tahoma", 7, FontStyle.Regular, GraphicsUnit.Point)
    Dim yzcfontbas As New Font("Tahoma", 7, FontStyle.Bold, GraphicsUnit.Point)
    Dim yzcfontbaslik As New Font("Tahoma", 12, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' a and b are the first and last row indexes for the current page, x is the vertical drawing
    ''' position, sno is the page number and satir is the loop counter in PrintPage.
    ''' </summary>
    Dim a, b, x, sno, satir As Integer
    Private Sub srokitap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Okunan_KayitTableAdapter.Fill(Me.DataDataSet.Okunan_Kayit)
        akadeger.Items.Add("KİTABIN ADI")
        akadeger.Items.Add("ÜYE ADI")
        akadeger.SelectedIndex = 0
    End Sub
    Private Sub kadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.GotFocus
        kadeger.BackColor = Color.Azure
    End Sub
    ''' <summary>
    ''' Enter moves focus on to the search-type list, and e.Handled stops the key from reaching the
    ''' text box.
    ''' </summary>
    Private Sub kadeger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kadeger.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            akadeger.Focus()
        End If
    End Sub
    Private Sub kadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.LostFocus
        kadeger.BackColor = Color.White
    End Sub
    Private Sub kadeger_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.TextChanged
        ' Upper-casing the typed text lets it be compared with upper-case stored values in the
        ' filter and in the check that follows it.
        kadeger.SelectionStart = kadeger.TextLength : kadeger.Text = kadeger.Text.ToUpper
    End Sub
    Private Sub akadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.GotFocus
        akadeger.BackColor = Color.Azure
    End Sub
    ''' <summary>
    ''' Enter here moves focus to the search button, so the whole search can be done from the
    ''' keyboard.
    ''' </summary>
    Private Sub akadeger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akadeger.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            dbvlistele.Focus()
        End If
    End Sub
    Private Sub akadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.LostFocus
        akadeger.BackColor = Color.White
    End Sub
    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub
    Private Sub dbvlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbvlistele.Click
        If kadeger.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information, Nothing)
            kadeger.Focus()
            Exit Sub
        End If
        On Error GoTo srokitaperr
        ' Only the two texts added in Load choose a branch; any other text does nothing.
        Select Case akadeger.Text
            Case "ÜYE ADI"
                ' Doubling single quotes keeps a name that contains an apostrophe from breaking
                ' the filter expression.
                Okunan_KayitBindingSource.Filter = "ADI_SOYADI='" & Replace(kadeger.Text, "'", "''") & "'"
                ' With no matching rows Current is Nothing, so indexing it raises an error and
                ' control jumps to srokitaperr. A row that passes the filter but whose column 1
                ' differs from the typed text, for example only in letter case, takes the Else
                ' path and clears the search without a message.
                If Okunan_KayitBindingSource.Current(1) = kadeger.Text Then
                    srapor.raporsayfasi.Document = byzcokkitap
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else : Okunan_KayitBindingSource.RemoveFilter() : kadeger.Text = "" : kadeger.Focus() : Exit Sub
                End If
            Case "KİTABIN ADI"
                On Error GoTo srokitaperr
                Okunan_KayitBindingSource.Filter = "KITABIN_ADI='" & Replace(kadeger.Text, "'", "''") & "'"
                ' Column 2 of the first filtered row is checked in the same way as column 1 is in
                ' the member-name branch.
                If Okunan_KayitBindingSource.Current(2) = kadeger.Text Then
                    srapor.raporsayfasi.Document = byzcokkitap
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                Else : Okunan_KayitBindingSource.RemoveFilter() : kadeger.Text = "" : kadeger.Focus() : Exit Sub
                End If
        End Select
        Exit Sub
' Any runtime error in the search lands here, and the filter and input are reset so the next
' search starts from the full table.
srokitaperr:
        MsgBox("Aranan değer de kayıt bulunamadı.", MsgBoxStyle.Exclamation, Nothing)
        Okunan_KayitBindingSource.RemoveFilter() : kadeger.Text = "" : kadeger.Focus() : Exit Sub
    End Sub
    Private Sub dtlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtlistele.Click
        Try
            Okunan_KayitBindingSource.RemoveFilter()
            srapor.raporsayfasi.Document = byzcokkitap : srapor.MdiParent = skutuphanem : srapor.WindowState = FormWindowState.Maximized : srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub
    Private Sub duokitaplar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles duokitaplar.Click
        Try
            ' The filter stays on the binding source after the report opens, so later printing
            ' shows only these rows until another listing changes it.
            Okunan_KayitBindingSource.Filter = "BITIS='OKUNUYOR...'"
            srapor.raporsayfasi.Document = byzcokkitap : srapor.MdiParent = skutuphanem : srapor.WindowState = FormWindowState.Maximized : srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub
    Private Sub byzcokkitap_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcokkitap.BeginPrint
        ' Paging state is reset before each print run, so a preview or reprint starts again at row
        ' 0 on page 1.
        a = 0 : b = 47 : sno = 1
    End Sub
    Private Sub byzcokkitap_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcokkitap.PrintPage
        ' An error while reading or drawing a row, such as indexing Current on an empty list,
        ' shows the message and ends the page.
        On Error GoTo satircikis

        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("Sayfa: ", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString("K.NO:", yzcfontbas, Brushes.Black, 10, 55)

        e.Graphics.DrawString("OKUNAN KİTAP LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)

        e.Graphics.DrawString("ADI SOYADI", yzcfontbas, Brushes.Black, 75, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 250, 55)
        e.Graphics.DrawString("KİTABIN YAZARI", yzcfontbas, Brushes.Black, 500, 55)
        e.Graphics.DrawString("TÜRÜ", yzcfontbas, Brushes.Black, 700, 55)
        e.Graphics.DrawString("S.S", yzcfontbas, Brushes.Black, 800, 55)
        e.Graphics.DrawString("C.S", yzcfontbas, Brushes.Black, 845, 55)
        e.Graphics.DrawString("BAŞLANGIÇ", yzcfontbas, Brushes.Black, 900, 55)
        e.Graphics.DrawString("BİTİŞ", yzcfontbas, Brushes.Black, 1000, 55)
        x = 75

        ' Rows are walked by moving the binding source position, starting at the first row of this
        ' page's window.
        Okunan_KayitBindingSource.Position = a
        ' The window a to b holds 48 rows on the first page (0 to 47) and 47 rows on each later
        ' page (48 to 94, and so on), drawn 15 units apart from y = 75.
        For Me.satir = a To b
            ' On the last row of the list, the footer with the total count is drawn. The position
            ' is not advanced here, so this branch repeats for any remaining loop passes.
            If Okunan_KayitBindingSource.Position = Okunan_KayitBindingSource.Count - 1 Then
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 75, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 250, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 500, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 700, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(5), yzcfont, Brushes.Black, 800, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(6), yzcfont, Brushes.Black, 845, x)
                ' Column 7 is not printed; columns 8 and 9 fill the start and end date columns.
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 900, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(9), yzcfont, Brushes.Black, 1000, x)
                e.Graphics.DrawString("|===== " & Okunan_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 75, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 250, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 500, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 700, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(5), yzcfont, Brushes.Black, 800, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(6), yzcfont, Brushes.Black, 845, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 900, x)
                e.Graphics.DrawString(Okunan_KayitBindingSource.Current(9), yzcfont, Brushes.Black, 1000, x)
                x = x + 15
                Okunan_KayitBindingSource.Position = Okunan_KayitBindingSource.Position + 1
            End If
        Next
        e.Cancel = False
        ' Another page is requested only while the window has not reached the last row. With 60
        ' rows, b = 47 is less than 59, so page 2 covers 48 to 94 and stops at row 59. After that,
        ' 94 is not less than 59, so printing ends.
        If b < Okunan_KayitBindingSource.Count - 1 Then e.HasMorePages = True : sno = sno + 1 : a = b + 1 : b = b + 47
        ' The current page number is shown on the srapor form.
        srapor.esayfa.Text = sno
        Exit Sub
satircikis:
        MsgBox("Listelenecek kayıt bulunamadı.", MsgBoxStyle.Exclamation, Nothing)
        Exit Sub
    End Sub
    Private Sub byzcokkitap_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcokkitap.QueryPageSettings
        ' Every page is printed in landscape, which gives room for the columns drawn out to x =
        ' 1200.
        e.PageSettings.Landscape = True
    End Sub
End Class
