''' <summary>
''' Lists book request records chosen in one of several ways: all rows, a publisher, author or price
''' match, a year-month period range, or the value of TALEP_KARSILANDI. Each choice sets the filter
''' on Talep_KayitBindingSource and then hands the byzctkayit print document to the preview form
''' srapor, shown inside skutuphanem. Printing reads rows from that same binding source, so whatever
''' filter is in force when the preview renders decides what is printed. BeginPrint resets the
''' shared counters a, b, sno and x. Each PrintPage call then steps Position from a to b and moves
''' that window on by 70 rows when more remain. Load fills the table and the combo boxes, and the
''' Enter-key handlers move focus through the inputs toward the list buttons.
''' </summary>
Public Class srtkayit
    Dim yzcfont As New Font("Tahoma", 7, FontStyle.Regular, GraphicsUnit.Point)
    Dim yzcfontbas As New Font("Tahoma", 7, FontStyle.Bold, GraphicsUnit.Point)
    Dim yzcfontbaslik As New Font("Tahoma", 12, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' a and b are the first and last row positions of the page being printed, sno is the page
    ''' number, x is the y-coordinate of the next row and satir is the loop counter; BeginPrint sets
    ''' them and they carry over from one PrintPage call to the next.
    ''' </summary>
    Dim a, sno, b, satir, x As Integer

    Private Sub dtlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtlistele.Click
        Try
            ' Clearing the filter makes the report cover every loaded row.
            Talep_KayitBindingSource.RemoveFilter()
            ' Assigning the document lets the preview render it, which raises BeginPrint and then
            ' PrintPage for each page against the binding source as it stands now.
            srapor.raporsayfasi.Document = byzctkayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", vbExclamation)
        End Try
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub byzctkayit_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzctkayit.BeginPrint
        ' Runs before the first page of each print or preview pass, so a later pass, such as
        ' printing after previewing, starts again at row 0 and page 1. With b = 70, page one holds
        ' positions 0 to 70, that is 71 rows.
        a = 0
        b = 70
        sno = 1
        x = 75
    End Sub

    Private Sub byzctkayit_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzctkayit.PrintPage
        ' The header and column headings are redrawn on every page; coordinates are in hundredths
        ' of an inch, the default unit of print graphics.
        e.Graphics.DrawString("Sayfa: ", yzcfont, Brushes.Black, 700, 10)
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 730, 10)
        e.Graphics.DrawString("TALEP LİSTESİ", yzcfontbaslik, Brushes.Black, 350, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 10, 55)
        e.Graphics.DrawString("KİTABIN YAZARI", yzcfontbas, Brushes.Black, 240, 55)
        e.Graphics.DrawString("YAYINEVİ", yzcfontbas, Brushes.Black, 420, 55)
        e.Graphics.DrawString("A.DÖNEMİ", yzcfontbas, Brushes.Black, 600, 55)
        e.Graphics.DrawString("FİYATI", yzcfontbas, Brushes.Black, 690, 55)
        ' x restarts on each page at 75, just below the rule drawn at y = 70.
        x = 75
        ' Rows are read through Current, so Position is moved to the first row of this page.
        Talep_KayitBindingSource.Position = a
        ' If there are no rows, Current is Nothing and reading a field of it raises an error,
        ' which jumps to l0 and shows the no-records message.
        On Error GoTo l0
        For satir = a To b
            ' Once Position reaches the last row, this branch draws that row plus a closing line
            ' with the total count; it advances neither x nor Position, so any remaining
            ' iterations redraw the same row and summary at the same spot.
            If Talep_KayitBindingSource.Position = Talep_KayitBindingSource.Count - 1 Then 'son kayda ulaşıldığında
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 240, x)
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 420, x)
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 690, x)
                ' Columns 4 and 5 are joined with a slash under the period heading at 600, while
                ' column 3 goes under the price heading at 690.
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(4) + "/" + Talep_KayitBindingSource.Current(5), yzcfont, Brushes.Black, 600, x)
                e.Graphics.DrawString("|===== " & Talep_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 250, x + 15)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 240, x)
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 420, x)
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(3), yzcfont, Brushes.Black, 690, x)
                e.Graphics.DrawString(Talep_KayitBindingSource.Current(4) + "/" + Talep_KayitBindingSource.Current(5), yzcfont, Brushes.Black, 600, x)
                ' Each row takes 15 units, so the 71st row of a page sits at 75 + 70 × 15 = 1125.
                x += 15
                Talep_KayitBindingSource.Position += 1
            End If
        Next satir
        e.Cancel = False
        ' Another page is requested only while this page's last position is before the last row.
        ' With 100 rows, page one draws positions 0 to 70, and since 70 < 99, a becomes 71 and b
        ' becomes 140. Page two reaches row 99 and printing ends, because 140 is not below 99.
        If b < Talep_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True
            sno = sno + 1
            a = b + 1
            b = b + 70
        Else
            e.HasMorePages = False
        End If

        ' Shows the page number reached so far on the preview form; because sno is incremented
        ' above when another page follows, after the final page it holds the total page count.
        srapor.esayfa.Text = sno
        Exit Sub
l0:
        MsgBox("Listelenecek bir kayıt bulunamadı.", vbExclamation)
    End Sub

    Private Sub srtkayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the table the binding source reads from; every filter and report on this form
        ' works on this one load.
        Me.Talep_KayitTableAdapter.Fill(Me.DataDataSet.Talep_Kayit)
        ' These three texts are the exact values matched by the Select Case in dbvlistele_Click,
        ' so a change here needs the same change there.
        With akadeger.Items
            .Add("YAYINEVİ")
            .Add("KİTABIN YAZARI")
            .Add("KİTABIN FİYATI")
        End With
        akadeger.SelectedIndex = 0

        With akiday.Items
            .Add("01")
            .Add("02")
            .Add("03")
            .Add("04")
            .Add("05")
            .Add("06")
            .Add("07")
            .Add("08")
            .Add("09")
            .Add("10")
            .Add("11")
            .Add("12")
        End With
        ' The month lists hold 01 to 12 as two-digit text, so index Month - 1 selects the current
        ' month, for example index 10 for November.
        akiday.SelectedIndex = Today.Month - 1

        With akidyil.Items
            ' The years offered are last, current and next, and index 1 selects the current one;
            ' the box can still be typed in, capped at four characters.
            .Add(Today.Year - 1)
            .Add(Today.Year)
            .Add(Today.Year + 1)
        End With
        akidyil.SelectedIndex = 1
        akidyil.MaxLength = 4

        With aksday.Items
            .Add("01")
            .Add("02")
            .Add("03")
            .Add("04")
            .Add("05")
            .Add("06")
            .Add("07")
            .Add("08")
            .Add("09")
            .Add("10")
            .Add("11")
            .Add("12")
        End With
        aksday.SelectedIndex = Today.Month - 1

        With aksdyil.Items
            .Add(Today.Year - 1)
            .Add(Today.Year)
            .Add(Today.Year + 1)
        End With
        aksdyil.SelectedIndex = 1
        aksdyil.MaxLength = 4
    End Sub

    Private Sub kadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.GotFocus
        kadeger.BackColor = Color.Azure
    End Sub

    Private Sub kadeger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kadeger.KeyPress
        ' Enter moves focus to the next field instead of being typed; setting Handled keeps the
        ' key from reaching the box.
        If Asc(e.KeyChar) = 13 Then 'enter tuşuna basıldığında
            e.Handled = True
            akadeger.Focus()
        End If
    End Sub

    Private Sub kadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.LostFocus
        kadeger.BackColor = Color.White
    End Sub

    Private Sub kadeger_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kadeger.TextChanged
        kadeger.SelectionStart = kadeger.TextLength
        ' Upper-cases the typed text, so the search value put into the filters is in upper case.
        kadeger.Text = kadeger.Text.ToUpper
    End Sub

    Private Sub akadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.GotFocus
        akadeger.BackColor = Color.Azure
    End Sub
    Private Sub akadeger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akadeger.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ' Enter on the field chooser jumps to the search button, which ends the kadeger,
            ' akadeger, dbvlistele chain.
            dbvlistele.Focus()
        End If
    End Sub
    Private Sub akadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.LostFocus
        akadeger.BackColor = Color.White
    End Sub

    Private Sub akiday_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akiday.GotFocus
        akiday.BackColor = Color.Azure
    End Sub
    Private Sub akiday_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akiday.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            akidyil.Focus()
        End If
    End Sub
    Private Sub akiday_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akiday.LostFocus
        akiday.BackColor = Color.White
    End Sub

    Private Sub akidyil_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akidyil.GotFocus
        akidyil.BackColor = Color.Azure
    End Sub
    Private Sub akidyil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akidyil.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            aksday.Focus()
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 58 Then
            MsgBox("Yıl formatında giriniz.")
            akidyil.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub akidyil_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akidyil.LostFocus
        akidyil.BackColor = Color.White
    End Sub

    Private Sub aksday_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aksday.GotFocus
        aksday.BackColor = Color.Azure
    End Sub
    Private Sub aksday_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles aksday.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            aksdyil.Focus()
        End If
    End Sub
    Private Sub aksday_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aksday.LostFocus
        aksday.BackColor = Color.White
    End Sub

    Private Sub aksdyil_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aksdyil.GotFocus
        aksdyil.BackColor = Color.Azure
    End Sub
    Private Sub aksdyil_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles aksdyil.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ' Enter on the last year box lands on dlistele, which ends the akiday, akidyil,
            ' aksday, aksdyil chain.
            dlistele.Focus()
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 58 Then
            MsgBox("Yıl formatında giriniz.")
            aksdyil.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub aksdyil_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles aksdyil.LostFocus
        aksdyil.BackColor = Color.White
    End Sub

    Private Sub dbvlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbvlistele.Click
        ' An empty search value stops here, so the If below only ever sees non-empty text.
        If kadeger.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz", vbInformation)
            kadeger.Focus()
            Exit Sub
        End If
        If kadeger.Text <> "" Then


            ' An error in the block below jumps to l0, which reports no match and clears both the
            ' filter and the box.
            On Error GoTo l0
            Select Case akadeger.Text
                Case "YAYINEVİ"
                    ' Doubling single quotes keeps the typed value a single string literal inside
                    ' the DataView filter expression; for example, O'NEIL becomes 'O''NEIL'.
                    Talep_KayitBindingSource.Filter = "YAYINEVI='" & kadeger.Text.Replace("'", "''") & "'"
                    ' When the filter matches nothing, Current is Nothing and this read raises the
                    ' error that leads to l0; otherwise the first match's column 2, printed under
                    ' the publisher heading, must equal the typed text for the report to open.
                    If Talep_KayitBindingSource.Current(2) = kadeger.Text Then
                        srapor.raporsayfasi.Document = byzctkayit
                        srapor.MdiParent = skutuphanem
                        srapor.WindowState = FormWindowState.Maximized
                        srapor.Show()
                    End If
                Case "KİTABIN YAZARI"
                    Talep_KayitBindingSource.Filter = "KITABIN_YAZARI='" & kadeger.Text.Replace("'", "''") & "'"
                    ' Same pattern, checked against column 1, which is printed under the author
                    ' heading.
                    If Talep_KayitBindingSource.Current(1) = kadeger.Text Then
                        srapor.raporsayfasi.Document = byzctkayit
                        srapor.MdiParent = skutuphanem
                        srapor.WindowState = FormWindowState.Maximized
                        srapor.Show()
                    End If
                Case "KİTABIN FİYATI"
                    Talep_KayitBindingSource.Filter = "FIYAT='" & kadeger.Text.Replace("'", "''") & "'"
                    ' Price is filtered as text and checked against column 3; if the stored
                    ' value's text differs from the typed text, no report opens and no message
                    ' appears.
                    If Talep_KayitBindingSource.Current(3) = kadeger.Text Then
                        srapor.raporsayfasi.Document = byzctkayit
                        srapor.MdiParent = skutuphanem
                        srapor.WindowState = FormWindowState.Maximized
                        srapor.Show()
                    End If
            End Select
        End If
        Exit Sub
l0:
        MsgBox("Aranan değerde kayıt bulunamadı.", vbExclamation)
        ' Removing the filter brings back the full list, so later buttons do not start from an
        ' empty view.
        Talep_KayitBindingSource.RemoveFilter()
        kadeger.Text = ""
        kadeger.Focus()
    End Sub

    Private Sub dlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dlistele.Click
        Try
            ' A period is its year and month as text, "202611" for 11/2026, which orders correctly
            ' while years have four digits and months two.
            If (akidyil.Text & akiday.Text) > (aksdyil.Text & aksday.Text) Then
                ' A reversed range stops before the filter changes, leaving the earlier filter in
                ' place.
                MsgBox("İlk dönem tarihleri son dönem tarihlerinden büyük olamaz.", MsgBoxStyle.Information)
                akidyil.Focus()
                Exit Sub
            End If
            Talep_KayitBindingSource.RemoveFilter()
            ' The same periods bound the list, so 11/2026 to 02/2027 lists those four months.
            Talep_KayitBindingSource.Filter = "[YILLAR]+[AYLAR]>='" & akidyil.Text & akiday.Text & "'and [YILLAR]+[AYLAR]<='" & aksdyil.Text & aksday.Text & "'"
            srapor.raporsayfasi.Document = byzctkayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            ' The catch covers errors both from setting the filter and from showing the preview.
            MsgBox("Tanımlı bir yazıcınız yok veya kayıt bulunamadı.", vbExclamation)
        End Try

    End Sub

    Private Sub dktlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dktlistele.Click
        Try
            ' Keeps only rows whose TALEP_KARSILANDI is TK; assigning Filter replaces any filter
            ' left by another button.
            Talep_KayitBindingSource.Filter = "TALEP_KARSILANDI='TK'"
            srapor.raporsayfasi.Document = byzctkayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", vbExclamation)
        End Try
    End Sub

    Private Sub dkatlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkatlistele.Click
        Try
            ' Keeps only rows whose TALEP_KARSILANDI equals the empty string.
            Talep_KayitBindingSource.Filter = "TALEP_KARSILANDI=''"
            srapor.raporsayfasi.Document = byzctkayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            MsgBox("Gösterilecek bir rapor bulunamadı.", vbExclamation)
        End Try
    End Sub

    Private Sub byzctkayit_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzctkayit.QueryPageSettings
        ' This event is raised before each page, so every page is printed in portrait.
        e.PageSettings.Landscape = False
    End Sub
End Class
