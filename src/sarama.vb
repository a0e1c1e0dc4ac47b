''' <summary>
''' Book picker of the books-read screen (sokitap): lists the library's books, narrows them by
''' the title as it is typed, and fills sokitap's book fields with the chosen one.
''' </summary>
Public Class sarama

    ''' <summary>
    ''' Loads the whole book table into memory once. The title filter below then narrows these rows
    ''' without going back to the database.
    ''' </summary>
    Private Sub sarama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Kitap_KayitTableAdapter.Fill(Me.DataDataSet.Kitap_Kayit)
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub dtamam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtamam.Click
        If akkadi.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kkadi.Focus()
            Exit Sub
        End If

        ' Copies columns 0 to 13 of the highlighted book, by position, into sokitap's boxes. This
        ' depends on the column order of Kitap_Kayit. The picker stays open afterwards.
        sokitap.kkno.Text = KitapKayitBindingSource.Current(0)
        sokitap.kbno.Text = KitapKayitBindingSource.Current(1)
        sokitap.kkadi.Text = KitapKayitBindingSource.Current(2)
        sokitap.kkyazari.Text = KitapKayitBindingSource.Current(3)
        sokitap.kcsadelestirme.Text = KitapKayitBindingSource.Current(4)
        sokitap.akturu.Text = KitapKayitBindingSource.Current(5)
        sokitap.akedinim.Text = KitapKayitBindingSource.Current(6)
        sokitap.kyayinevi.Text = KitapKayitBindingSource.Current(7)
        sokitap.kbyili.Text = KitapKayitBindingSource.Current(8)
        sokitap.kbsayisi.Text = KitapKayitBindingSource.Current(9)
        sokitap.kcsayisi.Text = KitapKayitBindingSource.Current(10)
        sokitap.kssayisi.Text = KitapKayitBindingSource.Current(11)
        sokitap.kbyeri.Text = KitapKayitBindingSource.Current(12)
        sokitap.kaciklama.Text = KitapKayitBindingSource.Current(13)
    End Sub

    Private Sub kkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.GotFocus
        kkadi.BackColor = Color.Azure
    End Sub

    Private Sub kkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.LostFocus
        kkadi.BackColor = Color.White
    End Sub

    Private Sub kkadi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.TextChanged
        ' Setting Text to the upper-case form raises TextChanged once more. That nested call moves
        ' the caret to the end again, and the text no longer changes, so the nesting stops there.
        kkadi.SelectionStart = kkadi.TextLength
        kkadi.Text = kkadi.Text.ToUpper()
        ' Typing "ab" sets the filter to KITABIN_ADI like'%AB%', which keeps every title
        ' containing AB anywhere.
        KitapKayitBindingSource.Filter = "KITABIN_ADI like'%" & LikeKacis(kkadi.Text) & "%'"
    End Sub
End Class
