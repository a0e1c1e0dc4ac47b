''' <summary>
''' Lets a user browse, add, edit and delete book records in the Kitap_Kayit table, each with a
''' cover picture stored as a file. After Load fills the bound tables, the form switches between
''' three modes. In view mode the inputs are disabled. New-record mode is opened by dykayit and
''' committed by dkaydet, and edit mode is opened by double-clicking a grid row and committed by
''' dduzenle. The current rows of Kayit_No and Oto_Bar_No count record numbers, deletion-log IDs and
''' automatic barcodes, and are written back after the book table. Deleted books are logged in
''' Silinen_Kayitlar, and adding, editing and deleting need a non-empty skutuphanem.kyetki.
''' </summary>
Public Class skkayit
    ''' <summary>
    ''' Text of the automatic barcode counter. Load reads it from Oto_Bar_No, and ticking kntobal
    ''' replaces it with the incremented, zero-padded value. Every save and edit writes it back to
    ''' Oto_Bar_No, whether or not an automatic barcode was used.
    ''' </summary>
    Dim otobno As String
    ''' <summary>
    ''' Set to "b" by drekle_Click once a picture file is chosen. It is cleared after a completed
    ''' save or edit, at the start of a new record, or when the file dialog is cancelled. dkaydet
    ''' and dduzenle write rkitap's image to disk only while it is "b".
    ''' </summary>
    Dim resim As String

    ''' <summary>
    ''' Clears the book count that Load, dkaydet and dsil put in the main form's status label, so
    ''' the count does not linger while another window is active.
    ''' </summary>
    Private Sub skkayit_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        skutuphanem.amanadurum.Text = ""
    End Sub
    ''' <summary>
    ''' Fills every bound table before any Current value is read, opens in view mode and proposes
    ''' the next record number in kkno.
    ''' </summary>
    Private Sub skkayit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Silinen_KayitlarTableAdapter.Fill(Me.DataDataSet.Silinen_Kayitlar)
        Me.KAYIT_NOTableAdapter.Fill(Me.DataDataSet.Kayit_No)
        Me.OTO_BAR_NOTableAdapter.Fill(Me.DataDataSet.Oto_Bar_No)
        Me.Edinim_KayitTableAdapter.Fill(Me.DataDataSet.Edinim_Kayit)
        Me.Tur_KayitTableAdapter.Fill(Me.DataDataSet.Tur_Kayit)
        Me.Kitap_KayitTableAdapter.Fill(Me.DataDataSet.Kitap_Kayit)
        ' Needs Oto_Bar_No to have a current row; the error handler set below covers only the
        ' Kayit_No read.
        otobno = OTO_BAR_NOBindingSource.Current(0)
        dykayit.TabIndex = 0
        ' View mode: the save button is hidden and every input disabled until dykayit or a grid
        ' double-click enables them.
        dkaydet.Enabled = False
        dkaydet.Hide()
        kntobal.Enabled = False
        kbno.Enabled = False
        kkadi.Enabled = False
        kkyazari.Enabled = False
        kcsadelestirme.Enabled = False
        akturu.Enabled = False
        akedinim.Enabled = False
        kyayinevi.Enabled = False
        kbyili.Enabled = False
        kbsayisi.Enabled = False
        kcsayisi.Enabled = False
        kcsayisi2.Enabled = False
        kssayisi.Enabled = False
        kbyeri.Enabled = False
        kaciklama.Enabled = False
        Me.Kitap_KayitBindingSource.MoveLast()
        dduzenle.Enabled = False
        ' The same count is rewritten after each save and delete, and cleared again by Deactivate.
        skutuphanem.amanadurum.Text = "Kitap Sayısı : " & Kitap_KayitDataGridView.RowCount
        ' kkno shows the last used record number plus one, so 41 gives 42. The counter itself
        ' changes only when dkaydet writes kkno back.
        On Error GoTo L0
        kkno.Text = KAYIT_NOBindingSource.Current(0) + 1
        Exit Sub
' Reached when Kayit_No has no current row. A row holding 0 is added and saved at once, so the
' later reads of Current(0) and Current(4) in dykayit, dkaydet and dsil find a row, and the first
' book gets number 1.
L0:     KAYIT_NOBindingSource.AddNew()
        KAYIT_NOBindingSource.Current(0) = 0
        Me.ValidateChildren()
        KAYIT_NOBindingSource.EndEdit()
        KAYIT_NOTableAdapter.Update(DataDataSet.Kayit_No)
        kkno.Text = 1
    End Sub

    ''' <summary>
    ''' Each input turns Azure while focused and back to White on LostFocus, which marks the field
    ''' being typed into.
    ''' </summary>
    Private Sub kkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.GotFocus
        kkadi.BackColor = Color.Azure
    End Sub
    ''' <summary>
    ''' Enter is swallowed and moves focus along a fixed chain: kbno, kkadi, kkyazari,
    ''' kcsadelestirme, akturu, akedinim, kyayinevi, kbyili, kbsayisi, kcsayisi, kcsayisi2,
    ''' kssayisi, kbyeri, kaciklama, and finally the drekle picture button.
    ''' </summary>
    Private Sub kkadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkadi.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            kkyazari.Focus()
        End If
    End Sub
    Private Sub kkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.LostFocus
        kkadi.BackColor = Color.White
    End Sub

    Private Sub kkyazari_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkyazari.GotFocus
        kkyazari.BackColor = Color.Azure
    End Sub
    Private Sub kkyazari_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkyazari.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            kcsadelestirme.Focus()
        End If
    End Sub
    Private Sub kkyazari_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkyazari.LostFocus
        kkyazari.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Text is forced to upper case on every change. Titles, authors and the other free-text fields
    ''' typed here therefore reach the duplicate check in dkaydet and the table in upper case.
    ''' </summary>
    Private Sub kkadi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.TextChanged
        kkadi.SelectionStart = kkadi.TextLength
        kkadi.Text = kkadi.Text.ToUpper
    End Sub
    Private Sub kkyazari_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkyazari.TextChanged
        kkyazari.SelectionStart = kkyazari.TextLength
        kkyazari.Text = kkyazari.Text.ToUpper
    End Sub

    Private Sub kcsadelestirme_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsadelestirme.GotFocus
        kcsadelestirme.BackColor = Color.Azure
    End Sub
    Private Sub kcsadelestirme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kcsadelestirme.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            akturu.Focus()
        End If
    End Sub
    Private Sub kcsadelestirme_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsadelestirme.LostFocus
        kcsadelestirme.BackColor = Color.White
    End Sub
    Private Sub kcsadelestirme_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsadelestirme.TextChanged
        kcsadelestirme.SelectionStart = kcsadelestirme.TextLength
        kcsadelestirme.Text = kcsadelestirme.Text.ToUpper
    End Sub
    Private Sub kyayinevi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.GotFocus
        kyayinevi.BackColor = Color.Azure
    End Sub
    Private Sub kyayinevi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kyayinevi.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            kbyili.Focus()
        End If
    End Sub
    Private Sub kyayinevi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.LostFocus
        kyayinevi.BackColor = Color.White
    End Sub
    Private Sub kyayinevi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyayinevi.TextChanged
        kyayinevi.SelectionStart = kyayinevi.TextLength
        kyayinevi.Text = kyayinevi.Text.ToUpper
    End Sub

    Private Sub kaciklama_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kaciklama.GotFocus
        kaciklama.BackColor = Color.Azure
    End Sub
    ''' <summary>
    ''' Enter on the last text field moves to drekle, so a picture can be picked straight after the
    ''' description.
    ''' </summary>
    Private Sub kaciklama_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kaciklama.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            drekle.Focus()
        End If
    End Sub
    Private Sub kaciklama_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kaciklama.LostFocus
        kaciklama.BackColor = Color.White
    End Sub
    Private Sub kaciklama_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kaciklama.TextChanged
        kaciklama.SelectionStart = kaciklama.TextLength
        kaciklama.Text = kaciklama.Text.ToUpper
    End Sub

    Private Sub kbyili_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kbyili.BackColor = Color.Azure
    End Sub
    Private Sub kbyili_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            e.Handled = True
            kbyeri.Focus()
        End If
    End Sub
    Private Sub kbyili_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kbyili.BackColor = Color.White
    End Sub
    Private Sub kbyili_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If IsNumeric(kbyili.Text) Then
        Else
            MsgBox("Buraya sadece rakam değeri girilebilir.")
            kbyili.Text = ""
            kbyili.SelectAll()
        End If
    End Sub
    Private Sub kbsayisi_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kbsayisi.BackColor = Color.Azure
    End Sub
    Private Sub kbsayisi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            e.Handled = True
            kcsayisi.Focus()
        End If
    End Sub
    Private Sub kbsayisi_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kbsayisi.BackColor = Color.White
    End Sub
    Private Sub kcsayisi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi.GotFocus
        kcsayisi.BackColor = Color.Azure
    End Sub
    ''' <summary>
    ''' Only digits, backspace (8) and Esc (27) get through. Any other key is swallowed with a
    ''' message and the field's text is selected for overtyping. kbno, kbyili, kbsayisi, kssayisi
    ''' and kcsayisi2 use the same character filter.
    ''' </summary>
    Private Sub kcsayisi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kcsayisi.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            kcsayisi2.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        Else
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
                MsgBox("Cilt Sayısı sadece rakam değerinde girilebilir.")
                kcsayisi.SelectAll()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Pads to two characters: "" becomes "00" and "3" becomes "03", while "12" is left alone.
    ''' Column 10 stores kcsayisi &amp; "/" &amp; kcsayisi2, and CellDoubleClick and MouseClick
    ''' split it with Substring(0, 2) and Substring(3). So "03/12" reads back as "03" and "12",
    ''' whereas "3/12" would read back as "3/" and "2".
    ''' </summary>
    Private Sub kcsayisi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi.LostFocus
        kcsayisi.BackColor = Color.White
        If kcsayisi.Text.Length > 1 Then Exit Sub
        If kcsayisi.Text = "" Then
            kcsayisi.Text = "00"
        Else
            kcsayisi.Text = "0" & kcsayisi.Text
        End If

    End Sub
    Private Sub kssayisi_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kssayisi.BackColor = Color.Azure
    End Sub
    Private Sub kssayisi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            e.Handled = True
            akedinim.Focus()
        End If
    End Sub
    Private Sub kssayisi_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kssayisi.BackColor = Color.White
    End Sub
    Private Sub kssayisi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If IsNumeric(kssayisi.Text) Then
        Else
            MsgBox("Buraya sadece rakam değeri girilebilir.")
            kssayisi.SelectAll()
        End If
    End Sub

    Private Sub akedinim_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akedinim.GotFocus
        akedinim.BackColor = Color.Azure
    End Sub
    Private Sub akedinim_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles akedinim.KeyPress
        If e.KeyChar = vbCr Then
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
        If e.KeyChar = vbCr Then
            e.Handled = True
            akedinim.Focus()
        End If
    End Sub
    Private Sub akturu_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles akturu.LostFocus
        akturu.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Saves the entered book as a new row after a permission check, a required-field check and a
    ''' duplicate check over every row. It then advances both counters, stores the picture if one
    ''' was chosen and returns the form to view mode.
    ''' </summary>
    Private Sub dkaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkaydet.Click
        ' An empty kyetki stops the save before any field is read or changed.
        If skutuphanem.kyetki = "" Then
            MsgBox("Kayıt yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            ' Only these eight fields are required. kcsadelestirme, kyayinevi, kbyeri, kaciklama
            ' and the two choice boxes may stay empty and are saved as their current text.
            If kbno.Text = "" Or kkadi.Text = "" Or kkyazari.Text = "" Or kbyili.Text = "" Or kcsayisi.Text = "" Or kcsayisi2.Text = "" Or kssayisi.Text = "" Or kbsayisi.Text = "" Then
                MsgBox("Kitaba ait bilgileri eksik girdiniz.", MsgBoxStyle.Information)
                kbno.Focus()
            Else
                On Error GoTo L0
                Dim ei As Integer = 0
                Dim ss As Integer
                Dim bi As String
                ' A book counts as a duplicate only when both title and volume text match. The
                ' same title as "01/03" and as "02/03" is two volumes and passes without a
                ' question.
                bi = kcsayisi.Text & "/" & kcsayisi2.Text
                ' ei is the position to examine next. The loop makes one pass per row, and with an
                ' empty table no pass runs and the book is saved directly.
                For i As Integer = 0 To Kitap_KayitBindingSource.Count - 1
                    ' The row compared is the one at Position ei, so each pass sets the position
                    ' itself rather than relying on where the previous pass left it.
                    Me.Kitap_KayitBindingSource.Position = ei
                    Kitap_KayitBindingSource.Find("KITABIN_ADI", kkadi.Text)
                    ' Compares the title at index 2 and the volume text at index 10 of the row
                    ' with the values entered on the form.
                    If Kitap_KayitBindingSource.Current(2) = kkadi.Text And Kitap_KayitBindingSource.Current(10) = bi Then
                        ' Yes lets the loop go on, so a later matching row asks again; the new row
                        ' is added only after every row has passed.
                        ss = MsgBox("Bu kitap zaten kütüphanenizde var." & vbCr & "Devam etmek istiyor musunuz?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Uyarı")
                        ' No: the entry is discarded and nothing is saved.
                        If ss = vbNo Then
                            kbno.Text = ""
                            kkadi.Text = ""
                            kkyazari.Text = ""
                            kcsadelestirme.Text = ""
                            kyayinevi.Text = ""
                            kbyili.Text = ""
                            kbyeri.Text = ""
                            kbsayisi.Text = ""
                            kcsayisi.Text = ""
                            kcsayisi2.Text = ""
                            kssayisi.Text = ""
                            kaciklama.Text = ""
                            kntobal.Checked = False
                            kbno.Focus()
                            Exit Sub
                        End If
                    End If
                    ' Moves on from the row just examined, visiting 0, 1, 2 and so on up to Count
                    ' - 1.
                    ei = Kitap_KayitBindingSource.Position + 1
                Next
                Kitap_KayitBindingSource.AddNew()
                Kitap_KayitBindingSource.MoveLast() : Kitap_KayitBindingSource.ResetBindings(False) ' Mono's AddNew moves neither the current row nor the grid's.
                ' Values go into the new grid row by cell index. Cell 0 gets the record number
                ' shown in kkno, and cell 10 the joined volume text such as "01/03".
                Kitap_KayitDataGridView.CurrentRow.Cells(0).Value = kkno.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(1).Value = kbno.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(2).Value = kkadi.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(3).Value = kkyazari.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(4).Value = kcsadelestirme.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(5).Value = akturu.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(6).Value = akedinim.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(7).Value = kyayinevi.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(8).Value = kbyili.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(9).Value = kbsayisi.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(10).Value = kcsayisi.Text & "/" & kcsayisi2.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(11).Value = kssayisi.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(12).Value = kbyeri.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(13).Value = kaciklama.Text
                Kitap_KayitDataGridView.CurrentRow.Cells(14).Value = "HAYIR"
                ' Indices 14 and 15 of the data row record who created the book and when, and 16
                ' and 17 who last edited it and when. A new book starts with empty edit fields,
                ' and mstdetay shows all four.
                Kitap_KayitBindingSource.Current(14) = skutuphanem.kul
                Kitap_KayitBindingSource.Current(15) = DateTime.Now
                Kitap_KayitBindingSource.Current(16) = ""
                Kitap_KayitBindingSource.Current(17) = ""
                ' Writes back the barcode counter held in otobno: the value read at Load, or the
                ' incremented one if kntobal was ticked.
                OTO_BAR_NOBindingSource.Current(0) = otobno
                ' The record counter becomes the number just used, so the next dykayit shows that
                ' number plus one.
                KAYIT_NOBindingSource.Current(0) = kkno.Text
                ' Tables are written in this order: books, barcode counter, record counter. An
                ' error in an earlier update jumps to L0 before the later ones run.
                Me.ValidateChildren()
                Kitap_KayitBindingSource.EndEdit() : Kitap_KayitBindingSource.ResetBindings(False) ' Mono's grid shows the committed row twice otherwise.
                Kitap_KayitTableAdapter.Update(DataDataSet.Kitap_Kayit)
                Me.ValidateChildren()
                OTO_BAR_NOBindingSource.EndEdit()
                OTO_BAR_NOTableAdapter.Update(DataDataSet.Oto_Bar_No)
                Me.ValidateChildren()
                KAYIT_NOBindingSource.EndEdit()
                KAYIT_NOTableAdapter.Update(DataDataSet.Kayit_No)
                MsgBox("'" & kkadi.Text & "'" & vbCr & "Adlı Kitap " & "'" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & "'" & " Kayıt Numarasıyla" & vbCr & "Kütüphanenize Kaydedilmiştir.", MsgBoxStyle.Information)
                If resim = "b" Then
                    ' Picture files are named by record number followed by title, plus ".jpg", in
                    ' Resimler\Kitaplar. Record 12 titled "SEFİLLER" gives "12SEFİLLER.jpg". Every
                    ' place that loads, replaces or deletes a picture builds the same name from
                    ' grid cells 0 and 2. The book is saved by now, so a picture that cannot be
                    ' written, as with a "/" in the title, is reported on its own and not as a
                    ' failed save.
                    On Error Resume Next
                    rkitap.Image.Save(My.Application.Info.DirectoryPath & "/Resimler/Kitaplar/" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg")
                    If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
                    On Error GoTo L0
                End If
                ' Back to view mode: the fields are cleared and disabled, save is hidden, and
                ' dykayit is shown and focused for the next book.
                kbno.Text = ""
                kkadi.Text = ""
                kkyazari.Text = ""
                kcsadelestirme.Text = ""
                kyayinevi.Text = ""
                kbyili.Text = ""
                kbyeri.Text = ""
                kbsayisi.Text = ""
                kcsayisi.Text = ""
                kcsayisi2.Text = ""
                kssayisi.Text = ""
                kaciklama.Text = ""
                resim = ""
                skutuphanem.amanadurum.Text = "Kitap Sayısı : " & Kitap_KayitDataGridView.RowCount
                kbno.Enabled = False
                kkadi.Enabled = False
                kkyazari.Enabled = False
                kcsadelestirme.Enabled = False
                akturu.Enabled = False
                akedinim.Enabled = False
                kyayinevi.Enabled = False
                kbyili.Enabled = False
                kbsayisi.Enabled = False
                kcsayisi.Enabled = False
                kcsayisi2.Enabled = False
                kssayisi.Enabled = False
                kbyeri.Enabled = False
                kaciklama.Enabled = False
                dkaydet.Enabled = False
                dkaydet.Hide()
                dykayit.Enabled = True
                kntobal.Checked = False
                kntobal.Enabled = False
                dykayit.Show()
                dykayit.Focus()
            End If
        End If
        Exit Sub
' Any error after the required-field check ends here. Only the book binding's pending edit is
' cancelled, and tables already updated before the error keep their new data.
L0:     MsgBox("Kayıt işlemede sorun oluştu." & vbCr & "Lütfen kayıtlarınızı kontrol ediniz.", MsgBoxStyle.Critical)
        Kitap_KayitBindingSource.CancelEdit()
        kbno.Focus()

    End Sub

    ''' <summary>
    ''' Writes the fields back into the row opened by CellDoubleClick. That is the only place in
    ''' this class that enables dduzenle, so editing inherits its permission check.
    ''' </summary>
    Private Sub dduzenle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dduzenle.Click
        On Error GoTo L0
        ' Same eight required fields as for a new book. Nothing is written if one is empty, and
        ' the form stays in edit mode.
        If kbno.Text = "" Or kkadi.Text = "" Or kkyazari.Text = "" Or kbyili.Text = "" Or kcsayisi.Text = "" Or kcsayisi2.Text = "" Or kssayisi.Text = "" Or kbsayisi.Text = "" Then
            MsgBox("Önemli bilgiler girilmek zorunludur.", MsgBoxStyle.Information)
            kbno.Focus()
            Exit Sub
        End If
        ' Cell 0, the record number, is never rewritten, so an edit keeps the book's number.
        Kitap_KayitDataGridView.CurrentRow.Cells(1).Value = kbno.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(2).Value = kkadi.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(3).Value = kkyazari.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(4).Value = kcsadelestirme.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(5).Value = akturu.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(6).Value = akedinim.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(7).Value = kyayinevi.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(8).Value = kbyili.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(9).Value = kbsayisi.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(10).Value = kcsayisi.Text & "/" & kcsayisi2.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(11).Value = kssayisi.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(12).Value = kbyeri.Text
        Kitap_KayitDataGridView.CurrentRow.Cells(13).Value = kaciklama.Text
        ' Only the edit audit fields change; the creator and creation time at 14 and 15 are kept.
        Kitap_KayitBindingSource.Current(16) = skutuphanem.kul
        Kitap_KayitBindingSource.Current(17) = DateTime.Now
        ' The barcode counter is written back as in dkaydet, from whatever otobno holds.
        OTO_BAR_NOBindingSource.Current(0) = otobno
        ' Both binding sources commit before either table is updated, and the book table is
        ' written first.
        Me.ValidateChildren()
        Kitap_KayitBindingSource.EndEdit()
        OTO_BAR_NOBindingSource.EndEdit()
        Kitap_KayitTableAdapter.Update(DataDataSet.Kitap_Kayit)
        OTO_BAR_NOTableAdapter.Update(DataDataSet.Oto_Bar_No)
        kntobal.Checked = False
        Kitap_KayitDataGridView.Refresh()
        ' A newly chosen picture replaces any file already stored under the same name. The book is
        ' saved by now, so a picture that cannot be written is reported on its own.
        On Error Resume Next
        ' The file name is built from cells 0 and 2 after the update, so it uses the title just
        ' saved.
        If resim = "b" And System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Resimler\Kitaplar\" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg") = False Then
            rkitap.Image.Save(My.Application.Info.DirectoryPath & "/Resimler/Kitaplar/" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg")
        ElseIf resim = "b" And System.IO.File.Exists(My.Application.Info.DirectoryPath & "\Resimler\Kitaplar\" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg") = True Then
            System.IO.File.Delete(My.Application.Info.DirectoryPath & "\Resimler\Kitaplar\" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg")
            rkitap.Image.Save(My.Application.Info.DirectoryPath & "/Resimler/Kitaplar/" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg")
        End If
        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        On Error GoTo L0
        ' Back to view mode as after a save, with the delete, close and new-record buttons enabled
        ' again after CellDoubleClick disabled them.
        kbno.Text = ""
        kkadi.Text = ""
        kkyazari.Text = ""
        kcsadelestirme.Text = ""
        kyayinevi.Text = ""
        kbyili.Text = ""
        kbyeri.Text = ""
        kbsayisi.Text = ""
        kcsayisi.Text = ""
        kcsayisi2.Text = ""
        kssayisi.Text = ""
        kaciklama.Text = ""
        resim = ""
        kbno.Enabled = False
        kkadi.Enabled = False
        kkyazari.Enabled = False
        kcsadelestirme.Enabled = False
        akturu.Enabled = False
        akedinim.Enabled = False
        kyayinevi.Enabled = False
        kbyili.Enabled = False
        kbsayisi.Enabled = False
        kcsayisi.Enabled = False
        kcsayisi2.Enabled = False
        kssayisi.Enabled = False
        kbyeri.Enabled = False
        kaciklama.Enabled = False
        dkaydet.Enabled = False
        dkaydet.Hide()
        dsil.Enabled = True
        dkapat.Enabled = True
        dduzenle.Enabled = False
        dykayit.Enabled = True
        dykayit.Show()
        kbno.Focus()
        Exit Sub
' Reached on any error outside the picture step, most plainly when the grid has no current row.
L0:     MsgBox("Lütfen listeden bir kayıt seçerek deneyiniz.", MsgBoxStyle.Information)
        dduzenle.Enabled = False
        dkaydet.Enabled = True
        dsil.Enabled = True
        dkapat.Enabled = True
    End Sub
    ''' <summary>
    ''' Enters edit mode for the double-clicked grid row: the inputs are enabled and filled from the
    ''' row, and dduzenle becomes the way to commit.
    ''' </summary>
    Private Sub Kitap_KayitDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kitap_KayitDataGridView.CellDoubleClick
        If skutuphanem.kyetki = "" Then
            MsgBox("Değişiklik yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
        Else
            ' Save, new record, delete and close are disabled. Apart from dduzenle, only a click
            ' on the grid leaves edit mode.
            kntobal.Enabled = False
            dduzenle.Enabled = True
            dkaydet.Enabled = False
            dykayit.Enabled = False
            dsil.Enabled = False
            dkapat.Enabled = False
            kbno.Enabled = True
            kkadi.Enabled = True
            kkyazari.Enabled = True
            kcsadelestirme.Enabled = True
            akturu.Enabled = True
            akedinim.Enabled = True
            kyayinevi.Enabled = True
            kbyili.Enabled = True
            kbsayisi.Enabled = True
            kcsayisi.Enabled = True
            kcsayisi2.Enabled = True
            kssayisi.Enabled = True
            kbyeri.Enabled = True
            kaciklama.Enabled = True
            kbno.Text = ""
            kkadi.Text = ""
            kkyazari.Text = ""
            kcsadelestirme.Text = ""
            kyayinevi.Text = ""
            kbyili.Text = ""
            kbyeri.Text = ""
            kbsayisi.Text = ""
            kcsayisi.Text = ""
            kcsayisi2.Text = ""
            kssayisi.Text = ""
            kaciklama.Text = ""
            On Error GoTo L0
            ' Reads the grid's current row. With no row, or a cell whose value cannot become text,
            ' the L0 path below restores view mode.
            kkno.Text = Kitap_KayitDataGridView.CurrentRow.Cells(0).Value
            kbno.Text = Kitap_KayitDataGridView.CurrentRow.Cells(1).Value
            kkadi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(2).Value
            kkyazari.Text = Kitap_KayitDataGridView.CurrentRow.Cells(3).Value
            kcsadelestirme.Text = Kitap_KayitDataGridView.CurrentRow.Cells(4).Value
            akturu.Text = Kitap_KayitDataGridView.CurrentRow.Cells(5).Value
            akedinim.Text = Kitap_KayitDataGridView.CurrentRow.Cells(6).Value
            kyayinevi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(7).Value
            kbyili.Text = Kitap_KayitDataGridView.CurrentRow.Cells(8).Value
            kbsayisi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(9).Value
            kssayisi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(11).Value
            kbyeri.Text = Kitap_KayitDataGridView.CurrentRow.Cells(12).Value
            kaciklama.Text = Kitap_KayitDataGridView.CurrentRow.Cells(13).Value
            ' Splits the stored volume text: everything from index 3 for the second part, and the
            ' first two characters for the first, so "02/05" gives "05" and "02". A value shorter
            ' than three characters raises an error and takes the L0 path.
            kcsayisi2.Text = Kitap_KayitDataGridView.CurrentRow.Cells(10).Value.ToString.Substring(3)
            kcsayisi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(10).Value.ToString.Substring(0, 2)
            kbno.Focus()
            Exit Sub
' Undoes the edit-mode setup: the view-mode buttons come back and the inputs are disabled again.
L0:         MsgBox("Düzenlenecek herhangi bir kayıt bulunamadı.", MsgBoxStyle.Information)
            dkaydet.Enabled = True
            dsil.Enabled = True
            dkapat.Enabled = True
            dduzenle.Enabled = False
            dykayit.Enabled = True
            kbno.Enabled = False
            kkadi.Enabled = False
            kkyazari.Enabled = False
            kcsadelestirme.Enabled = False
            akturu.Enabled = False
            akedinim.Enabled = False
            kyayinevi.Enabled = False
            kbyili.Enabled = False
            kbsayisi.Enabled = False
            kcsayisi.Enabled = False
            kcsayisi2.Enabled = False
            kssayisi.Enabled = False
            kbyeri.Enabled = False
            kaciklama.Enabled = False
            dykayit.Focus()
        End If
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Deletes the selected book after confirmation. It logs the title and author in
    ''' Silinen_Kayitlar under the next deletion ID, removes the picture file and saves the three
    ''' tables.
    ''' </summary>
    Private Sub dsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsil.Click
        If skutuphanem.kyetki = "" Then
            MsgBox("Kayıt silebilmek için 'YÖNETİCİ' yetkinizin olması gerek." & vbCr & "Lütfen yöneticinize başvurun.", MsgBoxStyle.Exclamation)
            Exit Sub

        Else
            ' The input fields are cleared before the question, whatever the answer.
            kbno.Text = ""
            kkadi.Text = ""
            kkyazari.Text = ""
            kcsadelestirme.Text = ""
            kyayinevi.Text = ""
            kbyili.Text = ""
            kbyeri.Text = ""
            kbsayisi.Text = ""
            kcsayisi.Text = ""
            kcsayisi2.Text = ""
            kssayisi.Text = ""
            kaciklama.Text = ""
            ' From here any failing statement is skipped and the next one runs. A book without a
            ' picture file makes Kill fail, and the deletion still completes.
            On Error Resume Next
            Dim s As Integer
            s = MsgBox("'" & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & "'" & " girişi silinecektir," & vbCr & "Onaylıyor musunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            ' The default button is No, so Enter cancels the deletion. Only Yes deletes: with an
            ' empty list the question cannot be asked, and nothing is deleted or logged.
            If s <> vbYes Then
                Exit Sub
            Else
                ' Index 4 of the Kayit_No row is the deletion-log counter, separate from the
                ' record counter at index 0. A value of 7 gives this entry ID 7 and leaves 8 for
                ' the next.
                Dim ksID As Integer = KAYIT_NOBindingSource.Current(4)
                Silinen_KayitlarBindingSource.AddNew()
                Silinen_KayitlarBindingSource.MoveLast() ' Mono's AddNew leaves the current row where it was.
                ' Log row: ID, a fixed kind text, title and author from cells 2 and 3 read while
                ' the row is still current, then the user and the time.
                Silinen_KayitlarBindingSource.Current(0) = ksID
                Silinen_KayitlarBindingSource.Current(1) = "KİTAP KAYIT"
                Silinen_KayitlarBindingSource.Current(2) = Kitap_KayitDataGridView.CurrentRow.Cells(2).Value
                Silinen_KayitlarBindingSource.Current(3) = Kitap_KayitDataGridView.CurrentRow.Cells(3).Value
                Silinen_KayitlarBindingSource.Current(4) = skutuphanem.kul
                Silinen_KayitlarBindingSource.Current(5) = DateTime.Now
                KAYIT_NOBindingSource.Current(4) = ksID + 1
                ' Built before RemoveAt, because removing the row moves CurrentRow to another book
                ' whose number and title would name the wrong file.
                Dim resimYolu As String = My.Application.Info.DirectoryPath & "\Resimler\Kitaplar\" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg"
                Kitap_KayitBindingSource.RemoveAt(Kitap_KayitDataGridView.CurrentRow.Index) ' Mono's grid would remove only its own row.
                Kill(resimYolu)
                ' Written in this order: books, then the deletion counter, then the log.
                Me.ValidateChildren()
                Kitap_KayitBindingSource.EndEdit()
                Kitap_KayitTableAdapter.Update(DataDataSet.Kitap_Kayit)
                Me.ValidateChildren()
                KAYIT_NOBindingSource.EndEdit()
                KAYIT_NOTableAdapter.Update(DataDataSet.Kayit_No)
                Me.ValidateChildren()
                Silinen_KayitlarBindingSource.EndEdit()
                Silinen_KayitlarTableAdapter.Update(DataDataSet.Silinen_Kayitlar)
                skutuphanem.amanadurum.Text = "Kitap Sayısı : " & Kitap_KayitDataGridView.RowCount
                ' The placeholder replaces the removed book's picture.
                rkitap.Image = My.Resources.hataresim
                rkitap.Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a JPEG or BMP file, shows it in rkitap and flags it in resim for the next
    ''' save or edit.
    ''' </summary>
    Private Sub drekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drekle.Click
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.Filter = "Resimlerim|*.jpg;*.bmp"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            rkitap.Image = Image.FromFile(OpenFileDialog1.FileName)
            resim = "b"
        Else
            ' Cancelling clears resim. A picture chosen earlier stays on screen but is no longer
            ' written by a save or edit.
            OpenFileDialog1.Dispose()
            resim = ""
        End If

    End Sub

    ''' <summary>
    ''' Shows the current row's picture whenever a grid cell is entered, except while dkaydet is
    ''' enabled. This keeps a picture picked for a new book from being replaced while browsing.
    ''' </summary>
    Private Sub Kitap_KayitDataGridView_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kitap_KayitDataGridView.CellEnter
        On Error Resume Next
        Select Case dkaydet.Enabled
            Case Is = True
            Case Is = False
                ' The placeholder goes in first. If the Load below fails, as when the book has no
                ' picture file, Resume Next leaves the placeholder showing.
                rkitap.Image = My.Resources.hataresim
                rkitap.Load(My.Application.Info.DirectoryPath & "/Resimler/Kitaplar/" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg")
        End Select
    End Sub

    Private Sub kbyeri_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyeri.GotFocus
        kbyeri.BackColor = Color.Azure
    End Sub
    Private Sub kbyeri_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbyeri.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            kaciklama.Focus()
        End If
    End Sub
    Private Sub kbyeri_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyeri.LostFocus
        kbyeri.BackColor = Color.White
    End Sub
    Private Sub kbyeri_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyeri.TextChanged
        kbyeri.SelectionStart = kbyeri.TextLength
        kbyeri.Text = kbyeri.Text.ToUpper
    End Sub

    Private Sub kbyili_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbyili.BackColor = Color.Azure
    End Sub
    Private Sub kbyili_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = vbCr Then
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
        If e.KeyChar = vbCr Then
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
        If e.KeyChar = vbCr Then
            e.Handled = True
            kbyeri.Focus()
        End If
    End Sub
    Private Sub kssayisi_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kssayisi.BackColor = Color.White
    End Sub
    Private Sub kbno_GotFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.Azure
    End Sub
    Private Sub kbno_LostFocus2(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.White
    End Sub
    Private Sub kbno_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.Azure
    End Sub
    Private Sub kbno_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs)
        kbno.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' kntobal is enabled whenever kbno gets focus, including in edit mode, where CellDoubleClick
    ''' first disabled it and then focuses kbno.
    ''' </summary>
    Private Sub kbno_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbno.GotFocus
        kbno.BackColor = Color.Azure
        kntobal.Enabled = True
    End Sub
    ''' <summary>
    ''' Same digit filter as kcsayisi, so hand-typed barcodes contain only digits, like the
    ''' automatic ones built in kntobal_CheckedChanged.
    ''' </summary>
    Private Sub kbno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbno.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kkadi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        Else
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
                MsgBox("Barkod No sadece rakam değerinde girilebilir.")
                kbno.SelectAll()
            End If
        End If
    End Sub
    Private Sub kbno_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbno.LostFocus
        kbno.BackColor = Color.White
    End Sub
    Private Sub kbyili_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyili.GotFocus
        kbyili.BackColor = Color.Azure
    End Sub
    ''' <summary>
    ''' On a rejected key, focus is set back to kbyili instead of its text being selected; kbsayisi
    ''' and kssayisi do the same.
    ''' </summary>
    Private Sub kbyili_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbyili.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kbsayisi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        Else
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
                MsgBox("Baskı Yılı sadece rakam değerinde girilebilir.")
                kbyili.Focus()
            End If
        End If
    End Sub
    Private Sub kbyili_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbyili.LostFocus
        kbyili.BackColor = Color.White
    End Sub
    Private Sub kbsayisi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbsayisi.GotFocus
        kbsayisi.BackColor = Color.Azure
    End Sub
    Private Sub kbsayisi_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kbsayisi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kcsayisi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        Else
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
                MsgBox("Baskı Sayısı sadece rakam değerinde girilebilir.")
                kbsayisi.Focus()
            End If
        End If
    End Sub
    Private Sub kbsayisi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kbsayisi.LostFocus
        kbsayisi.BackColor = Color.White
    End Sub
    Private Sub kssayisi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kssayisi.GotFocus
        kssayisi.BackColor = Color.Azure
    End Sub
    Private Sub kssayisi_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kssayisi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kbyeri.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        Else
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
                MsgBox("Sayfa Sayısı sadece rakam değerinde girilebilir.")
                kssayisi.Focus()
            End If
        End If
    End Sub
    Private Sub kssayisi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kssayisi.LostFocus
        kssayisi.BackColor = Color.White
    End Sub

    Private Sub kcsayisi2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi2.GotFocus
        kcsayisi2.BackColor = Color.Azure
    End Sub
    Private Sub kcsayisi2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kcsayisi2.KeyPress
        If e.KeyChar = vbCr Then
            e.Handled = True
            kssayisi.Focus()
        ElseIf Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 27 Then
            e.Handled = False
        Else
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                e.Handled = True
                MsgBox("Cilt Sayısı sadece rakam değerinde girilebilir.")
                kcsayisi2.SelectAll()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Padded the same way as kcsayisi, so one-digit entries 1 and 3 are saved as "01/03".
    ''' </summary>
    Private Sub kcsayisi2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kcsayisi2.LostFocus
        kcsayisi2.BackColor = Color.White
        If kcsayisi2.Text.Length > 1 Then Exit Sub
        If kcsayisi2.Text = "" Then
            kcsayisi2.Text = "00"
        Else
            kcsayisi2.Text = "0" & kcsayisi2.Text
        End If
    End Sub
    ''' <summary>
    ''' Opens new-record mode: it clears and enables all inputs, swaps dykayit for dkaydet, resets
    ''' the picture and proposes the next record number.
    ''' </summary>
    Private Sub dykayit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dykayit.Click
        kntobal.Enabled = True
        rkitap.Image = My.Resources.hataresim
        resim = ""
        kbno.Text = ""
        kkadi.Text = ""
        kkyazari.Text = ""
        kcsadelestirme.Text = ""
        kyayinevi.Text = ""
        kbyili.Text = ""
        kbyeri.Text = ""
        kbsayisi.Text = ""
        kcsayisi.Text = ""
        kcsayisi2.Text = ""
        kssayisi.Text = ""
        kaciklama.Text = ""
        kbno.Enabled = True
        kkadi.Enabled = True
        kkyazari.Enabled = True
        kcsadelestirme.Enabled = True
        akturu.Enabled = True
        akedinim.Enabled = True
        kyayinevi.Enabled = True
        kbyili.Enabled = True
        kbsayisi.Enabled = True
        kcsayisi.Enabled = True
        kcsayisi2.Enabled = True
        kssayisi.Enabled = True
        kbyeri.Enabled = True
        kaciklama.Enabled = True
        dkaydet.Enabled = True
        kntobal.Enabled = True
        dkaydet.Location = New System.Drawing.Point(dsil.Location.X, 19)
        dkaydet.Show()
        dykayit.Enabled = False
        dykayit.Hide()
        dduzenle.Enabled = False
        ' As in Load, kkno is the stored counter plus one, and nothing is reserved until dkaydet
        ' writes it back. Without a counter row the number falls back to 1, and no row is seeded
        ' here.
        On Error GoTo L0
        kkno.Text = KAYIT_NOBindingSource.Current(0) + 1
        Exit Sub
L0:
        kkno.Text = 1

    End Sub
    ''' <summary>
    ''' A single click on the grid leaves any new entry or edit. Typed values are dropped, the
    ''' inputs are disabled and the clicked row is shown read-only.
    ''' </summary>
    Private Sub Kitap_KayitDataGridView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Kitap_KayitDataGridView.MouseClick
        ' Errors are skipped, so with no current row or an unreadable cell the fields that fail
        ' stay empty and the rest are still filled.
        On Error Resume Next
        dkaydet.Enabled = False
        dkaydet.Hide()
        dykayit.Enabled = True
        dduzenle.Enabled = False
        dkapat.Enabled = True
        dsil.Enabled = True
        kbno.Enabled = False
        kkadi.Enabled = False
        kkyazari.Enabled = False
        kcsadelestirme.Enabled = False
        akturu.Enabled = False
        akedinim.Enabled = False
        kyayinevi.Enabled = False
        kbyili.Enabled = False
        kbsayisi.Enabled = False
        kcsayisi.Enabled = False
        kcsayisi2.Enabled = False
        kssayisi.Enabled = False
        kbyeri.Enabled = False
        kaciklama.Enabled = False
        dykayit.Show()
        kkno.Text = ""
        kbno.Text = ""
        kkadi.Text = ""
        kkyazari.Text = ""
        kcsadelestirme.Text = ""
        kyayinevi.Text = ""
        kbyili.Text = ""
        kbyeri.Text = ""
        kbsayisi.Text = ""
        kcsayisi.Text = ""
        kcsayisi2.Text = ""
        kssayisi.Text = ""
        kaciklama.Text = ""
        kkno.Text = Kitap_KayitDataGridView.CurrentRow.Cells(0).Value
        kbno.Text = Kitap_KayitDataGridView.CurrentRow.Cells(1).Value
        kkadi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(2).Value
        kkyazari.Text = Kitap_KayitDataGridView.CurrentRow.Cells(3).Value
        kcsadelestirme.Text = Kitap_KayitDataGridView.CurrentRow.Cells(4).Value
        akturu.Text = Kitap_KayitDataGridView.CurrentRow.Cells(5).Value
        akedinim.Text = Kitap_KayitDataGridView.CurrentRow.Cells(6).Value
        kyayinevi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(7).Value
        kbyili.Text = Kitap_KayitDataGridView.CurrentRow.Cells(8).Value
        kbsayisi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(9).Value
        kssayisi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(11).Value
        kbyeri.Text = Kitap_KayitDataGridView.CurrentRow.Cells(12).Value
        kaciklama.Text = Kitap_KayitDataGridView.CurrentRow.Cells(13).Value
        ' Same split of the volume text as in CellDoubleClick.
        kcsayisi2.Text = Kitap_KayitDataGridView.CurrentRow.Cells(10).Value.ToString.Substring(3)
        kcsayisi.Text = Kitap_KayitDataGridView.CurrentRow.Cells(10).Value.ToString.Substring(0, 2)

    End Sub
    ''' <summary>
    ''' Deletes the picture file of the selected book and shows the placeholder; the database row is
    ''' left as it is.
    ''' </summary>
    Private Sub drsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles drsil.Click
        On Error GoTo L0
        Kill(My.Application.Info.DirectoryPath & "\Resimler\Kitaplar\" & Kitap_KayitDataGridView.CurrentRow.Cells(0).Value & Kitap_KayitDataGridView.CurrentRow.Cells(2).Value & ".jpg")
        rkitap.Image = My.Resources.hataresim
        Exit Sub
' Reached when the file is missing or no row is selected; the picture box is left as it was.
L0:     MsgBox("Belirtilen kayıta ait resim yok.", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Forwards to dsil, so the context-menu delete shares its permission check and confirmation.
    ''' </summary>
    Private Sub mstsil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstsil.Click
        dsil.PerformClick()

    End Sub

    Private Sub mstykayit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstykayit.Click
        dykayit.PerformClick()
    End Sub

    ''' <summary>
    ''' Fills the sdetay window with the creator and creation time, and the last editor and edit
    ''' time, from indices 14 to 17 of the current book row. For a book never edited, the second
    ''' line holds only a space.
    ''' </summary>
    Private Sub mstdetay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mstdetay.Click
        sdetay.ekkadi.Text = Kitap_KayitBindingSource.Current(14) & " " & Kitap_KayitBindingSource.Current(15)
        sdetay.eddkayit.Text = Kitap_KayitBindingSource.Current(16) & " " & Kitap_KayitBindingSource.Current(17)
        sdetay.Show()

    End Sub

    ''' <summary>
    ''' With no books, both items are disabled, so mstdetay never reads Current on an empty list and
    ''' mstsil never starts a deletion with nothing selected.
    ''' </summary>
    Private Sub mstliste_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mstliste.Opening
        If Kitap_KayitBindingSource.Count < 1 Then
            mstdetay.Enabled = False
            mstsil.Enabled = False
        Else
            mstsil.Enabled = True
            mstdetay.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Ticking the box fills kbno with an automatic barcode and locks it; unticking clears kbno for
    ''' manual entry.
    ''' </summary>
    Private Sub kntobal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kntobal.CheckedChanged
        Select Case kntobal.Checked
            Case False
                kbno.Text = ""
                kbno.Enabled = True
            Case True
                kbno.Enabled = False
                On Error GoTo L0
                ' The next number is the stored counter plus one. The counter is written back only
                ' by dkaydet or dduzenle, so ticking repeatedly before a save yields the same
                ' number.
                otobno = OTO_BAR_NOBindingSource.Current(0) + 1
                Dim gün, ay, yıl As String
                ' Day and month are padded to two digits, so 5 becomes "05", and the year keeps
                ' its last two digits through Substring(2, 2).
                gün = Date.Today.Day
                If gün.Length = 1 Then
                    gün = "0" & gün
                End If
                ay = Date.Today.Month
                If ay.Length = 1 Then
                    ay = "0" & ay
                End If
                yıl = Date.Today.Year
                yıl = yıl.Substring(2, 2)
                ' Pads the counter to five digits according to its length: "7" gets four zeros,
                ' and "42" gets three to give "00042". Six or more digits are kept as they are.
                Select Case otobno.Length - 1
                    Case 0
                        otobno = "0000" & otobno
                    Case 1
                        otobno = "000" & otobno
                    Case 2
                        otobno = "00" & otobno
                    Case 3
                        otobno = "0" & otobno
                    Case Else
                        otobno = otobno
                End Select
                ' Barcode layout: "90", then two-digit day, month and year, then the counter,
                ' which makes 13 digits for counters up to five digits long.
                kbno.Text = "90" & gün & ay & yıl & otobno
                kkadi.Focus()
                Exit Sub
' Used when the counter row cannot be read; otobno keeps its previous value.
L0:             kbno.Text = "900010101" & "00001"
        End Select
    End Sub
End Class
