Imports System.Data.OleDb
Public Class sremkayit
    ''' <summary>
    ''' These fonts are created once per form and shared by every print handler: yzcfont draws row
    ''' cells, yzcfontbas draws the column headings and the closing total line, and yzcfontbaslik
    ''' draws the page title.
    ''' </summary>
    Dim yzcfont As New Font("Tahoma", 7, FontStyle.Regular, GraphicsUnit.Point)
    Dim yzcfontbas As New Font("Tahoma", 7, FontStyle.Bold, GraphicsUnit.Point)
    Dim yzcfontbaslik As New Font("Tahoma", 12, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' Column 18 of each row is drawn in the Wingdings 2 symbol font, so its stored characters
    ''' print as symbols rather than as letters.
    ''' </summary>
    Dim yzcfontsonuc As New Font("Wingdings 2", 7, FontStyle.Bold, GraphicsUnit.Point)

    ''' <summary>
    ''' The fields a and b hold the first and last list positions for the page being drawn, x holds
    ''' the vertical position of the next row, and sno holds the page number. All five print
    ''' documents on this form share these fields, and each document's BeginPrint resets them, so
    ''' only one print or preview run can be in progress at a time.
    ''' </summary>
    Dim a As Integer
    Dim b As Integer
    Dim x As Integer
    Dim sno As Integer
    ''' <summary>
    ''' The table is loaded and the search-field list is filled here, before any button can run,
    ''' because every search and report on this form reads Emanet_KayitBindingSource.
    ''' </summary>
    Private Sub sremkayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every filter and every printed page on this form works on this in-memory copy, through
        ' Emanet_KayitBindingSource.
        Me.Emanet_KayitTableAdapter.Fill(Me.DataDataSet.Emanet_Kayit)

        ' These four texts must match the Case labels in dbvlistele_Click and
        ' akadeger_SelectedIndexChanged character for character, including the dotted capital İ.
        ' If the selected text matches no label, the search falls through and does nothing.
        Me.akadeger.Items.Add("TESLİM TARİHİ")
        Me.akadeger.Items.Add("ÜYE ADI")
        Me.akadeger.Items.Add("KİTABIN ADI")
        Me.akadeger.Items.Add("EMANET ŞEKLİ")
        ' Index 0 selects "TESLİM TARİHİ", so akadeger_SelectedIndexChanged fires here without
        ' showing its message.
        akadeger.SelectedIndex = 0
        ' Because this box starts checked, the search and list buttons add the SONUC='' condition
        ' until the user unticks it.
        knttegosterme.Checked = True
        ' Any filter is cleared, so the binding source starts with every loaded row.
        Emanet_KayitBindingSource.RemoveFilter()
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        ' Disposing the form releases its window and controls. The form is closed whether or not a
        ' report is open.
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub kadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.GotFocus
        Me.kadeger.BackColor = Color.Azure
    End Sub

    Private Sub kadeger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kadeger.KeyPress
        ' Key code 13 is Enter. Marking it handled keeps it out of the text box, and focus moves
        ' to akadeger, whose own Enter handler then moves it to dbvlistele. Pressing Enter
        ' therefore walks from the value, to the field, to the button.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            Me.akadeger.Focus()
        End If
    End Sub

    Private Sub kadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.LostFocus
        Me.kadeger.BackColor = Color.White
    End Sub

    Private Sub kadeger_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadeger.TextChanged
        ' The search text is kept in upper case. ToUpper follows the current culture, so under a
        ' Turkish culture "i" becomes "İ", in line with the dotted capitals used in the field
        ' list.
        kadeger.SelectionStart = kadeger.TextLength
        kadeger.Text = kadeger.Text.ToUpper
    End Sub

    Private Sub akadeger_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.GotFocus
        Me.akadeger.BackColor = Color.Azure
    End Sub

    Private Sub akadeger_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akadeger.KeyPress
        ' Enter in the field list moves focus to dbvlistele, so the search can be started from the
        ' keyboard alone.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            Me.dbvlistele.Focus()
        End If
    End Sub

    Private Sub akadeger_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.LostFocus
        Me.akadeger.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The shared paging fields are reset at the start of every print or preview run. Without this
    ''' reset, a second preview would begin at the position where the previous run stopped.
    ''' </summary>
    Private Sub byzcemkayit_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcemkayit.BeginPrint
        a = 0
        ' Page one covers list positions 0 to 47, which is 48 rows. Its first row is drawn at y
        ' 75, just below the heading rule at y 70.
        b = 47
        sno = 1
        x = 75
    End Sub

    Dim satir As Integer
    ''' <summary>
    ''' Each call draws one page: a fixed header, then up to 48 slots of the bound list starting at
    ''' position a, one every 15 units, and then it decides whether another page follows. It walks
    ''' Emanet_KayitBindingSource directly, so the filter in place when the report is shown decides
    ''' which rows print, and printing moves the source's Position.
    ''' </summary>
    Private Sub byzcemkayit_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcemkayit.PrintPage
        ' Any error while drawing jumps to SON. With an empty list, Position and Count - 1 are
        ' both -1, so the first branch runs, and reading a cell from the missing current row
        ' fails. The user then sees the no-records message and the form closes.
        On Error GoTo SON
        ' sno is an Integer, turned into text by implicit conversion. It sits to the right of the
        ' "Sayfa:" label drawn at x 1000.
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("Sayfa:", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString("EMANET LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        e.Graphics.DrawString("K.NO", yzcfontbas, Brushes.Black, 10, 55)
        e.Graphics.DrawString("E.TÜRÜ", yzcfontbas, Brushes.Black, 80, 55)
        e.Graphics.DrawString("ADI SOYADI", yzcfontbas, Brushes.Black, 140, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 350, 55)
        e.Graphics.DrawString("TÜRÜ", yzcfontbas, Brushes.Black, 620, 55)
        e.Graphics.DrawString("EDİNİM", yzcfontbas, Brushes.Black, 730, 55)
        e.Graphics.DrawString("A.TARİHİ", yzcfontbas, Brushes.Black, 850, 55)
        e.Graphics.DrawString("T.TARİHİ", yzcfontbas, Brushes.Black, 930, 55)
        e.Graphics.DrawString("T.D.", yzcfontbas, Brushes.Black, 1000, 55)
        ' Moving Position to a makes Current the first row of this page.
        Emanet_KayitBindingSource.Position = a
        x = 75
        ' satir runs from a to b inclusive, so a page has b - a + 1 slots: 48 on page one. The
        ' loop count, not the list length, bounds the page.
        For satir = a To b
            If Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Count - 1 Then
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                e.Graphics.DrawString("|===== " & Emanet_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                e.Cancel = True
            Else
                ' Cells are read by column index, not by name: 0, 1, 2, 4, 7, 8, 15, 16 and 18,
                ' each at a fixed x under the heading drawn above it. A change in the table's
                ' column order changes what prints in each column.
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                ' The next row goes 15 units lower. A full first page ends its last row at y 75 +
                ' 47 × 15 = 780.
                x = x + 15
                ' Stepping forward one row makes Current the next row for the following pass.
                Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Position + 1
            End If
        Next satir

        ' Cancel is cleared after the loop, so the page is kept whichever branch ran last.
        e.Cancel = False
        ' Another page follows only while b is below the last position. With 100 rows, page one
        ' prints 0–47, then a = 48 and b = 94. Page two prints 48–94, then a = 95 and b = 141.
        ' Page three prints 95–99, and since 141 is not below 99, printing stops. Pages after the
        ' first hold 47 rows, because a starts one past the old b while b grows by 47.
        If b < Emanet_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True
            a = b + 1
            b = b + 47
            sno = sno + 1
        End If
        ' The report form's esayfa shows the page number reached so far, so after the last page it
        ' holds the page count.
        srapor.esayfa.Text = sno
        Exit Sub
SON:
        ' This message appears for any drawing error, not only for an empty list, and this form
        ' then closes.
        MsgBox("Listelenecek kayıt bulunamadı.", MsgBoxStyle.Information)
        Me.Close()
    End Sub

    ''' <summary>
    ''' This handler filters the binding source on the field chosen in akadeger, using the text in
    ''' kadeger, and optionally narrows the result to rows whose SONUC is empty. It opens a report
    ''' only when the first filtered row holds exactly that text in the matching column.
    ''' </summary>
    Private Sub dbvlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbvlistele.Click
        ' An empty search text never filters: the list is reset and focus returns to kadeger.
        If kadeger.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            Emanet_KayitBindingSource.RemoveFilter()
            kadeger.Focus()
        Else
            ' From here on, any error, such as reading a row when the filter leaves none, lands at
            ' SONN.
            On Error GoTo SONN
            ' The branch is chosen by the visible text of akadeger, which comes from the items
            ' added in sremkayit_Load.
            Select Case akadeger.Text
                Case "TESLİM TARİHİ"
                    Select Case knttegosterme.Checked
                        Case False
                            ' Single quotes in the typed text are doubled so the filter expression
                            ' stays a valid quoted literal. For example, ABC'D becomes 'ABC''D'.
                            Emanet_KayitBindingSource.Filter = "SON_TARIH='" & kadeger.Text.Replace("'", "''") & "'"
                            ' Current is the first filtered row, and its column 16 is compared
                            ' with the typed text to confirm the filter matched. When nothing
                            ' matches, either this test fails and the field is cleared without a
                            ' message, or reading the row fails and SONN shows one. In both cases
                            ' no report opens.
                            If Emanet_KayitBindingSource.Current(16) = kadeger.Text Then
                                ' The report form's raporsayfasi gets the print document whose
                                ' PrintPage walks the filtered list. The filter stays in place
                                ' while the report is shown.
                                srapor.raporsayfasi.Document = byzcemkayitttgara
                                ' The report is shown maximized, as a child of skutuphanem, not as
                                ' a separate window.
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                        Case True
                            ' With knttegosterme checked, the extra SONUC='' condition keeps only
                            ' rows whose SONUC is an empty string.
                            Emanet_KayitBindingSource.Filter = "SONUC='' and SON_TARIH='" & kadeger.Text.Replace("'", "''") & " '"
                            If Emanet_KayitBindingSource.Current(16) = kadeger.Text Then
                                srapor.raporsayfasi.Document = byzcemkayitttgara
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                    End Select
                ' A name search compares column 2 and prints with byzcemkayittsgara.
                Case "ÜYE ADI"
                    On Error GoTo SONN
                    Select Case knttegosterme.Checked
                        Case False
                            Emanet_KayitBindingSource.Filter = "ADI_SOYADI='" & kadeger.Text.Replace("'", "''") & "'"
                            If Emanet_KayitBindingSource.Current(2) = kadeger.Text Then
                                srapor.raporsayfasi.Document = byzcemkayittsgara
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                        Case True
                            Emanet_KayitBindingSource.Filter = "SONUC='' And ADI_SOYADI='" & kadeger.Text.Replace("'", "''") & "'"
                            If Emanet_KayitBindingSource.Current(2) = kadeger.Text Then
                                srapor.raporsayfasi.Document = byzcemkayittsgara
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                    End Select
                ' A book-title search compares column 4 and prints with byzcemkayitkagara.
                Case "KİTABIN ADI"
                    On Error GoTo SONN
                    Select Case knttegosterme.Checked
                        Case False
                            Emanet_KayitBindingSource.Filter = "KITABIN_ADI='" & kadeger.Text.Replace("'", "''") & "'"
                            If Emanet_KayitBindingSource.Current(4) = kadeger.Text Then
                                srapor.raporsayfasi.Document = byzcemkayitkagara
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                        Case True
                            Emanet_KayitBindingSource.Filter = "SONUC='' and KITABIN_ADI='" & kadeger.Text.Replace("'", "''") & "'"
                            If Emanet_KayitBindingSource.Current(4) = kadeger.Text Then
                                srapor.raporsayfasi.Document = byzcemkayitkagara
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                    End Select
                ' This search compares column 1 and prints with byzcemkayitkagara, the same
                ' document as the book-title search, so both share that document's paging
                ' handlers.
                Case "EMANET ŞEKLİ"
                    On Error GoTo SONN
                    Select Case knttegosterme.Checked
                        Case False
                            ' akadeger_SelectedIndexChanged asks the user to type 'AL' or 'VER'
                            ' for this field. Because kadeger uppercases its text, the value
                            ' reaches the filter in capitals.
                            Emanet_KayitBindingSource.Filter = "EMANET='" & kadeger.Text.Replace("'", "''") & "'"
                            If Emanet_KayitBindingSource.Current(1) = kadeger.Text Then
                                srapor.raporsayfasi.Document = byzcemkayitkagara
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                        Case True
                            Emanet_KayitBindingSource.Filter = "SONUC='' and EMANET='" & kadeger.Text.Replace("'", "''") & "'"
                            If Emanet_KayitBindingSource.Current(1) = kadeger.Text Then
                                srapor.raporsayfasi.Document = byzcemkayitkagara
                                srapor.MdiParent = skutuphanem
                                srapor.WindowState = FormWindowState.Maximized
                                srapor.Show()
                            Else
                                Emanet_KayitBindingSource.RemoveFilter()
                                kadeger.Text = ""
                                kadeger.Focus()
                            End If
                    End Select
            End Select
        End If
        ' Exit Sub keeps the normal path from running into SONN.
        Exit Sub
SONN:
        ' On the error path, the user is told nothing was found, the filter is dropped and the
        ' field is cleared, so the next search starts from the full list.
        MsgBox("Aradığnız değerde kayıt bulunamadı.", MsgBoxStyle.Exclamation)
        Emanet_KayitBindingSource.RemoveFilter()
        kadeger.Text = ""
        kadeger.Focus()
    End Sub

    Private Sub byzcemkayit_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles ByzCemKayit.QueryPageSettings
        ' Every page is requested in landscape, because the layout reaches x 1200 with the heading
        ' rule and places cells as far right as x 1030.
        e.PageSettings.Landscape = True
    End Sub

    ''' <summary>
    ''' This lists either every row, or, when knttegosterme is checked, only rows with an empty
    ''' SONUC. It prints through byzcemkayit and ignores the search text.
    ''' </summary>
    Private Sub dtlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtlistele.Click
        Try
            Select Case knttegosterme.Checked
                Case False
                    Emanet_KayitBindingSource.RemoveFilter()
                Case True
                    Emanet_KayitBindingSource.Filter = "SONUC=''"
            End Select

            srapor.raporsayfasi.Document = byzcemkayit
            srapor.MdiParent = skutuphanem
            srapor.WindowState = FormWindowState.Maximized
            srapor.Show()
        Catch ex As Exception
            ' Any exception while setting the filter or showing the report ends in this message
            ' instead of propagating.
            MsgBox("Gösterilecek bir rapor bulunamadı.", MsgBoxStyle.Exclamation)
        End Try
    End Sub


    ''' <summary>
    ''' This is the same reset as byzcemkayit_BeginPrint. Each print document raises its own events,
    ''' so each needs its own handler to start from page one.
    ''' </summary>
    Private Sub byzcemkayitttgara_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcemkayitttgara.BeginPrint
        a = 0
        b = 47
        sno = 1
        x = 75
    End Sub

    ''' <summary>
    ''' This handler prints the result of a date search with the same header, columns and paging as
    ''' byzcemkayit_PrintPage; only the document raising the event differs.
    ''' </summary>
    Private Sub byzcemkayitttgara_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcemkayitttgara.PrintPage
        On Error GoTo SON
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("Sayfa:", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString("EMANET LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        e.Graphics.DrawString("K.NO", yzcfontbas, Brushes.Black, 10, 55)
        e.Graphics.DrawString("E.TÜRÜ", yzcfontbas, Brushes.Black, 80, 55)
        e.Graphics.DrawString("ADI SOYADI", yzcfontbas, Brushes.Black, 140, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 350, 55)
        e.Graphics.DrawString("TÜRÜ", yzcfontbas, Brushes.Black, 620, 55)
        e.Graphics.DrawString("EDİNİM", yzcfontbas, Brushes.Black, 730, 55)
        e.Graphics.DrawString("A.TARİHİ", yzcfontbas, Brushes.Black, 850, 55)
        e.Graphics.DrawString("T.TARİHİ", yzcfontbas, Brushes.Black, 930, 55)
        e.Graphics.DrawString("T.D.", yzcfontbas, Brushes.Black, 1000, 55)
        Emanet_KayitBindingSource.Position = a
        x = 75
        ' The same 48-slot window runs from a to b, starting at y 75 and stepping 15 units per
        ' row.
        For satir = a To b
            If Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Count - 1 Then
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                e.Graphics.DrawString("|===== " & Emanet_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                x = x + 15
                Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Position + 1
            End If
        Next satir

        e.Cancel = False
        ' The same continuation rule applies: another page follows only while b is below Count -
        ' 1, and each later page covers 47 positions.
        If b < Emanet_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True
            a = b + 1
            b = b + 47
            sno = sno + 1
        End If
        ' The page count on the report form is updated after every page, so it is correct once the
        ' last page is drawn.
        srapor.esayfa.Text = sno
        Exit Sub
SON:
        MsgBox("Listelenecek kayıt bulunamadı.", MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub byzcemkayitttgara_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcemkayitttgara.QueryPageSettings
        e.PageSettings.Landscape = True
    End Sub

    ''' <summary>
    ''' The order of these four assignments has no effect, since all of them are set before the
    ''' first page is drawn.
    ''' </summary>
    Private Sub byzcemkayittsgara_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcemkayittsgara.BeginPrint
        a = 0
        b = 47
        x = 75
        sno = 1
    End Sub

    ''' <summary>
    ''' This handler prints the name-search result. Its paging and columns are those of
    ''' byzcemkayit_PrintPage.
    ''' </summary>
    Private Sub byzcemkayittsgara_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcemkayittsgara.PrintPage
        On Error GoTo SON
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("Sayfa:", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString("EMANET LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        e.Graphics.DrawString("K.NO", yzcfontbas, Brushes.Black, 10, 55)
        e.Graphics.DrawString("E.TÜRÜ", yzcfontbas, Brushes.Black, 80, 55)
        e.Graphics.DrawString("ADI SOYADI", yzcfontbas, Brushes.Black, 140, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 350, 55)
        e.Graphics.DrawString("TÜRÜ", yzcfontbas, Brushes.Black, 620, 55)
        e.Graphics.DrawString("EDİNİM", yzcfontbas, Brushes.Black, 730, 55)
        e.Graphics.DrawString("A.TARİHİ", yzcfontbas, Brushes.Black, 850, 55)
        e.Graphics.DrawString("T.TARİHİ", yzcfontbas, Brushes.Black, 930, 55)
        e.Graphics.DrawString("T.D.", yzcfontbas, Brushes.Black, 1000, 55)
        Emanet_KayitBindingSource.Position = a
        x = 75
        ' Rows come from the list as currently filtered on ADI_SOYADI, so only that name's rows
        ' are walked.
        For satir = a To b
            If Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Count - 1 Then
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                e.Graphics.DrawString("|===== " & Emanet_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                x = x + 15
                Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Position + 1
            End If
        Next satir


        e.Cancel = False
        ' When this test fails, HasMorePages keeps its default, and printing ends on this page.
        If b < Emanet_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True
            a = b + 1
            b = b + 47
            sno = sno + 1
        End If
        srapor.esayfa.Text = sno
        Exit Sub
SON:
        MsgBox("Listelenecek kayıt bulunamadı.", MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub byzcemkayittsgara_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcemkayittsgara.QueryPageSettings
        e.PageSettings.Landscape = True
    End Sub

    ''' <summary>
    ''' This reset also serves the EMANET ŞEKLİ search, which uses this same document.
    ''' </summary>
    Private Sub byzcemkayitkagara_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcemkayitkagara.BeginPrint
        a = 0
        b = 47
        x = 75
        sno = 1
    End Sub

    ''' <summary>
    ''' This handler prints the results of both the book-title search and the EMANET ŞEKLİ search,
    ''' using the same paging as byzcemkayit_PrintPage.
    ''' </summary>
    Private Sub byzcemkayitkagara_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcemkayitkagara.PrintPage
        On Error GoTo SON
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("Sayfa:", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString("EMANET LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        e.Graphics.DrawString("K.NO", yzcfontbas, Brushes.Black, 10, 55)
        e.Graphics.DrawString("E.TÜRÜ", yzcfontbas, Brushes.Black, 80, 55)
        e.Graphics.DrawString("ADI SOYADI", yzcfontbas, Brushes.Black, 140, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 350, 55)
        e.Graphics.DrawString("TÜRÜ", yzcfontbas, Brushes.Black, 620, 55)
        e.Graphics.DrawString("EDİNİM", yzcfontbas, Brushes.Black, 730, 55)
        e.Graphics.DrawString("A.TARİHİ", yzcfontbas, Brushes.Black, 850, 55)
        e.Graphics.DrawString("T.TARİHİ", yzcfontbas, Brushes.Black, 930, 55)
        e.Graphics.DrawString("T.D.", yzcfontbas, Brushes.Black, 1000, 55)
        Emanet_KayitBindingSource.Position = a
        x = 75
        ' The loop again walks from a to b over whichever of the two filters is in place.
        For satir = a To b
            If Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Count - 1 Then
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                e.Graphics.DrawString("|===== " & Emanet_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                x = x + 15
                Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Position + 1
            End If
        Next satir

        e.Cancel = False
        If b < Emanet_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True
            a = b + 1
            b = b + 47
            sno = sno + 1
        End If
        ' This handler writes the page number to the same esayfa field as the other handlers, so
        ' the report form shows whichever document printed last.
        srapor.esayfa.Text = sno
        Exit Sub
SON:
        MsgBox("Listelenecek kayıt bulunamadı.", MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub byzcemkayitkagara_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcemkayitkagara.QueryPageSettings
        e.PageSettings.Landscape = True
    End Sub

    ''' <summary>
    ''' This handler filters on a SON_TARIH range taken from the two date pickers and prints the
    ''' result through byzcemkayititaraporlama.
    ''' </summary>
    Private Sub dlistele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dlistele.Click
        Select Case knttegosterme.Checked
            Case False
                ' Only the date parts are compared. An equal or reversed range shows a message
                ' pointing to the single-date search and removes the filter.
                If titarih.Value.Date >= tstarih.Value.Date Then
                    MsgBox("İlk tarih son tarihten küçük olmalıdır." & vbCr & "Tek tarih sorgusu için 'Genel Raporlama'yı kullanın.", MsgBoxStyle.Exclamation)
                    Emanet_KayitBindingSource.RemoveFilter()
                Else
                    ' The range is inclusive at both ends. It is written from the pickers'
                    ' displayed text, so the values compared with SON_TARIH follow the pickers'
                    ' display format.
                    Emanet_KayitBindingSource.Filter = "[SON_TARIH] >='" & titarih.Text & "'and [SON_TARIH] <='" & tstarih.Text & "'"
                    srapor.raporsayfasi.Document = byzcemkayititaraporlama
                    srapor.MdiParent = skutuphanem
                    srapor.WindowState = FormWindowState.Maximized
                    srapor.Show()
                End If
            ' The checked branch adds SONUC='' to the same range, and it shows the report as a
            ' modal dialog instead of as an MDI child.
            Case True
                If titarih.Value.Date >= tstarih.Value.Date Then
                    MsgBox("İlk tarih son tarihten küçük olmalıdır." & vbCr & "Tek tarih sorgusu için 'Genel Raporlama'yı kullanın.", MsgBoxStyle.Exclamation)
                    Emanet_KayitBindingSource.RemoveFilter()
                Else
                    Emanet_KayitBindingSource.Filter = "[SON_TARIH] >='" & titarih.Text & "'and [SON_TARIH] <='" & tstarih.Text & "'and SONUC =''"
                    ' A report still open in the main window is closed first, since an open form
                    ' cannot be shown as a dialog; the report below is then a new srapor.
                    srapor.Close()
                    srapor.raporsayfasi.Document = byzcemkayititaraporlama
                    ' ShowDialog blocks here until the report window is closed, so the disposal
                    ' and closing below wait for the user.
                    srapor.ShowDialog()
                    srapor.Dispose() ' Under Mono the closed dialog stays tied to the main window; a new srapor is made for the next report.
                    ' This form closes once the modal report is done, whereas the unchecked branch
                    ' leaves it open.
                    Me.Close()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' This resets the shared paging fields for the date-range document before its first page.
    ''' </summary>
    Private Sub byzcemkayititaraporlama_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles byzcemkayititaraporlama.BeginPrint
        a = 0
        b = 47
        sno = 1
        x = 75
    End Sub
    ''' <summary>
    ''' This handler matches the other page handlers, except that it draws the title twice at the
    ''' same point, first in yzcfontbas and then in yzcfontbaslik.
    ''' </summary>
    Private Sub byzcemkayititaraporlama_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles byzcemkayititaraporlama.PrintPage
        On Error GoTo SON
        e.Graphics.DrawString(sno, yzcfont, Brushes.Black, 1030, 15)
        e.Graphics.DrawString("Sayfa:", yzcfont, Brushes.Black, 1000, 15)
        e.Graphics.DrawString("EMANET LİSTESİ", yzcfontbas, Brushes.Black, 550, 25)
        e.Graphics.DrawString("EMANET LİSTESİ", yzcfontbaslik, Brushes.Black, 550, 25)
        e.Graphics.DrawLine(Pens.Black, 0, 70, 1200, 70)
        e.Graphics.DrawString("K.NO", yzcfontbas, Brushes.Black, 10, 55)
        e.Graphics.DrawString("E.TÜRÜ", yzcfontbas, Brushes.Black, 80, 55)
        e.Graphics.DrawString("ADI SOYADI", yzcfontbas, Brushes.Black, 140, 55)
        e.Graphics.DrawString("KİTABIN ADI", yzcfontbas, Brushes.Black, 350, 55)
        e.Graphics.DrawString("TÜRÜ", yzcfontbas, Brushes.Black, 620, 55)
        e.Graphics.DrawString("EDİNİM", yzcfontbas, Brushes.Black, 730, 55)
        e.Graphics.DrawString("A.TARİHİ", yzcfontbas, Brushes.Black, 850, 55)
        e.Graphics.DrawString("T.TARİHİ", yzcfontbas, Brushes.Black, 930, 55)
        e.Graphics.DrawString("T.D.", yzcfontbas, Brushes.Black, 1000, 55)
        ' The walk over the range-filtered list starts at position a for the current page.
        Emanet_KayitBindingSource.Position = a
        x = 75
        For satir = a To b
            If Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Count - 1 Then
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                e.Graphics.DrawString("|===== " & Emanet_KayitBindingSource.Count & " K A Y I T  L İ S T E L E N D İ. =====|", yzcfontbas, Brushes.Black, 500, x + 15)
                e.Cancel = True
            Else
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(0), yzcfont, Brushes.Black, 10, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(1), yzcfont, Brushes.Black, 80, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(2), yzcfont, Brushes.Black, 140, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(4), yzcfont, Brushes.Black, 350, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(7), yzcfont, Brushes.Black, 620, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(8), yzcfont, Brushes.Black, 730, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(15), yzcfont, Brushes.Black, 850, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(16), yzcfont, Brushes.Black, 930, x)
                e.Graphics.DrawString(Emanet_KayitBindingSource.Current(18), yzcfontsonuc, Brushes.Black, 1010, x)
                x = x + 15
                Emanet_KayitBindingSource.Position = Emanet_KayitBindingSource.Position + 1
            End If
        Next satir

        e.Cancel = False
        ' With 48 filtered rows, b = 47 equals Count - 1, so a single page holds them all. With 49
        ' rows, a second page prints position 48.
        If b < Emanet_KayitBindingSource.Count - 1 Then
            e.HasMorePages = True
            a = b + 1
            b = b + 47
            sno = sno + 1
        End If
        srapor.esayfa.Text = sno
        Exit Sub
SON:
        MsgBox("Listelenecek kayıt bulunamadı.", MsgBoxStyle.Information)
        Me.Close()
    End Sub

    Private Sub byzcemkayititaraporlama_QueryPageSettings(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles byzcemkayititaraporlama.QueryPageSettings
        ' Landscape is applied page by page, as for the other documents, since the same
        ' 1200-unit-wide layout is drawn.
        e.PageSettings.Landscape = True
    End Sub

    ''' <summary>
    ''' When this field is chosen, a message lists the accepted values and focus moves to kadeger
    ''' for typing. The initial selection made in sremkayit_Load is index 0, so no message appears
    ''' at startup.
    ''' </summary>
    Private Sub akadeger_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles akadeger.SelectedIndexChanged
        If akadeger.Text = "EMANET ŞEKLİ" Then
            ' The quoted words 'AL' and 'VER' are the values this search expects in the EMANET
            ' column, typed into kadeger before pressing the search button.
            MsgBox("Emanet olarak alınan kitaplar için 'AL'" & vbCr & "Emanet olarak verilen kitaplar için 'VER'" & vbCr & "yazın ve 'BUL VE LİSTELE' butonuna basın.", MsgBoxStyle.Information)
            kadeger.Focus()
        End If
    End Sub

End Class
