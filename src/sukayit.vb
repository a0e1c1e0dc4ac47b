' Adds, edits and deletes rows of the Uye_Kayit table through a typed dataset, its table adapters
' and a bound grid. Each row can have a .jpg picture kept under Resimler/Uyeler in the application
' directory and named after the row's column 1 value. Load fills both tables. The current Kayit_No
' row holds a counter in its fourth column, which dkaydet reads, increments and writes back after
' each insert. dykayit puts the form into entry mode and dkaydet takes it back out, while a grid
' double-click loads a row into the text boxes and locks the grid until dduzenle saves. Inserting,
' deleting and loading a row for editing all require skutuphanem.kyetki to be non-empty.
Imports System.IO

Public Class sukayit
    ''' <summary>
    ''' Set to "b" by drekle once a picture is chosen, and cleared after saves; dkaydet and dduzenle
    ''' write ruye's image to disk only when it equals "b".
    ''' </summary>
    Dim resim As String
    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub
    Private Sub sukayit_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' The count is written again only by Load, dkaydet and dsil.
        skutuphanem.amanadurum.Text = ""
    End Sub
    Private Sub sukayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must be filled before the count and the counter below are read.
        Me.KAYIT_NOTableAdapter.Fill(Me.DataDataSet.Kayit_No)
        Me.Uye_KayitTableAdapter.Fill(Me.DataDataSet.Uye_Kayit)
        ' AllowUserToAddRows is False, so there is no placeholder row: 12 rows show
        ' "Üye Sayısı : 12".
        skutuphanem.amanadurum.Text = "Üye Sayısı : " & Uye_KayitDataGridView.Rows.Count
        ' Editing stays off until a grid row is double-clicked.
        dduzenle.Enabled = False
        ' If reading the counter fails, for example when Kayit_No has no row, control jumps to
        ' hata and the shown number starts at 1.
        On Error GoTo hata
        Uye_KayitBindingSource.MoveLast()
        ' kuno only displays the next number: with 41 in the counter it shows 42, and dkaydet
        ' computes the value again from the counter when saving.
        kuno.Text = KAYIT_NOBindingSource.Current(3) + 1
        Exit Sub
hata:
        kuno.Text = 1
    End Sub
    Private Sub kasoyadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kasoyadi.GotFocus
        kasoyadi.BackColor = Color.Azure
    End Sub
    Private Sub kasoyadi_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kasoyadi.KeyPress
        ' Codes 48 to 57 are the digits 0 to 9. Other keys pass through, but a digit is swallowed,
        ' a message is shown and the whole field is cleared.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
        Else
            e.Handled = True
            MsgBox("Rakam değeri girilemez.")
            kasoyadi.Focus()
            kasoyadi.Text = ""
        End If
        ' Enter (code 13) is swallowed and moves focus on; the chain runs kasoyadi, ktno, keposta,
        ' kadresi, then dkaydet.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ktno.Focus()
        End If
    End Sub
    Private Sub kasoyadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kasoyadi.LostFocus
        kasoyadi.BackColor = Color.White
    End Sub
    Private Sub kasoyadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kasoyadi.TextChanged
        kasoyadi.SelectionStart = kasoyadi.TextLength
        ' Every change is rewritten in upper case.
        kasoyadi.Text = kasoyadi.Text.ToUpper()
    End Sub
    Private Sub ktno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ktno.GotFocus
        ktno.BackColor = Color.Azure
    End Sub
    Private Sub ktno_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ktno.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            keposta.Focus()
        End If
    End Sub
    Private Sub ktno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ktno.LostFocus
        ktno.BackColor = Color.White
    End Sub
    Private Sub keposta_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles keposta.GotFocus
        keposta.BackColor = Color.Azure
    End Sub
    Private Sub keposta_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles keposta.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kadresi.Focus()
        End If
    End Sub
    Private Sub keposta_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles keposta.Layout
    End Sub
    Private Sub keposta_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles keposta.LostFocus
        Dim mailisareti As Object = "@"
        Dim nokta As Object = "."
        Select Case keposta.Text
            Case ""
                keposta.BackColor = Color.White
            Case Else
                If InStr(keposta.Text, mailisareti) > 0 And InStr(keposta.Text, nokta) > 0 Then
                    keposta.BackColor = Color.White
                Else
                    MsgBox("E-posta adresiniz geçersiz.")
                    keposta.BackColor = Color.Azure
                    keposta.Focus()
                End If
        End Select
    End Sub
    Private Sub kadresi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadresi.GotFocus
        kadresi.BackColor = Color.Azure
    End Sub
    Private Sub kadresi_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kadresi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            dkaydet.Focus()
        End If
    End Sub
    Private Sub kadresi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kadresi.LostFocus
        kadresi.BackColor = Color.White
    End Sub
    Private Sub kadresi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kadresi.TextChanged
        kadresi.SelectionStart = kadresi.TextLength
        kadresi.Text = kadresi.Text.ToUpper()
    End Sub
    Private Sub dkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkaydet.Click
        ' An empty kyetki blocks inserting; dsil and the grid double-click make the same check.
        If skutuphanem.kyetki = "" Then
            MsgBox("Kayıt yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
        Else
            ' Any runtime error from here, such as the database rejecting the new row, lands in
            ' hata, which cancels the pending row.
            On Error GoTo hata
            ' Only kasoyadi and kadresi are required; ktno and keposta may be saved empty.
            If kasoyadi.Text = "" Or kadresi.Text = "" Then
                MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
                kasoyadi.Focus()
            Else
                Me.Uye_KayitBindingSource.AddNew()
                Me.Uye_KayitBindingSource.MoveLast() : Me.Uye_KayitBindingSource.ResetBindings(False) ' Mono's AddNew moves neither the current row nor the grid's.
                ' The stored number is the counter plus one, not kuno's text: with 41 in the
                ' counter the row gets 42, and the counter itself becomes 42 below.
                Uye_KayitDataGridView.CurrentRow.Cells(0).Value = KAYIT_NOBindingSource.Current(3) + 1
                Uye_KayitDataGridView.CurrentRow.Cells(1).Value = kasoyadi.Text
                Uye_KayitDataGridView.CurrentRow.Cells(2).Value = ktno.Text
                Uye_KayitDataGridView.CurrentRow.Cells(3).Value = kadresi.Text
                Uye_KayitDataGridView.CurrentRow.Cells(4).Value = keposta.Text
                ' Columns 5 and 6 take skutuphanem.kul and the creation time; 7 and 8 start empty
                ' and are filled by dduzenle on each edit.
                Uye_KayitBindingSource.Current(5) = skutuphanem.kul
                Uye_KayitBindingSource.Current(6) = Date.Now
                Uye_KayitBindingSource.Current(7) = ""
                Uye_KayitBindingSource.Current(8) = ""
                ' The counter changes only in the dataset here; it reaches the database through
                ' the second Update.
                KAYIT_NOBindingSource.Current(3) = KAYIT_NOBindingSource.Current(3) + 1
                Me.Validate()
                Uye_KayitBindingSource.EndEdit() : Uye_KayitBindingSource.ResetBindings(False) ' Mono's grid shows the committed row twice otherwise.
                ' Uye_Kayit is written before Kayit_No, so a rejected insert raises its error
                ' before the counter row is saved.
                Uye_KayitTableAdapter.Update(Me.DataDataSet.Uye_Kayit)
                KAYIT_NOBindingSource.EndEdit()
                KAYIT_NOTableAdapter.Update(Me.DataDataSet.Kayit_No)
                MsgBox(kasoyadi.Text & " üyeniz kaydedildi.")
                ' The picture is named after column 1, the text typed into kasoyadi, which is the
                ' name dsil, drsil, dduzenle and CellEnter look up.
                If resim = "b" Then
                    ruye.Image.Save(My.Application.Info.DirectoryPath & "/Resimler/Uyeler/" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg")
                End If
                kasoyadi.Text = ""
                ktno.Text = ""
                keposta.Text = ""
                kadresi.Text = ""
                resim = ""
                kasoyadi.Focus()
                skutuphanem.amanadurum.Text = "Üye Sayısı : " & Uye_KayitDataGridView.Rows.Count
                ' Input is locked after a save. dykayit must be pressed to start the next entry,
                ' and with it enabled CellEnter loads pictures again.
                kasoyadi.Enabled = False
                ktno.Enabled = False
                keposta.Enabled = False
                kadresi.Enabled = False
                dkaydet.Enabled = False
                dykayit.Enabled = True
                Uye_KayitBindingSource.MoveLast()
                dykayit.Focus()
            End If
        End If
        Exit Sub
hata:
        MsgBox("Daha önceden bu üye girilmiş.", MsgBoxStyle.Exclamation)
        ' Discards the row added by AddNew if it was not yet committed.
        Uye_KayitBindingSource.CancelEdit()
        kasoyadi.Text = ""
        ktno.Text = ""
        keposta.Text = ""
        kadresi.Text = ""
        kasoyadi.Focus()
    End Sub
    Private Sub dsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsil.Click
        If skutuphanem.kyetki = "" Then
            MsgBox("Kayıt silebilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
        Else
            On Error GoTo hata
            Dim cvp As Integer
            ' If there is no current row, reading its cell raises an error and ends in hata.
            cvp = MsgBox(Uye_KayitDataGridView.CurrentRow.Cells(1).Value & " üye girişi silinecektir." & vbCr & "Onaylıyor musunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            ' DefaultButton2 makes No the default, so pressing Enter keeps the record.
            If cvp = vbYes Then
                ' The picture file is deleted first, while CurrentRow still points at the row
                ' whose name builds the path.
                If File.Exists(My.Application.Info.DirectoryPath & "\Resimler\Uyeler\" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg") Then
                    File.Delete(My.Application.Info.DirectoryPath & "\Resimler\Uyeler\" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg")
                End If
                Uye_KayitBindingSource.RemoveAt(Uye_KayitDataGridView.CurrentRow.Index) ' Mono's grid would remove only its own row.
                Me.Validate()
                Uye_KayitBindingSource.EndEdit()
                ' Sends the removal to the database, and the count below is read afterwards.
                Uye_KayitTableAdapter.Update(Me.DataDataSet.Uye_Kayit)
                skutuphanem.amanadurum.Text = "Üye Sayısı : " & Uye_KayitDataGridView.Rows.Count
            End If
        End If
        Exit Sub
hata:
        MsgBox("Silinecek bir kayıt seçiniz.", MsgBoxStyle.Information)
    End Sub
    Private Sub dduzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dduzenle.Click
        On Error GoTo hata
        If kasoyadi.Text = "" Or kadresi.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kasoyadi.Focus()
        Else
            Uye_KayitDataGridView.CurrentRow.Cells(1).Value = kasoyadi.Text
            Uye_KayitDataGridView.CurrentRow.Cells(2).Value = ktno.Text
            Uye_KayitDataGridView.CurrentRow.Cells(3).Value = kadresi.Text
            Uye_KayitDataGridView.CurrentRow.Cells(4).Value = keposta.Text
            ' Editing leaves columns 5 and 6 alone and records skutuphanem.kul and the time in 7
            ' and 8.
            Uye_KayitBindingSource.Current(7) = skutuphanem.kul
            Uye_KayitBindingSource.Current(8) = Date.Now
            Me.Validate()
            Uye_KayitBindingSource.EndEdit()
            Uye_KayitTableAdapter.Update(Me.DataDataSet.Uye_Kayit)
            ' When resim is "b", both branches end with ruye's image saved under the current
            ' column 1 value. That is the edited name, because the cell was overwritten above. An
            ' existing file is deleted first.
            If resim = "b" And File.Exists(My.Application.Info.DirectoryPath & "\Resimler\Uyeler\" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg") Then
                File.Delete(My.Application.Info.DirectoryPath & "\Resimler\Uyeler\" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg")
                ruye.Image.Save(My.Application.Info.DirectoryPath & "/Resimler/Uyeler/" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg")
            Else
                If resim = "b" And File.Exists(My.Application.Info.DirectoryPath & "\Resimler\Uyeler\" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg") = False Then
                    ruye.Image.Save(My.Application.Info.DirectoryPath & "/Resimler/Uyeler/" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg")
                End If
            End If
            kasoyadi.Text = ""
            ktno.Text = ""
            keposta.Text = ""
            kadresi.Text = ""
            resim = ""
            kasoyadi.Focus()
            ' Leaving edit mode unlocks the grid that the double-click locked.
            dduzenle.Enabled = False
            Uye_KayitDataGridView.Enabled = True
            dkaydet.Enabled = False
            dykayit.Enabled = True
        End If
        Exit Sub
hata:
        MsgBox("Girdiğiniz değerler hatalı.", MsgBoxStyle.Exclamation)
        kasoyadi.Text = ""
        ktno.Text = ""
        keposta.Text = ""
        kadresi.Text = ""
        kasoyadi.Focus()
    End Sub
    Private Sub Uye_KayitDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Uye_KayitDataGridView.CellDoubleClick
        ' The text boxes are enabled even without permission; only dduzenle and loading the row
        ' depend on kyetki.
        kasoyadi.Enabled = True
        ktno.Enabled = True
        keposta.Enabled = True
        kadresi.Enabled = True
        dkaydet.Enabled = True
        dykayit.Enabled = True
        ' dkaydet ends up disabled, so a loaded row can only be saved through dduzenle.
        dkaydet.Enabled = False
        If skutuphanem.kyetki = "" Then
            MsgBox("Değişiklik yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
        Else
            On Error GoTo hata
            dduzenle.Enabled = True
            ' Locking the grid keeps CurrentRow fixed until dduzenle writes back to that same row.
            Uye_KayitDataGridView.Enabled = False
            ' Cells 0 to 4 follow the order dkaydet writes: number, kasoyadi, ktno, kadresi,
            ' keposta.
            kuno.Text = Uye_KayitDataGridView.CurrentRow.Cells(0).Value
            kasoyadi.Text = Uye_KayitDataGridView.CurrentRow.Cells(1).Value
            ktno.Text = Uye_KayitDataGridView.CurrentRow.Cells(2).Value
            kadresi.Text = Uye_KayitDataGridView.CurrentRow.Cells(3).Value
            keposta.Text = Uye_KayitDataGridView.CurrentRow.Cells(4).Value
        End If
        Exit Sub
hata:
        ' Reached when reading the row fails; it restores a state in which the grid can be used
        ' again.
        MsgBox("Düzenlenecek bir kayıt seçiniz.", MsgBoxStyle.Information)
        dkaydet.Enabled = True
        dduzenle.Enabled = False
        Uye_KayitDataGridView.Enabled = True
    End Sub
    Private Sub mstsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstsil.Click
        ' The context menu delegates through PerformClick, so the same permission check and
        ' confirmation run.
        dsil.PerformClick()
    End Sub
    Private Sub mstepgonder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstepgonder.Click
        depgonder.PerformClick()
    End Sub
    Private Sub drekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drekle.Click
        ' Only .jpg and .bmp files are offered. A chosen file is shown and flagged, but nothing is
        ' written until dkaydet or dduzenle runs.
        ryukle.RestoreDirectory = True
        ryukle.Filter = "Resimlerim|*.jpg;*.bmp"
        If ryukle.ShowDialog = DialogResult.OK Then
            ruye.Image = Image.FromFile(ryukle.FileName)
            resim = "b"
        Else
            ' Cancelling clears the flag, so a picture shown earlier is not saved.
            ryukle.Dispose()
            resim = ""
        End If
    End Sub
    Private Sub drsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drsil.Click
        On Error GoTo hata
        ' Kill raises an error when the file is absent, which leads to the no-picture message; the
        ' database row is untouched.
        Kill(My.Application.Info.DirectoryPath & "\Resimler\Uyeler\" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg")
        ruye.Image = My.Resources.hataresim
        Exit Sub
hata:
        MsgBox("Seçilen Üye'ye ait resim yok.", MsgBoxStyle.Exclamation)
    End Sub
    Private Sub Uye_KayitDataGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Uye_KayitDataGridView.CellEnter
        On Error GoTo hata
        ' Pictures load only while dykayit is enabled, that is outside entry mode, so moving
        ' through the grid during entry keeps the chosen picture.
        If dykayit.Enabled = True Then
            ruye.Load(My.Application.Info.DirectoryPath & "/Resimler/Uyeler/" & Uye_KayitDataGridView.CurrentRow.Cells(1).Value & ".jpg")
        End If
        Exit Sub
hata:
        ' A missing or unreadable file falls back to the hataresim resource.
        ruye.Image = My.Resources.hataresim
    End Sub
    Private Sub depgonder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles depgonder.Click
        On Error GoTo hata
        ' An empty column 4 and an error while reading it both give the same message.
        If Uye_KayitDataGridView.CurrentRow.Cells(4).Value = "" Then
            MsgBox("Seçilen Üye'ye ait bir e-posta bulunmamaktadır.", MsgBoxStyle.Information)
            kasoyadi.Focus()
        Else
            ' Passes a mailto: URI to the shell, which opens the default mail program with the
            ' address.
            Process.Start(CStr("mailto:" & Uye_KayitDataGridView.CurrentRow.Cells(4).Value))
        End If
        Exit Sub
hata:
        MsgBox("Seçilen Üye'ye ait bir e-posta bulunmamaktadır.", MsgBoxStyle.Information)
    End Sub
    Private Sub mstdetay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstdetay.Click
        ' Shows the creation pair from columns 5 and 6 and the edit pair from 7 and 8; an unedited
        ' row shows the two empty strings there.
        sdetay.ekkadi.Text = Uye_KayitBindingSource.Current(5) & " " & Uye_KayitBindingSource.Current(6)
        sdetay.eddkayit.Text = Uye_KayitBindingSource.Current(7) & " " & Uye_KayitBindingSource.Current(8)
        sdetay.Show()
    End Sub
    Private Sub mst_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mst.Opening
        ' With no rows there is no Current to read, so details and e-mail are disabled; mstsil
        ' stays enabled and relies on dsil's handler.
        If Uye_KayitBindingSource.Count < 1 Then
            mstdetay.Enabled = False
            mstepgonder.Enabled = False
        Else
            mstepgonder.Enabled = True
            mstdetay.Enabled = True
        End If
    End Sub
    Private Sub dykayit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dykayit.Click
        On Error GoTo hata
        ' The shown number is the last row's column 0 plus one, so if the last row holds 17 it
        ' shows 18. An empty grid raises an error, and hata starts at 1.
        Uye_KayitBindingSource.MoveLast()
        kuno.Text = Uye_KayitDataGridView.CurrentRow.Cells(0).Value + 1
        ruye.Image = My.Resources.hataresim
        kasoyadi.Enabled = True
        ktno.Enabled = True
        keposta.Enabled = True
        kadresi.Enabled = True
        dkaydet.Enabled = True
        dykayit.Enabled = False
        Uye_KayitDataGridView.Enabled = True
        kasoyadi.Text = ""
        ktno.Text = ""
        keposta.Text = ""
        kadresi.Text = ""
        Exit Sub
hata:
        ' Same entry-mode setup as above, but with 1 as the first number.
        kuno.Text = 1
        ruye.Image = My.Resources.hataresim
        kasoyadi.Enabled = True
        ktno.Enabled = True
        keposta.Enabled = True
        kadresi.Enabled = True
        dkaydet.Enabled = True
        dykayit.Enabled = False
        Uye_KayitDataGridView.Enabled = True
        kasoyadi.Text = ""
        ktno.Text = ""
        keposta.Text = ""
        kadresi.Text = ""
    End Sub
End Class
