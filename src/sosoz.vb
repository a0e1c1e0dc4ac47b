''' <summary>
''' Lets the user add, browse, edit and delete quotations and their authors in the Ozlu_Sozler table
''' through two upper-cased text boxes. Ozlu_SozlerBindingSource is the shared cursor: browsing
''' copies its current row into the boxes, while save, edit and delete write the boxes or a removal
''' back through it. Ozlu_SozlerTableAdapter.Update then sends the DataDataSet table to the
''' database. Button states follow a cycle: edit starts disabled, browsing to a record disables save
''' and enables edit, and pressing edit re-enables save. Closing refills the same table on the
''' skutuphanem form and re-enables its timer.
''' </summary>
Public Class sosoz

    '***********************************
    'özlü söz       giriş              *
    '***********************************
    Private Sub kososunuz_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kososunuz.GotFocus
        kososunuz.BackColor = Color.Azure
    End Sub
    Private Sub kososunuz_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kososunuz.KeyPress
        ' Enter (character code 13) is marked handled so the box does not act on it, and focus
        ' moves to the author box. Enter thus walks the fields in order: quotation, then author,
        ' then the save button.
        If Asc(e.KeyChar) = Keys.Return Then e.Handled = True : kssahibi.Focus()
    End Sub
    Private Sub kososunuz_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kososunuz.LostFocus
        kososunuz.BackColor = Color.White
    End Sub
    Private Sub kososunuz_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kososunuz.TextChanged
        ' The caret is placed at the end before the text is replaced with its upper-case form
        ' under the current culture. Typing "a" after "SÖZ" gives "SÖZA".
        kososunuz.SelectionStart = kososunuz.TextLength
        kososunuz.Text = kososunuz.Text.ToUpper()
    End Sub

    '***********************************
    'söz sahibi     girişi             *
    '***********************************
    Private Sub kssahibi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kssahibi.GotFocus
        kssahibi.BackColor = Color.Azure
    End Sub
    Private Sub kssahibi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kssahibi.KeyPress
        ' Enter is swallowed here too and moves focus to the save button, ending the entry chain
        ' started in the quotation box.
        If Asc(e.KeyChar) = Keys.Return Then e.Handled = True : dkaydet.Focus()
    End Sub
    Private Sub kssahibi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kssahibi.LostFocus
        kssahibi.BackColor = Color.White
    End Sub
    Private Sub kssahibi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kssahibi.TextChanged
        kssahibi.SelectionStart = kssahibi.TextLength
        kssahibi.Text = kssahibi.Text.ToUpper()
    End Sub

    '****************************************
    'FORM YÜKLENİRKEN BAZI İŞLEMLER        *
    '****************************************
    Private Sub sosoz_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'VERİTABANINDAKİ VERİLERİN FORMA GETİRİLMESİ  
        Me.Ozlu_SozlerTableAdapter.Fill(Me.DataDataSet.Ozlu_Sozler)
        ' Edit stays disabled until browsing lands on a stored record.
        dduzenle.Enabled = False
    End Sub

    '****************************************
    'VERİ KAYDETİLİP VERİTABANI GÜNCELLENİYOR
    '****************************************
    Private Sub dkaydet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dkaydet.Click

        '****************************************
        'BOŞ KAYIT
        '****************************************
        If kososunuz.Text = "" And kssahibi.Text = "" Then
            ' This runs only when both boxes are empty, because the test uses And. A quotation
            ' with a blank author passes and is saved.
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            kososunuz.Focus()

        Else

            '****************************************
            'AYNI KAYIT VAR MI
            '****************************************
            On Error GoTo kontrol

            '****************************************
            'YENİ KAYIT İLAVE EDİLİYOR           
            '****************************************
            Ozlu_SozlerBindingSource.AddNew()
            ' AddNew appends a blank row. MoveLast makes it Current, so the column writes below
            ' fill the new row and not an existing one.
            Ozlu_SozlerBindingSource.MoveLast()

            ' Column 0 holds the quotation and column 1 the author. The same indexes are read back
            ' when browsing.
            Ozlu_SozlerBindingSource.Current(0) = kososunuz.Text
            Ozlu_SozlerBindingSource.Current(1) = kssahibi.Text

            ' Validate pushes pending control edits, and EndEdit commits the new row into the
            ' table, which is where a duplicate key raises ConstraintException. Update must come
            ' after both, or the row still being edited would not be sent.
            Me.Validate()
            Ozlu_SozlerBindingSource.EndEdit()
            Ozlu_SozlerTableAdapter.Update(Me.DataDataSet.Ozlu_Sozler)

            MsgBox("Özlü Sözünüz, kaydeldi.", MsgBoxStyle.OkOnly)

            ' The boxes are cleared only after a successful save, ready for the next entry.
            kososunuz.Text = ""
            kssahibi.Text = ""
            kososunuz.Focus()

        End If
        ' Without this exit, a successful save would fall through into the error handler below and
        ' undo itself.
        Exit Sub

' Every runtime error after On Error GoTo lands here. A quotation that is already in the table
' is reported as such and any other error by its own text; the refused row is dropped, so that
' a later save does not send it again.
kontrol:

        If TypeOf Err.GetException() Is ConstraintException Then
            MsgBox("Bu özlü sözünüz zaten var.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End If
        Ozlu_SozlerBindingSource.CancelEdit()
        Me.DataDataSet.Ozlu_Sozler.RejectChanges()
        kososunuz.Text = ""
        kssahibi.Text = ""
        kososunuz.Focus()

    End Sub

    '****************************************
    'FORM KAPATILIYOR
    '****************************************
    Private Sub dkapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dkapat.Click

        skutuphanem.Ozlu_SozlerTableAdapter.Dispose()
        ' The main form's table is written and refilled so its own copy reflects the changes made
        ' here.
        skutuphanem.Ozlu_SozlerTableAdapter.Update(skutuphanem.DataDataSet.Ozlu_Sozler)
        skutuphanem.Ozlu_SozlerTableAdapter.Fill(skutuphanem.DataDataSet.Ozlu_Sozler)

        ' The skutuphanem timer is enabled again when this form closes.
        skutuphanem.OzluSozTimer.Enabled = True
        Me.Dispose()
        Me.Close()

    End Sub

    '****************************************
    'düzenleme yapılıyor
    '****************************************
    Private Sub dduzenle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dduzenle.Click

        ' Save is re-enabled before the empty check, so it is turned on again even when the edit
        ' is refused.
        dkaydet.Enabled = True

        '****************************************
        'BOŞ KAYIT
        '****************************************
        If kososunuz.Text = "" And kssahibi.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            kososunuz.Focus()

        Else
            '****************************************
            'AYNI KAYIT VAR MI
            '****************************************
            On Error GoTo kontrol

            ' These writes replace the fields of whichever row the cursor holds, which is the row
            ' last loaded by browsing.
            Ozlu_SozlerBindingSource.Current(0) = kososunuz.Text
            Ozlu_SozlerBindingSource.Current(1) = kssahibi.Text

            Me.Validate()
            Ozlu_SozlerBindingSource.EndEdit()
            Ozlu_SozlerTableAdapter.Update(Me.DataDataSet.Ozlu_Sozler)

            MsgBox("Özlü Sözünüz, düzenlendi.", MsgBoxStyle.OkOnly)

            kososunuz.Text = ""
            kssahibi.Text = ""
            ' After a successful edit the cycle resets: edit is disabled until another record is
            ' browsed.
            dduzenle.Enabled = False
            kososunuz.Focus()

        End If
        Exit Sub

' This label is local to this procedure, so it is this method's own handler. It matches the save
' handler except that it leaves the edit button as it is.
kontrol:

        If TypeOf Err.GetException() Is ConstraintException Then
            MsgBox("Bu özlü sözünüz zaten var.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Else
            MsgBox(Err.Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End If
        Ozlu_SozlerBindingSource.CancelEdit()
        Me.DataDataSet.Ozlu_Sozler.RejectChanges()
        kososunuz.Text = ""
        kssahibi.Text = ""
        kososunuz.Focus()
    End Sub

    '****************************************
    'ÖNCEKİ KAYIT GETİRİLİYOR
    '****************************************
    Private Sub dbosoz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbosoz.Click
        kososunuz.Text = ""
        kssahibi.Text = ""
        ' Errors from here on are skipped. On an empty list, reading Current fails and the boxes
        ' stay blank, which the check below then treats as no record.
        On Error Resume Next
        ' At the first row the position does not move, so the same record is simply loaded again.
        Ozlu_SozlerBindingSource.MovePrevious()
        kososunuz.Text = Ozlu_SozlerBindingSource.Current(0)
        kssahibi.Text = Ozlu_SozlerBindingSource.Current(1)
        Resume Next

        '****************************************
        'ÜCKİ KAYIT İÇİN UYARILAR
        '****************************************
        If kososunuz.Text = "" Then
            dduzenle.Enabled = False
            dkaydet.Enabled = False
        Else
            dkaydet.Enabled = False
            dduzenle.Enabled = True
        End If

    End Sub

    '****************************************
    'SONRAKİ KAYIT GETİRİLİYOR
    '****************************************
    Private Sub dbssoz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dbssoz.Click

        kososunuz.Text = ""
        kssahibi.Text = ""
        On Error Resume Next
        ' At the last row the position stays put, so repeated clicks keep showing the final
        ' record.
        Ozlu_SozlerBindingSource.MoveNext()
        kososunuz.Text = Ozlu_SozlerBindingSource.Current(0)
        kssahibi.Text = Ozlu_SozlerBindingSource.Current(1)
        Resume Next

        '****************************************
        'ÜCKİ KAYIT İÇİN UYARILAR
        '****************************************
        If kososunuz.Text = "" Then
            dduzenle.Enabled = False
            dkaydet.Enabled = False
        Else
            dkaydet.Enabled = False
            dduzenle.Enabled = True
        End If

    End Sub

    '****************************************
    'KAYIT SİLİNİYOR.
    '****************************************
    Private Sub dsil_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dsil.Click

        Dim cevap As Integer
        ' Unlike save, this test uses Or, so deletion needs both boxes filled. That normally means
        ' a record was loaded by browsing.
        If kososunuz.Text = "" Or kssahibi.Text = "" Then
            MsgBox("Lütfen bir kayıt seçerek tekrar deneyiniz.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
        Else
            ' DefaultButton2 makes No the default answer, so pressing Enter on the prompt does not
            ' delete.
            cevap = MsgBox(Ozlu_SozlerBindingSource.Current(0) & " özlü sözünüz silinecektir." & vbCr & "Onaylıyor musunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            If cevap = vbYes Then
                ' RemoveAt marks the current row as deleted, and Update then sends that deletion
                ' to the database.
                Ozlu_SozlerBindingSource.RemoveAt(Ozlu_SozlerBindingSource.Position)
                Me.Validate()
                Ozlu_SozlerBindingSource.EndEdit()
                Ozlu_SozlerTableAdapter.Update(Me.DataDataSet.Ozlu_Sozler)

                kososunuz.Text = ""
                kssahibi.Text = ""
                kososunuz.Focus()

            End If
        End If
    End Sub
End Class
