''' <summary>
''' Records which member read which book. A grid bound to the Okunan_Kayit table lists the readings,
''' and the entry boxes feed new rows, edits and deletions. Load fills the data set tables, and each
''' save, edit or delete commits through its BindingSource before the matching TableAdapter writes
''' the table back. The current Kayit_No row holds two running counters: column 2 numbers new
''' readings, and column 4 numbers the deleted records copied to Silinen_Kayitlar. Double-clicking a
''' row enters an edit mode that disables saving, the grid and book lookup until dduzenle writes the
''' row back or the row cannot be read.
''' </summary>
Public Class sokitap

    ''' <summary>
    ''' Blanks the shared status label so the reading count set by this form does not stay there
    ''' after the user leaves it.
    ''' </summary>
    Private Sub sokitap_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        skutuphanem.amanadurum.Text = ""
    End Sub

    Private Sub sokitap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Silinen_KayitlarTableAdapter.Fill(Me.DataDataSet.Silinen_Kayitlar)
        Me.Silinen_KayitlarTableAdapter.Fill(Me.DataDataSet.Silinen_Kayitlar)
        Me.KAYIT_NOTableAdapter.Fill(Me.DataDataSet.Kayit_No)
        Me.Uye_KayitTableAdapter.Fill(Me.DataDataSet.Uye_Kayit)
        Me.Okunan_KayitTableAdapter.Fill(Me.DataDataSet.Okunan_Kayit)
        ' The form opens outside edit mode, with the end date unticked, which is how a reading
        ' still in progress is entered.
        dduzenle.Enabled = False
        tbitis.Checked = False
        skutuphanem.amanadurum.Text = "Okunan Kitap Sayısı : " & Okunan_KayitDataGridView.RowCount
        ' From here on, any error jumps to err_, so a Kayit_No table with no current row makes
        ' kokno start at 1.
        On Error GoTo err_
        Okunan_KayitBindingSource.MoveLast()
        ' Shows the number the next saved reading will get: with 41 stored in the counter, kokno
        ' reads 42. dkaydet gives the new row the same counter plus one.
        kokno.Text = KAYIT_NOBindingSource.Current(2) + 1
        Exit Sub
err_:   kokno.Text = 1
    End Sub

    Private Sub koadi_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles koadi.GotFocus
        ' The box is Azure while focused and White again on LostFocus; kdusunceler and akoadi use
        ' the same pair.
        koadi.BackColor = Color.Azure
    End Sub
    Private Sub koadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles koadi.KeyPress
        ' Asc of a carriage return is 13, the same value as Keys.Enter. Handled stops the key from
        ' reaching the box, and focus moves along the chain koadi, akoadi, tbaslangic, tbitis,
        ' kdusunceler, then the save button.
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled() = True
            akoadi.Focus()
        End If
    End Sub
    Private Sub koadi_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles koadi.LostFocus
        koadi.BackColor = Color.White
    End Sub

    Private Sub koadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles koadi.TextChanged
        ' Assigning an upper-cased Text raises TextChanged again. That nested call moves the caret
        ' to the end after the change. Its own assignment then changes nothing, because the text
        ' is already upper case, so the recursion stops.
        koadi.SelectionStart = koadi.TextLength
        koadi.Text = koadi.Text.ToUpper
        ' LikeKacis keeps a name with an apostrophe or a bracket from breaking the filter
        ' expression. The filter narrows the member drop-down to matching names.
        UyeKayitBindingSource.Filter = "ADI_SOYADI like'%" & LikeKacis(koadi.Text) & "%'"
    End Sub

    Private Sub kdusunceler_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kdusunceler.GotFocus
        kdusunceler.BackColor = Color.Azure
    End Sub
    Private Sub kdusunceler_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kdusunceler.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled() = True
            dkaydet.Focus()
        End If
    End Sub
    Private Sub kdusunceler_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kdusunceler.LostFocus
        kdusunceler.BackColor = Color.White
    End Sub

    Private Sub kdusunceler_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kdusunceler.TextChanged
        ' Uses the same upper-casing and caret handling as koadi, but applies no filter.
        kdusunceler.SelectionStart = kdusunceler.TextLength
        kdusunceler.Text = kdusunceler.Text.ToUpper
    End Sub
    Private Sub dkcagir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkcagir.Click
        ' ShowDialog is modal, so this handler waits until sarama closes.
        sarama.ShowDialog()
    End Sub

    ''' <summary>
    ''' Adds a new Okunan_Kayit row. The entry must first pass four checks: rights, required names,
    ''' date order, and whether the same member has read the same book before. The handler then
    ''' raises the Kayit_No counter, saves both tables and clears the form.
    ''' </summary>
    Private Sub dkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkaydet.Click
        Dim i, j, result As Integer
        If skutuphanem.kyetki = "" Then 'YÖNETİCİ DEĞİLSE 
            MsgBox("Kayıt yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation) : Exit Sub
        ElseIf akoadi.Text = "" Or kkadi.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.") : koadi.Focus() : Exit Sub
        ElseIf tbitis.Checked And tbaslangic.Value.Date > tbitis.Value.Date Then
            MsgBox("Belirtilen tarih aralığı geçerli değil.", MsgBoxStyle.Exclamation) : tbaslangic.Focus() : Exit Sub
        End If
        i = 0
        ' Walks the readings row by row. Each pass sets Position to i, compares the member name
        ' (column 1) and book name (column 2) of the current row with the form, then sets i to the
        ' next position, so j only bounds the number of passes.
        For j = i To Okunan_KayitBindingSource.Count - 1
            Okunan_KayitBindingSource.Position = i
            Okunan_KayitBindingSource.Find("KITABIN_ADI", kkadi.Text)
            If Okunan_KayitBindingSource.Current(1) = akoadi.Text And Okunan_KayitBindingSource.Current(2) = kkadi.Text Then
                ' DefaultButton2 makes No the default answer, so pressing Enter in this box clears
                ' the form.
                result = MsgBox("Kitap, belirtilen kullanıcı tarafından daha önceden okunmuş." & vbCr & "Devam etmek istiyor musunuz?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Uyarı")
                ' No clears the whole form and cancels the save.
                If result = vbNo Then
                    kkno.Text = ""
                    kbno.Text = ""
                    kkadi.Text = ""
                    kkyazari.Text = ""
                    kcsadelestirme.Text = ""
                    akturu.Text = ""
                    akedinim.Text = ""
                    kyayinevi.Text = ""
                    kbyili.Text = ""
                    kbsayisi.Text = ""
                    kcsayisi.Text = ""
                    kssayisi.Text = ""
                    kbyeri.Text = ""
                    kaciklama.Text = ""
                    koadi.Text = ""
                    kdusunceler.Text = ""
                    koadi.Focus()
                    Exit Sub
                ElseIf (Okunan_KayitBindingSource.Current(2) = kkadi.Text And Okunan_KayitBindingSource.Current(9) = "OKUNUYOR...") Then
                    MsgBox("Bu kitap şu an okunmaktadır." & vbCr & "Lütfen kaydınızı kontrol ediniz.", MsgBoxStyle.Exclamation) : Exit Sub
                End If
            End If
            i = Okunan_KayitBindingSource.Position + 1
        Next

        Okunan_KayitBindingSource.AddNew()
        Okunan_KayitBindingSource.MoveLast() : Okunan_KayitBindingSource.ResetBindings(False) ' Mono's AddNew moves neither the current row nor the grid's.
        ' The row gets the counter plus one, and the counter itself is raised further down. With
        ' 41 stored, the row gets 42 and the counter then holds 42, so the next Load shows 43.
        Okunan_KayitDataGridView.CurrentRow.Cells(0).Value = KAYIT_NOBindingSource.Current(2) + 1
        Okunan_KayitDataGridView.CurrentRow.Cells(1).Value = akoadi.Text
        Okunan_KayitDataGridView.CurrentRow.Cells(2).Value = kkadi.Text
        Okunan_KayitDataGridView.CurrentRow.Cells(3).Value = kkyazari.Text
        Okunan_KayitDataGridView.CurrentRow.Cells(4).Value = akturu.Text
        Okunan_KayitDataGridView.CurrentRow.Cells(5).Value = kssayisi.Text
        Okunan_KayitDataGridView.CurrentRow.Cells(6).Value = kcsayisi.Text
        Okunan_KayitDataGridView.CurrentRow.Cells(7).Value = tbaslangic.Text
        ' The end cell stores either the OKUNUYOR... marker or the end date as text. The edit and
        ' double-click handlers test for that exact marker string.
        If tbitis.Checked = False Then
            Okunan_KayitDataGridView.CurrentRow.Cells(8).Value = "OKUNUYOR..."
        Else
            Okunan_KayitDataGridView.CurrentRow.Cells(8).Value = tbitis.Text
        End If
        Okunan_KayitDataGridView.CurrentRow.Cells(9).Value = kdusunceler.Text
        ' Columns 10 and 11 record who created the row and when. Columns 12 and 13, for the last
        ' editor and edit time, start blank; dduzenle fills them and mstdetay shows all four.
        Okunan_KayitBindingSource.Current(10) = skutuphanem.kul
        Okunan_KayitBindingSource.Current(11) = Date.Now
        Okunan_KayitBindingSource.Current(12) = ""
        Okunan_KayitBindingSource.Current(13) = ""
        KAYIT_NOBindingSource.Current(2) = KAYIT_NOBindingSource.Current(2) + 1

        ' Readings are written first, then the counter. Each table needs EndEdit before Update, or
        ' the pending new row or counter change is not yet in the DataTable that Update writes.
        Me.ValidateChildren()
        Me.Okunan_KayitBindingSource.EndEdit() : Me.Okunan_KayitBindingSource.ResetBindings(False) ' Mono's grid shows the committed row twice otherwise.
        Me.Okunan_KayitTableAdapter.Update(Me.DataDataSet.Okunan_Kayit)

        Me.ValidateChildren()
        Me.KAYIT_NOBindingSource.EndEdit()
        Me.KAYIT_NOTableAdapter.Update(Me.DataDataSet.Kayit_No)

        MsgBox("'" & kkadi.Text & "'" & vbCr & "Adlı Kitap " & "'" & Okunan_KayitDataGridView.CurrentRow.Cells(0).Value & "'" & " Kayıt Numarasıyla" & vbCr & "Okunan Kitaplara Kaydedilmiştir.", MsgBoxStyle.Information)
        skutuphanem.amanadurum.Text = "Okunan Kitap Sayısı : " & Okunan_KayitDataGridView.RowCount
        kkno.Text = ""
        kbno.Text = ""
        kkadi.Text = ""
        kkyazari.Text = ""
        kcsadelestirme.Text = ""
        akturu.Text = ""
        akedinim.Text = ""
        kyayinevi.Text = ""
        kbyili.Text = ""
        kbsayisi.Text = ""
        kcsayisi.Text = ""
        kssayisi.Text = ""
        kbyeri.Text = ""
        kaciklama.Text = ""
        koadi.Text = ""
        kdusunceler.Text = ""
        ' Advances the shown number without rereading Kayit_No. Val turns an empty or non-numeric
        ' box into 0, so in that case kokno shows 1.
        kokno.Text = Val(kokno.Text) + 1
        dkcagir.Focus()
    End Sub

    Private Sub dsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsil.Click
        Dim rs, id As Integer
        If skutuphanem.kyetki = "" Then 'YÖNETİCİ DEĞİLSE 
            MsgBox("Kayıt silebilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation) : Exit Sub
        End If
        ' From here on, errors end in the not-found message, for example when CurrentRow is
        ' Nothing because the grid is empty.
        On Error GoTo err_
        rs = MsgBox("'" & Okunan_KayitDataGridView.CurrentRow.Cells(1).Value & "'" & " tarafından okunan bu kayıt silinecektir." + vbCr + "Onaylıyor musunuz?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo)
        If rs = vbYes Then
            ' Column 4 is a separate counter for deleted records. With 7 stored, the archived copy
            ' gets id 7 and the counter becomes 8.
            id = KAYIT_NOBindingSource.Current(4)
            ' The archive row keeps a type label, the book cells 2 and 3, the user who deleted it
            ' and the time, before the reading row itself is removed.
            Silinen_KayitlarBindingSource.AddNew()
            Silinen_KayitlarBindingSource.MoveLast() ' Mono's AddNew leaves the current row where it was.
            Silinen_KayitlarBindingSource.Current(0) = id
            Silinen_KayitlarBindingSource.Current(1) = "OKUNAN KAYIT"
            Silinen_KayitlarBindingSource.Current(2) = Okunan_KayitDataGridView.CurrentRow.Cells(2).Value
            Silinen_KayitlarBindingSource.Current(3) = Okunan_KayitDataGridView.CurrentRow.Cells(3).Value
            Silinen_KayitlarBindingSource.Current(4) = skutuphanem.kul
            Silinen_KayitlarBindingSource.Current(5) = Date.Now
            KAYIT_NOBindingSource.Current(4) = id + 1
            Okunan_KayitBindingSource.RemoveAt(Okunan_KayitDataGridView.CurrentRow.Index) ' Mono's grid would remove only its own row.
            ' Three tables are written in turn: readings, counter, then archive. Each gets EndEdit
            ' first so its pending change reaches the DataTable.
            Me.ValidateChildren()
            Me.Okunan_KayitBindingSource.EndEdit()
            Me.Okunan_KayitTableAdapter.Update(Me.DataDataSet.Okunan_Kayit)
            Me.ValidateChildren()
            Me.KAYIT_NOBindingSource.EndEdit()
            Me.KAYIT_NOTableAdapter.Update(Me.DataDataSet.Kayit_No)
            Me.ValidateChildren()
            Me.Silinen_KayitlarBindingSource.EndEdit()
            Me.Silinen_KayitlarTableAdapter.Update(Me.DataDataSet.Silinen_Kayitlar)
            skutuphanem.amanadurum.Text = "Okunan Kitap Sayısı : " & Okunan_KayitDataGridView.RowCount
        End If
        Exit Sub
err_:   MsgBox("Silinecek bir kayıt bulunamadı.")
    End Sub

    Private Sub dduzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dduzenle.Click
        ' Saving, book lookup and the grid are re-enabled before the name check. When the member
        ' name is empty, the handler exits with the grid usable and dduzenle still enabled.
        dkaydet.Enabled = True
        dkcagir.Enabled = True
        Okunan_KayitDataGridView.Enabled = True
        If akoadi.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.") : koadi.Focus() : Exit Sub
        End If
        ' Only the member, start date, end date and thoughts are written back. The book columns of
        ' the row keep the values they had.
        Okunan_KayitDataGridView.CurrentRow.Cells(1).Value = akoadi.Text
        Okunan_KayitDataGridView.CurrentRow.Cells(7).Value = tbaslangic.Text
        If tbitis.Checked = False Then
            Okunan_KayitDataGridView.CurrentRow.Cells(8).Value = "OKUNUYOR..."
        Else
            Okunan_KayitDataGridView.CurrentRow.Cells(8).Value = tbitis.Text
        End If
        Okunan_KayitDataGridView.CurrentRow.Cells(9).Value = kdusunceler.Text
        ' Stamps the last editor and edit time that mstdetay shows, leaving the creator columns 10
        ' and 11 untouched.
        Okunan_KayitBindingSource.Current(12) = skutuphanem.kul
        Okunan_KayitBindingSource.Current(13) = Date.Now
        Me.Validate()
        Okunan_KayitBindingSource.EndEdit()
        Okunan_KayitTableAdapter.Update(DataDataSet.Okunan_Kayit)

        koadi.Text = ""
        kdusunceler.Text = ""
        ' Leaves edit mode; the end date is unticked again for the next new entry.
        dduzenle.Enabled = False
        tbitis.Checked = False
        dkcagir.Focus()
    End Sub

    Private Sub Okunan_KayitDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Okunan_KayitDataGridView.DoubleClick
        If skutuphanem.kyetki = "" Then 'YÖNETİCİ DEĞİLSE 
            MsgBox("Değişiklik yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation) : Exit Sub
        End If
        ' Disabling the grid keeps CurrentRow on the row being edited until dduzenle writes the
        ' changes back to it.
        dkaydet.Enabled = False
        dduzenle.Enabled = True
        Okunan_KayitDataGridView.Enabled = False
        dkcagir.Enabled = False
        On Error GoTo err_
        koadi.Text = ""
        kdusunceler.Text = ""
        ' Copies the row into the entry boxes, so dduzenle later writes back whatever the user
        ' changed here.
        kokno.Text = Okunan_KayitDataGridView.CurrentRow.Cells(0).Value
        akoadi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(1).Value
        kkadi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(2).Value
        kkyazari.Text = Okunan_KayitDataGridView.CurrentRow.Cells(3).Value
        akturu.Text = Okunan_KayitDataGridView.CurrentRow.Cells(4).Value
        kssayisi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(5).Value
        kcsayisi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(6).Value
        tbaslangic.Text = Okunan_KayitDataGridView.CurrentRow.Cells(7).Value
        ' The marker cannot go into a DateTimePicker, so an unfinished reading opens with today's
        ' date in the end picker and its box unticked; a finished one opens with its box ticked.
        If Okunan_KayitDataGridView.CurrentRow.Cells(8).Value = "OKUNUYOR..." Then
            tbitis.Value = Date.Today.Date : tbitis.Checked = False
        Else : tbitis.Value = Okunan_KayitDataGridView.CurrentRow.Cells(8).Value : tbitis.Checked = True
        End If
        kdusunceler.Text = Okunan_KayitDataGridView.CurrentRow.Cells(9).Value
        Exit Sub
' Reached when a cell cannot be read, such as when there is no current row. It undoes the
' edit-mode switches made above.
err_:   MsgBox("Düzenlenecek bir kayıt bulunamadı.")
        dkaydet.Enabled = True
        Okunan_KayitDataGridView.Enabled = True
        dkcagir.Enabled = True
        dduzenle.Enabled = False
        dkcagir.Focus()
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub mstsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstsil.Click
        ' PerformClick runs dsil_Click, so the same rights check and confirmation apply from the
        ' context menu.
        dsil.PerformClick()
    End Sub

    Private Sub mstkcagir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstkcagir.Click
        ' Runs dkcagir_Click, the same book lookup as the button.
        dkcagir.PerformClick()
    End Sub

    Private Sub mstdetay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstdetay.Click
        ' Shows the creator with the creation time, and the last editor with the edit time. For a
        ' row never edited, columns 12 and 13 hold empty strings, so the second box shows only a
        ' space.
        sdetay.ekkadi.Text = Okunan_KayitBindingSource.Current(10) & " " & Okunan_KayitBindingSource.Current(11)
        sdetay.eddkayit.Text = Okunan_KayitBindingSource.Current(12) & " " & Okunan_KayitBindingSource.Current(13)
        sdetay.Show()
    End Sub

    Private Sub mstliste_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mstliste.Opening
        ' Both items are disabled on an empty list, where Current has no row for mstdetay to read.
        If Okunan_KayitBindingSource.Count < 1 Then mstdetay.Enabled = False Else mstdetay.Enabled = True
        If Okunan_KayitBindingSource.Count < 1 Then mstsil.Enabled = False Else mstsil.Enabled = True
    End Sub

    Private Sub akoadi_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles akoadi.GotFocus
        akoadi.BackColor = Color.Azure
    End Sub
    Private Sub akoadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akoadi.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled() = True
            tbaslangic.Focus()
        End If
    End Sub
    Private Sub tbaslangic_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbaslangic.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled() = True
            tbitis.Focus()
        End If
    End Sub
    Private Sub tbitis_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbitis.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            e.Handled() = True
            kdusunceler.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Restores the normal colour set aside by akoadi_GotFocus.
    ''' </summary>
    Private Sub akoadi_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles akoadi.LostFocus
        akoadi.BackColor = Color.White
    End Sub

    Private Sub Okunan_KayitDataGridView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Okunan_KayitDataGridView.MouseClick
        ' A single click clears every entry box and shows the clicked row in them for viewing
        ' only; it does not enter edit mode.
        kkno.Text = ""
        kbno.Text = ""
        kkadi.Text = ""
        kkyazari.Text = ""
        kcsadelestirme.Text = ""
        akturu.Text = ""
        akedinim.Text = ""
        kyayinevi.Text = ""
        kbyili.Text = ""
        kbsayisi.Text = ""
        kcsayisi.Text = ""
        kssayisi.Text = ""
        kbyeri.Text = ""
        kaciklama.Text = ""
        koadi.Text = ""
        kdusunceler.Text = ""
        ' Resume Next lets each assignment fail on its own, so on an empty grid the boxes stay
        ' blank. For an unfinished reading, setting tbitis.Text to the marker cannot be parsed as
        ' a date, so the end picker keeps its previous value.
        On Error Resume Next
        kokno.Text = Okunan_KayitDataGridView.CurrentRow.Cells(0).Value
        akoadi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(1).Value
        kkadi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(2).Value
        kkyazari.Text = Okunan_KayitDataGridView.CurrentRow.Cells(3).Value
        akturu.Text = Okunan_KayitDataGridView.CurrentRow.Cells(4).Value
        kssayisi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(5).Value
        kcsayisi.Text = Okunan_KayitDataGridView.CurrentRow.Cells(6).Value
        tbaslangic.Text = Okunan_KayitDataGridView.CurrentRow.Cells(7).Value
        tbitis.Text = Okunan_KayitDataGridView.CurrentRow.Cells(8).Value
        kdusunceler.Text = Okunan_KayitDataGridView.CurrentRow.Cells(9).Value
    End Sub

    Private Sub Okunan_KayitDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Okunan_KayitDataGridView.CellContentClick

    End Sub
End Class
