' Edits, deletes and lists loan rows of Emanet_Kayit shown in Emanet_KayitDataGridView. A single
' click copies the current row into the text boxes for viewing only. A double click does the same
' for users whose skutuphanem.kyetki is not empty, and it also locks the grid and enables
' dduzenle. The dduzenle handler writes the boxes back, stamps columns 21 and 22, and saves
' through Emanet_KayitTableAdapter. Saving and deleting both look up the linked book by the ID in
' column 23 and set its column 18, and deleting also logs a Silinen_Kayitlar row numbered from the
' KAYIT_NO counter. Menu items forward to the buttons, and a name filter and a due-date filter
' narrow the bound lists.
Partial Public Class semkayit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the edit opened by the double-click handler. It checks the required boxes and the date
    ''' order, then copies the boxes into cells 0 to 17 of the current grid row and stamps the user
    ''' and time. It then syncs the linked book, commits and saves the loan table, clears the boxes
    ''' and returns the form to browsing mode.
    ''' </summary>
    Private Sub dduzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dduzenle.Click
        'düzenleme sorgu
        'eksik bilgi hata mesajı
        On Error GoTo hata
        ' Or, not OrElse, reads every box, but any single empty one stops the save before a cell
        ' is touched, and focus goes back to akasoyadi.
        If akasoyadi.Text = "" Or kkadi.Text = "" Or kkyazari.Text = "" Or kbyili.Text = "" Or kbsayisi.Text = "" Or kcsayisi.Text = "" Or kcsayisi2.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            akasoyadi.Focus()
            Exit Sub

        End If
        ' The picker values are compared, so equal dates pass and only a take date later than the
        ' due date is rejected.
        If tatarihi.Value > tttarihi.Value Then
            MsgBox("Alma tarihi teslim tarihinden küçük olmalıdır.", MsgBoxStyle.Exclamation)
            tatarihi.Focus()
            Exit Sub

        End If
        Emanet_KayitDataGridView.CurrentRow.Cells(0).Value = kkno.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(1).Value = akesekli.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(2).Value = akasoyadi.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(3).Value = tatarihi.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(4).Value = tttarihi.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(5).Value = kbno.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(6).Value = kkadi.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(7).Value = kkyazari.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(8).Value = kcsadelestirme.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(9).Value = akturu.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(10).Value = akedinim.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(11).Value = kyayinevi.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(12).Value = kbyili.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(13).Value = kbsayisi.Text
        ' Cell 14 holds the two boxes joined by a slash, so 12 and 30 give "12/30". The load
        ' handlers split it back with Substring(0, 2) and Substring(3, 2), so each part must be
        ' two characters to load again.
        Emanet_KayitDataGridView.CurrentRow.Cells(14).Value = kcsayisi.Text & "/" & kcsayisi2.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(15).Value = kssayisi.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(16).Value = kbyeri.Text
        Emanet_KayitDataGridView.CurrentRow.Cells(17).Value = kaciklama.Text
        ' Columns 21 and 22 record who made the last change and when; mstdetay_Click shows them
        ' together in sdetay.eddkayit.
        Emanet_KayitBindingSource.Current(21) = skutuphanem.kul
        Emanet_KayitBindingSource.Current(22) = Date.Now
        ' The check box goes to column 18 as "P" or empty, and Emanet_KayitDataGridView_CellEnter
        ' reads that column back the same way to set the box.
        If knttedildi.Checked = True Then
            ' teslim kısmını yansıtmak
            Emanet_KayitBindingSource.Current(18) = "P"
            ' Column 23 holds the linked book's ID, and an empty value leaves Kitap_Kayit
            ' untouched.
            If Emanet_KayitBindingSource.Current(23) <> "" Then
                ' Reloads the book table from the database, so Find searches current rows before
                ' the position moves to the match.
                Kitap_KayitTableAdapter.Fill(Me.DataDataSet.Kitap_Kayit)
                Kitap_KayitBindingSource.Position = Kitap_KayitBindingSource.Find("ID", Emanet_KayitBindingSource.Current(23))
                ' Find gives -1 when no row matches, so this comparison makes sure the current
                ' book row really has the linked ID before column 18 is changed.
                If Emanet_KayitBindingSource.Current(23) = Kitap_KayitBindingSource.Current(0) Then
                    Kitap_KayitBindingSource.Current(18) = "HAYIR"
                    Me.ValidateChildren()
                    ' EndEdit pushes the pending edit into the DataTable row; without it Update
                    ' would find nothing new to write.
                    Kitap_KayitBindingSource.EndEdit()

                    Kitap_KayitTableAdapter.Update(Me.DataDataSet.Kitap_Kayit)
                End If
            End If
        Else
            ' When unchecked, column 18 is emptied and the linked book gets "EVET", the opposite
            ' of the "HAYIR" set in the checked branch.
            Emanet_KayitBindingSource.Current(18) = ""
            If Emanet_KayitBindingSource.Current(23) <> "" Then
                Kitap_KayitTableAdapter.Fill(Me.DataDataSet.Kitap_Kayit)
                Kitap_KayitBindingSource.Position = Kitap_KayitBindingSource.Find("ID", Emanet_KayitBindingSource.Current(23))
                If Emanet_KayitBindingSource.Current(23) = Kitap_KayitBindingSource.Current(0) Then
                    Kitap_KayitBindingSource.Current(18) = "EVET"
                    Me.ValidateChildren()
                    Kitap_KayitBindingSource.EndEdit()

                    Kitap_KayitTableAdapter.Update(Me.DataDataSet.Kitap_Kayit)
                End If
            End If
        End If
        ' The loan row is committed and saved after the book table, so an error in the book update
        ' jumps to hata before the loan is written, although the grid cells already hold the new
        ' values.
        Me.Validate()
        Emanet_KayitBindingSource.EndEdit()

        Emanet_KayitTableAdapter.Update(Me.DataDataSet.Emanet_Kayit)


        'grid düzenleme-semkayit-
        kbno.Text = ""
        ' Only the book fields are cleared; the member name, the dates and akesekli keep their
        ' values.
        kkadi.Text = ""
        kkyazari.Text = ""
        kcsadelestirme.Text = ""
        akturu.Text = ""
        akedinim.Text = ""
        kyayinevi.Text = ""
        kbyili.Text = ""
        kbsayisi.Text = ""
        kcsayisi.Text = ""
        kcsayisi2.Text = ""
        kssayisi.Text = ""
        kbyeri.Text = ""
        kaciklama.Text = ""
        'semkayıtta
        Emanet_KayitDataGridView.Enabled = True
        ' Undoes the locks set by the double-click handler, so the grid and the save button work
        ' again and the edit button is off.
        dkaydet.Enabled = True
        akesekli.Enabled = True
        dduzenle.Enabled = False
        knttedildi.Enabled = False
        knttedildi.Enabled = False
        ' kkno is refilled from the current row so it matches the row still selected.
        kkno.Text = Emanet_KayitDataGridView.CurrentRow.Cells(0).Value
        Exit Sub
hata:
        MsgBox("Girilen değerlerinizde hata var.", MsgBoxStyle.Exclamation)
        Emanet_KayitDataGridView.Rows.RemoveAt(Emanet_KayitDataGridView.CurrentRow.Index)
        kkadi.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the current loan after a Yes/No prompt, only for users with a non-empty
    ''' skutuphanem.kyetki. It writes a log row, advances the KAYIT_NO counter, sets the linked
    ''' book's column 18 and removes the loan. It then saves Kitap_Kayit, Emanet_Kayit, Kayit_No and
    ''' Silinen_Kayitlar in that order.
    ''' </summary>
    Private Sub dsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsil.Click
        '***üye silmeyi yönetici görevine bağla******
        If skutuphanem.kyetki = "" Then
            MsgBox("Kayıt silebilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
        Else
            ' An error after this point, such as no current grid row, jumps to hata; any Update
            ' already run by then stays saved.
            On Error GoTo hata
            Dim uyarı As Integer
            ' No is the default button. Only a Yes deletes anything.
            uyarı = MsgBox(Emanet_KayitDataGridView.CurrentRow.Cells(2).Value & " üyesine ait emanet silinecektir." & vbCr & "Onaylıyor musunuz?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2)
            If uyarı = vbYes Then
                Dim chrsayi As Integer
                ' Column 4 of the current KAYIT_NO row is a running counter: with 41 there, the
                ' log row gets 41 and the counter is saved as 42.
                chrsayi = KAYIT_NOBindingSource.Current(4)
                'SİLİNEN KAYITA EKLEME 
                Silinen_KayitlarBindingSource.AddNew()
                Silinen_KayitlarBindingSource.MoveLast() ' Mono's AddNew leaves the current row where it was.

                Silinen_KayitlarBindingSource.Current(0) = chrsayi
                Silinen_KayitlarBindingSource.Current(1) = "EMANET KAYIT"
                ' Cells 6 and 7 are the values the edit form shows in kkadi and kkyazari.
                Silinen_KayitlarBindingSource.Current(2) = Emanet_KayitDataGridView.CurrentRow.Cells(6).Value
                Silinen_KayitlarBindingSource.Current(3) = Emanet_KayitDataGridView.CurrentRow.Cells(7).Value
                Silinen_KayitlarBindingSource.Current(4) = skutuphanem.kul
                Silinen_KayitlarBindingSource.Current(5) = Date.Now

                KAYIT_NOBindingSource.Current(4) = chrsayi + 1

                If Emanet_KayitBindingSource.Current(23) <> "" And Emanet_KayitBindingSource.Current(23) <> "" Then
                    Kitap_KayitTableAdapter.Fill(Me.DataDataSet.Kitap_Kayit)
                    Kitap_KayitBindingSource.Position = Kitap_KayitBindingSource.Find("ID", Emanet_KayitBindingSource.Current(23))
                    ' A deleted loan leaves its book with "HAYIR" in column 18, the same value a
                    ' returned loan sets. As in dduzenle_Click, only a row that the search found
                    ' is changed, so a book that is no longer in the table changes no other book.
                    If Emanet_KayitBindingSource.Current(23) = Kitap_KayitBindingSource.Current(0) Then Kitap_KayitBindingSource.Current(18) = "HAYIR"
                    Me.ValidateChildren()
                    Kitap_KayitBindingSource.EndEdit()

                    Kitap_KayitTableAdapter.Update(Me.DataDataSet.Kitap_Kayit)
                End If


                Emanet_KayitBindingSource.RemoveAt(Emanet_KayitDataGridView.CurrentRow.Index) ' Mono's grid would remove only its own row.
                Me.ValidateChildren()
                Emanet_KayitBindingSource.EndEdit()

                ' The loan removal is written before the counter and the log row are saved.
                Emanet_KayitTableAdapter.Update(Me.DataDataSet.Emanet_Kayit)
                Me.ValidateChildren()
                KAYIT_NOBindingSource.EndEdit()

                KAYIT_NOTableAdapter.Update(Me.DataDataSet.Kayit_No)

                Me.ValidateChildren()
                Silinen_KayitlarBindingSource.EndEdit()

                Silinen_KayitlarTableAdapter.Update(Me.DataDataSet.Silinen_Kayitlar)

                ' With 5 rows the label reads "Emanet Sayısı : 5".
                skutuphanem.amanadurum.Text = "Emanet Sayısı : " & Emanet_KayitDataGridView.Rows.Count
            End If
            Exit Sub
hata:
            MsgBox("Silinecek bir kayıt seçiniz.", MsgBoxStyle.Information, )
        End If
    End Sub

    ''' <summary>
    ''' Loads the current row into the boxes and enters edit mode. The grid, dkaydet and akesekli
    ''' are disabled and dduzenle is enabled until dduzenle_Click restores them. Users with an empty
    ''' skutuphanem.kyetki get only a message.
    ''' </summary>
    Private Sub Emanet_KayitDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Emanet_KayitDataGridView.CellDoubleClick
        'Emanet_KayıtDataGridView de bilgileri kutulara doldurmak.
        If skutuphanem.kyetki = "" Then
            MsgBox("Değişiklik yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
        Else
            On Error GoTo hata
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
            kcsayisi2.Text = ""
            kssayisi.Text = ""
            kbyeri.Text = ""
            kaciklama.Text = ""
            knttedildi.Enabled = True
            dduzenle.Enabled = True
            akesekli.Enabled = False
            knttedildi.Enabled = True
            Emanet_KayitDataGridView.Enabled = False
            dkaydet.Enabled = False
            kkno.Text = Emanet_KayitDataGridView.CurrentRow.Cells(0).Value
            akesekli.Text = Emanet_KayitDataGridView.CurrentRow.Cells(1).Value
            akasoyadi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(2).Value
            tatarihi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(3).Value
            tttarihi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(4).Value
            kbno.Text = Emanet_KayitDataGridView.CurrentRow.Cells(5).Value
            kkadi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(6).Value
            kkyazari.Text = Emanet_KayitDataGridView.CurrentRow.Cells(7).Value
            kcsadelestirme.Text = Emanet_KayitDataGridView.CurrentRow.Cells(8).Value
            akturu.Text = Emanet_KayitDataGridView.CurrentRow.Cells(9).Value
            akedinim.Text = Emanet_KayitDataGridView.CurrentRow.Cells(10).Value
            kyayinevi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(11).Value
            kbyili.Text = Emanet_KayitDataGridView.CurrentRow.Cells(12).Value
            kbsayisi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(13).Value
            ' Splits the "12/30" form written by dduzenle_Click. A shorter or null value throws
            ' and lands in hata, which clears the boxes and turns browsing mode back on.
            kcsayisi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(14).Value.ToString.Substring(0, 2)
            kcsayisi2.Text = Emanet_KayitDataGridView.CurrentRow.Cells(14).Value.ToString.Substring(3, 2)
            kssayisi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(15).Value
            kbyeri.Text = Emanet_KayitDataGridView.CurrentRow.Cells(16).Value
            kaciklama.Text = Emanet_KayitDataGridView.CurrentRow.Cells(17).Value
            Exit Sub
hata:
            MsgBox("Düzenlenecek bir kayıt seçiniz.", MsgBoxStyle.Information, )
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
            kcsayisi2.Text = ""
            kssayisi.Text = ""
            kbyeri.Text = ""
            kaciklama.Text = ""
            gkbilgileri.Enabled = False
            akesekli.Enabled = True
            dkaydet.Enabled = True
            dduzenle.Enabled = False
            Emanet_KayitDataGridView.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' OK keeps only rows whose SON_TARIH equals the date in tttarihi, written into the filter as
    ''' the picker's displayed text; Cancel removes any filter so all rows show.
    ''' </summary>
    Private Sub dtsuzgeci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtsuzgeci.Click
        '*****belirli bir güne göre teslimlerin görülmesi
        Dim isaret As Integer
        isaret = MsgBox("Seçilen teslim tarihi: " & tttarihi.Text & vbCr & "Bu tarihli teslimler görünecek.", MsgBoxStyle.OkCancel)
        If isaret = vbOK Then
            Emanet_KayitBindingSource.RemoveFilter()
            Emanet_KayitBindingSource.Filter = "SON_TARIH='" & tttarihi.Text & "'"
        Else
            Emanet_KayitBindingSource.RemoveFilter()
        End If
    End Sub

    ''' <summary>
    ''' Focuses kasoyadi first, then shows sarama1 modelessly, so this handler returns at once.
    ''' </summary>
    Private Sub dkcagir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkcagir.Click
        'kitap çıkartma istişare. kitapsaramayı aç
        kasoyadi.Focus()
        sarama1.Show()
    End Sub

    ''' <summary>
    ''' kasoyadi is tinted Azure while it has focus and reset to White when it loses it.
    ''' </summary>
    Private Sub kasoyadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kasoyadi.GotFocus
        kasoyadi.BackColor = Color.Azure
    End Sub

    Private Sub kasoyadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kasoyadi.LostFocus
        kasoyadi.BackColor = Color.White
    End Sub

    Private Sub kasoyadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasoyadi.TextChanged
        ' Assigning the uppercased Text below raises this event once more whenever lowercase
        ' letters were typed. Setting SelectionStart first lets that nested run leave the caret at
        ' the end.
        kasoyadi.SelectionStart = kasoyadi.TextLength

        kasoyadi.Text = kasoyadi.Text.ToUpper()
        ' LikeKacis keeps a name with an apostrophe or a bracket inside the filter literal. For
        ' example, O'NEIL becomes 'O''NEIL'.
        UyeKayitBindingSource.Filter = "ADI_SOYADI like'%" & LikeKacis(kasoyadi.Text) & "%'"
    End Sub

    ''' <summary>
    ''' Keeps the check box in step with column 18 of the entered row: "P", which dduzenle_Click
    ''' writes for a checked box, checks it, and anything else clears it.
    ''' </summary>
    Private Sub Emanet_KayitDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Emanet_KayitDataGridView.CellEnter
        If Emanet_KayitBindingSource.Current(18).ToString = "P" Then
            knttedildi.Checked = True
        Else
            knttedildi.Checked = False
        End If

    End Sub


    Private Sub mstsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstsil.Click
        ' A menu shortcut; the permission check and the prompt stay in dsil_Click.
        dsil.PerformClick()
    End Sub

    Private Sub KitapÇağırToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstkcagir.Click
        ' Sets akesekli to "VER" before opening the search through dkcagir.
        akesekli.Text = "VER"
        dkcagir.PerformClick()
    End Sub

    Private Sub TeslimSüzgeciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msttsuzgeci.Click
        dtsuzgeci.PerformClick()
    End Sub

    Private Sub mstdetay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstdetay.Click
        ' Joins columns 19 and 20 with a space, and columns 21 and 22, the user and time stamped
        ' by dduzenle_Click, the same way.
        sdetay.ekkadi.Text = Emanet_KayitBindingSource.Current(19) & " " & Emanet_KayitBindingSource.Current(20)
        sdetay.eddkayit.Text = Emanet_KayitBindingSource.Current(21) & " " & Emanet_KayitBindingSource.Current(22)
        sdetay.Show()
    End Sub

    ''' <summary>
    ''' Details is disabled when the list is empty, since mstdetay_Click reads the current row. The
    ''' book call item is disabled when akesekli is "AL".
    ''' </summary>
    Private Sub mstliste_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mstliste.Opening
        If Emanet_KayitBindingSource.Count < 1 Then
            mstdetay.Enabled = False
        Else : mstdetay.Enabled = True
        End If

        If akesekli.Text = "AL" Then
            mstkcagir.Enabled = False
        Else : mstkcagir.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A single click fills the boxes from the current row for viewing only; dkaydet is disabled,
    ''' but edit mode is not entered.
    ''' </summary>
    Private Sub Emanet_KayitDataGridView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Emanet_KayitDataGridView.MouseClick
        dkaydet.Enabled = False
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
        kcsayisi2.Text = ""
        kssayisi.Text = ""
        kbyeri.Text = ""
        kaciklama.Text = ""
        ' From here a failing line is skipped, so a null cell or a short cell 14 leaves that box
        ' as cleared above, while akesekli, akasoyadi and the date pickers keep their earlier
        ' values.
        On Error Resume Next
        kkno.Text = Emanet_KayitDataGridView.CurrentRow.Cells(0).Value
        akesekli.Text = Emanet_KayitDataGridView.CurrentRow.Cells(1).Value
        akasoyadi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(2).Value
        tatarihi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(3).Value
        tttarihi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(4).Value
        kbno.Text = Emanet_KayitDataGridView.CurrentRow.Cells(5).Value
        kkadi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(6).Value
        kkyazari.Text = Emanet_KayitDataGridView.CurrentRow.Cells(7).Value
        kcsadelestirme.Text = Emanet_KayitDataGridView.CurrentRow.Cells(8).Value
        akturu.Text = Emanet_KayitDataGridView.CurrentRow.Cells(9).Value
        akedinim.Text = Emanet_KayitDataGridView.CurrentRow.Cells(10).Value
        kyayinevi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(11).Value
        kbyili.Text = Emanet_KayitDataGridView.CurrentRow.Cells(12).Value
        kbsayisi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(13).Value
        kcsayisi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(14).Value.ToString.Substring(0, 2)
        kcsayisi2.Text = Emanet_KayitDataGridView.CurrentRow.Cells(14).Value.ToString.Substring(3, 2)
        kssayisi.Text = Emanet_KayitDataGridView.CurrentRow.Cells(15).Value
        kbyeri.Text = Emanet_KayitDataGridView.CurrentRow.Cells(16).Value
        kaciklama.Text = Emanet_KayitDataGridView.CurrentRow.Cells(17).Value
    End Sub

    Private Sub Emanet_KayitDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Emanet_KayitDataGridView.CellContentClick
    End Sub

End Class
