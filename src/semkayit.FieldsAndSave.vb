' Runs a loan-entry form for books. Focus handlers tint the active text box azure and turn it
' white again on leaving. Key handlers make Enter jump to the next field along a fixed chain and
' reject non-digits in the numeric boxes, and the two volume boxes are zero-padded to two
' characters on leaving. dkaydet_Click checks rights, required fields and dates, then scans
' Emanet_KayitBindingSource for an open AL record of the same book and series. It then adds a row
' filled from the fields, marks the matched book row for a VER entry, advances the Kayit_No
' counter, writes the tables through their table adapters and clears the book fields.
Partial Public Class semkayit
    Inherits System.Windows.Forms.Form

    Private Sub kbyili_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kbyili.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Any text IsNumeric rejects, including an empty string, brings up the digits-only warning,
    ''' after which the box is emptied.
    ''' </summary>
    Private Sub kbyili_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If IsNumeric(kbyili.Text) = False Then
            MsgBox("Buraya sadece rakam değeri girilebilir.")
            kbyili.Text = ""
            kbyili.SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' Every GotFocus/LostFocus pair in this form follows this pattern: azure while the box has
    ''' focus, white once it leaves.
    ''' </summary>
    Private Sub kbsayisi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kbsayisi.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Enter is marked handled so the key is not passed on to the box, and focus moves to kcsayisi.
    ''' </summary>
    Private Sub kbsayisi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kcsayisi.Focus()
        End If
    End Sub

    Private Sub kbsayisi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kbsayisi.BackColor = Color.White
    End Sub

    Private Sub kcsayisi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi.GotFocus
        kcsayisi.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Digit filter shared by the numeric boxes. Enter (13) moves to kcsayisi2, and backspace (8)
    ''' and Escape (27) pass through for editing. Any other character outside '0' to '9' (codes 48
    ''' to 57) is swallowed with a warning, and the text is selected for overwriting. Digits match
    ''' no branch and are typed normally.
    ''' </summary>
    Private Sub kcsayisi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kcsayisi.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kcsayisi2.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            MsgBox("Cilt Sayısı sadece rakam değerinde girilebilir.")
            kcsayisi.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Pads the volume number to at least two characters: "" becomes "00" and "7" becomes "07",
    ''' while "12" or "123" stays as typed. This keeps cilseri in dkaydet_Click in the form "07/12".
    ''' </summary>
    Private Sub kcsayisi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi.LostFocus
        kcsayisi.BackColor = Color.White
        If kcsayisi.Text.Length > 1 Then
        ElseIf kcsayisi.Text = "" Then
            kcsayisi.Text = "00"
        Else
            kcsayisi.Text = "0" + kcsayisi.Text
        End If
    End Sub

    Private Sub kssayisi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kssayisi.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Enter here sends focus to akedinim, whereas kssayisi_KeyPress1 and kssayisi_KeyPress2 send
    ''' it to kbyeri.
    ''' </summary>
    Private Sub kssayisi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            akedinim.Focus()
        End If
    End Sub

    Private Sub kssayisi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kssayisi.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Unlike kbyili_TextChanged, a non-numeric value is kept and only selected, so the next
    ''' keystroke replaces it.
    ''' </summary>
    Private Sub kssayisi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If IsNumeric(kssayisi.Text) = False Then
            MsgBox("Buraya sadece rakam değeri girilebilir.")
            kssayisi.SelectAll()
        End If
    End Sub

    Private Sub akedinim_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akedinim.GotFocus
        akedinim.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Enter skips from akedinim straight to kyayinevi; akturu below leads to the same box.
    ''' </summary>
    Private Sub akedinim_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akedinim.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kyayinevi.Focus()
        End If
    End Sub

    Private Sub akedinim_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akedinim.LostFocus
        akedinim.BackColor = Color.White
    End Sub

    Private Sub akturu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akturu.GotFocus
        akturu.BackColor = Color.Azure
    End Sub

    Private Sub akturu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akturu.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kyayinevi.Focus()
        End If
    End Sub

    Private Sub akturu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akturu.LostFocus
        akturu.BackColor = Color.White
    End Sub

    Private Sub kbyeri_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyeri.GotFocus
        kbyeri.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' kbyeri passes Enter on to kaciklama, the last box in the numeric chain.
    ''' </summary>
    Private Sub kbyeri_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbyeri.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kaciklama.Focus()
        End If
    End Sub

    Private Sub kbyeri_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyeri.LostFocus
        kbyeri.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Forces kbyeri to upper case, with the caret set to the end before Text is reassigned. A
    ''' repeated TextChanged from that assignment yields the same upper-case string, so nothing
    ''' changes further.
    ''' </summary>
    Private Sub kbyeri_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyeri.TextChanged
        kbyeri.SelectionStart = kbyeri.TextLength
        kbyeri.Text = kbyeri.Text.ToUpper
    End Sub
    Private Sub kbyili_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbyili.BackColor = Color.Azure
    End Sub

    Private Sub kbyili_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kbsayisi.Focus()
        End If
    End Sub

    Private Sub kbyili_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbyili.BackColor = Color.White
    End Sub


    Private Sub kbsayisi_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbsayisi.BackColor = Color.Azure
    End Sub

    Private Sub kbsayisi_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kcsayisi.Focus()
        End If
    End Sub

    Private Sub kbsayisi_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbsayisi.BackColor = Color.White
    End Sub

    Private Sub kssayisi_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kssayisi.BackColor = Color.Azure
    End Sub

    Private Sub kssayisi_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kbyeri.Focus()
        End If
    End Sub

    Private Sub kssayisi_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kssayisi.BackColor = Color.White
    End Sub

    Private Sub kbno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.Azure
    End Sub

    Private Sub kbno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.White
    End Sub

    Private Sub kbno_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.Azure
    End Sub

    Private Sub kbno_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.White
    End Sub

    Private Sub kbno_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbno.GotFocus
        kbno.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Barcode box: Enter hands focus to kkadi; all other keys go through the same digit filter as
    ''' kcsayisi_KeyPress, with the barcode warning.
    ''' </summary>
    Private Sub kbno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbno.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kkadi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            MsgBox("Barkod No sadece rakam değerinde girilebilir.")
            kbno.SelectAll()
        End If
    End Sub

    Private Sub kbno_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbno.LostFocus
        kbno.BackColor = Color.White
    End Sub

    Private Sub kbyili_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyili.GotFocus
        kbyili.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Same digit filter for the print year, but after a rejected key focus is set back on kbyili
    ''' instead of selecting its text, so digits already typed stay.
    ''' </summary>
    Private Sub kbyili_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbyili.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kbsayisi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            MsgBox("Baskı Yılı sadece rakam değerinde girilebilir.")
            kbyili.Focus()
        End If
    End Sub

    Private Sub kbyili_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyili.LostFocus
        kbyili.BackColor = Color.White
    End Sub

    Private Sub kbsayisi_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbsayisi.GotFocus
        kbsayisi.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Print-count filter; Enter continues to kcsayisi.
    ''' </summary>
    Private Sub kbsayisi_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbsayisi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kcsayisi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            MsgBox("Baskı Sayısı sadece rakam değerinde girilebilir.")
            kbsayisi.Focus()
        End If
    End Sub

    Private Sub kbsayisi_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbsayisi.LostFocus
        kbsayisi.BackColor = Color.White
    End Sub

    Private Sub kssayisi_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kssayisi.GotFocus
        kssayisi.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Page-count filter; Enter continues to kbyeri.
    ''' </summary>
    Private Sub kssayisi_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kssayisi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kbyeri.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            MsgBox("Sayfa Sayısı sadece rakam değerinde girilebilir.")
            kssayisi.Focus()
        End If
    End Sub

    Private Sub kssayisi_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs) Handles kssayisi.LostFocus
        kssayisi.BackColor = Color.White
    End Sub

    Private Sub kcsayisi2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi2.GotFocus
        kcsayisi2.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Second volume box. Enter leads to kssayisi, completing the chain kbyili, kbsayisi, kcsayisi,
    ''' kcsayisi2, kssayisi, kbyeri, kaciklama.
    ''' </summary>
    Private Sub kcsayisi2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kcsayisi2.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            kssayisi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
            MsgBox("Cilt Sayısı sadece rakam değerinde girilebilir.")
            kcsayisi2.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Same two-character padding as kcsayisi, so both halves of the "NN/NN" series have at least
    ''' two characters.
    ''' </summary>
    Private Sub kcsayisi2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi2.LostFocus
        kcsayisi2.BackColor = Color.White
        If kcsayisi2.Text.Length > 1 Then
        ElseIf kcsayisi2.Text = "" Then
            kcsayisi2.Text = "00"
        Else
            kcsayisi2.Text = "0" + kcsayisi2.Text
        End If
    End Sub
    ''' <summary>
    ''' Each guard branch only shows a message and reaches Exit Sub without touching data; the Else
    ''' branch alone adds and writes rows.
    ''' </summary>
    Private Sub dkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkaydet.Click
        ' An empty kyetki on skutuphanem means no save right; Return leaves before any other
        ' check.
        If skutuphanem.kyetki = "" Then
            MsgBox("Kayıt yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." + vbCr + "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
            Return
        ElseIf akasoyadi.Text = "" Or kkadi.Text = "" Or kkyazari.Text = "" Or kbyili.Text = "" Or kbsayisi.Text = "" Or kcsayisi.Text = "" Or kcsayisi2.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            akasoyadi.Focus()
        ElseIf tatarihi.Value > tttarihi.Value Then
            MsgBox("Alma tarihi teslim tarihinden küçük olmalıdır..", MsgBoxStyle.Exclamation)
            tatarihi.Focus()
        Else
            ' From here any runtime error jumps to hata, which cancels only the pending
            ' Emanet_Kayit edit. A Kitap_Kayit or Kayit_No update already sent by then stays
            ' written.
            On Error GoTo hata
            ' Series key in the same form the new row stores in column 14, e.g. "01" and "03" give
            ' "01/03".
            Dim cilseri As String = kcsayisi.Text + "/" + kcsayisi2.Text
            Dim icoutmsgbox As Integer
            Dim i As Integer = 0
            ' Each pass puts the cursor on row i and reads Current, and i then becomes Position +
            ' 1, so rows 0 to Count - 1 are visited once in order. Count is read once, before the
            ' loop, and covers only rows visible under an active filter.
            For kao = i To Emanet_KayitBindingSource.Count - 1
                Emanet_KayitBindingSource.Position = i
                Emanet_KayitBindingSource.Find("KITABIN_ADI", kkadi.Text)
                ' A row counts as an open copy when column 1 is "AL", column 4 equals the book
                ' name, column 12 equals the series key and column 18 is still empty.
                If Emanet_KayitBindingSource.Current(1) = "AL" And kkadi.Text = Emanet_KayitBindingSource.Current(4) And Emanet_KayitBindingSource.Current(12) = cilseri And Emanet_KayitBindingSource.Current(18) = "" Then
                    ' DefaultButton2 makes No the default. Choosing Yes continues the scan, so
                    ' every further matching row prompts again.
                    icoutmsgbox = MsgBox("Bu kitap şu an kütüphanenizde ve teslim edilmemiş olarak görünüyor." + vbCr + "Devam etmek istiyor musunuz?", MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Uyarı")
                    If icoutmsgbox = vbNo Then
                        ' On No the book fields are cleared and the handler returns before any row
                        ' is added; akasoyadi keeps its value.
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
                        kasoyadi.Focus()
                        Return
                    End If
                End If
                i = Emanet_KayitBindingSource.Position + 1
            Next
            ' The filter is dropped before the new row is added and located with MoveLast.
            Emanet_KayitBindingSource.RemoveFilter()
            Emanet_KayitBindingSource.AddNew()
            Emanet_KayitBindingSource.MoveLast() : Emanet_KayitBindingSource.ResetBindings(False) ' Mono's AddNew moves neither the current row nor the grid's.
            ' Receipt number is one more than the Kayit_No counter, e.g. counter 41 gives 42.
            ' Cells are written through the grid's current row, so the new row must already be
            ' current.
            Emanet_KayitDataGridView.CurrentRow.Cells(0).Value = KAYIT_NOBindingSource.Current(1) + 1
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
            ' Column 14 receives the same "NN/NN" string as cilseri.
            Emanet_KayitDataGridView.CurrentRow.Cells(14).Value = kcsayisi.Text + "/" + kcsayisi2.Text
            Emanet_KayitDataGridView.CurrentRow.Cells(15).Value = kssayisi.Text
            Emanet_KayitDataGridView.CurrentRow.Cells(16).Value = kbyeri.Text
            Emanet_KayitDataGridView.CurrentRow.Cells(17).Value = kaciklama.Text
            ' Columns 18 to 23 are set on the bound row, not the grid: 18, 21, 22 and 23 start
            ' empty, 19 holds skutuphanem.kul and 20 the save time.
            Emanet_KayitBindingSource.Current(18) = ""
            Emanet_KayitBindingSource.Current(19) = skutuphanem.kul
            Emanet_KayitBindingSource.Current(20) = DateTime.Now
            Emanet_KayitBindingSource.Current(21) = ""
            Emanet_KayitBindingSource.Current(22) = ""
            Emanet_KayitBindingSource.Current(23) = ""
            ' For a VER entry, the book name plus series must equal akkadiarama exactly, with no
            ' separator. Name "X" with "01/03" needs akkadiarama to be "X01/03".
            If akesekli.Text = "VER" And kkadi.Text + kcsayisi.Text + "/" + kcsayisi2.Text = akkadiarama Then
                ' The book table is refilled so that Find searches current rows for ID akknokitap.
                ' That row's column 18 becomes "EVET" and the ID is copied to the new loan row's
                ' column 23 before the book table is written.
                Kitap_KayitTableAdapter.Fill(DataDataSet.Kitap_Kayit)
                Kitap_KayitBindingSource.Position = Kitap_KayitBindingSource.Find("ID", akknokitap)
                Kitap_KayitBindingSource.Current(18) = "EVET"
                Emanet_KayitBindingSource.Current(23) = akknokitap
                Me.ValidateChildren()
                Kitap_KayitBindingSource.EndEdit()
                Kitap_KayitTableAdapter.Update(DataDataSet.Kitap_Kayit)
            End If
            ' With Current(1) at 41, kkno shows 41 and the counter is stored as 42, since "41" + 1
            ' adds numerically. This matches the number given to the new row, and the next save
            ' gives 43.
            kkno.Text = KAYIT_NOBindingSource.Current(1)
            KAYIT_NOBindingSource.Current(1) = kkno.Text + 1
            Me.Validate()
            KAYIT_NOBindingSource.EndEdit()
            KAYIT_NOTableAdapter.Update(DataDataSet.Kayit_No)
            Emanet_KayitBindingSource.EndEdit() : Emanet_KayitBindingSource.ResetBindings(False) ' Mono's grid shows the committed row twice otherwise.
            ' The counter table has already been written above; the loan table follows it.
            Emanet_KayitTableAdapter.Update(DataDataSet.Emanet_Kayit)
            ' The member name is read back from cell 2 of the current grid row after the update.
            MsgBox(kkadi.Text & (" kitabınız" + vbCr + Emanet_KayitDataGridView.CurrentRow.Cells(2).Value) & " üyesine kaydedildi.", MsgBoxStyle.Information)
            ' The status label on skutuphanem shows the grid's row count after the save.
            skutuphanem.amanadurum.Text = "Emanet Sayısı : " + CStr(Emanet_KayitDataGridView.Rows.Count)
            ' Only book fields are cleared; akasoyadi keeps its value for the next entry.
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
            ' The save button is disabled, and akesekli is reset to "VER" and given focus.
            dkaydet.Enabled = False
            akesekli.Text = "VER"
            akesekli.Focus()
        End If
        ' Exit Sub keeps the normal and guard paths from running into the hata block.
        Exit Sub
hata:

        ' The form fields are not cleared here, so the entry can be corrected and saved again
        ' after the pending loan edit is discarded.
        MsgBox("Girilen değerlerinizde hata var.", MsgBoxStyle.Exclamation)
        Emanet_KayitBindingSource.CancelEdit()
        kkadi.Focus()
    End Sub
End Class
