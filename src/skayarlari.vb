''' <summary>
''' Manages user accounts in the Kullanici_Kayit table from a single form. It adds a user, changes a
''' password, and grants or removes the "Y" admin code. Load fills DataDataSet.Kullanici_Kayit
''' through the table adapter. Each action then finds a row with Kullanici_KayitBindingSource.Find
''' on KULLANICI_ADI, edits the current row by column index, commits with EndEdit and writes back
''' with the adapter's Update. The code in skutuphanem.kyetki decides at load whether the admin
''' controls can be used, skutuphanem.kul protects the signed-in user's own permission, and Enter
''' walks each group of boxes in a fixed order.
''' </summary>
Public Class skayarlari

    ''' <summary>
    ''' Tints the box Azure while it has focus and the matching LostFocus handler restores white;
    ''' the same pair is repeated for every input box on the form.
    ''' </summary>
    Private Sub kkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.GotFocus
        kkadi.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Enter (character 13) is swallowed so the box does not process it, and focus moves on; the
    ''' add-user chain runs kavsoyadi, kkadi, kparola, kyptekrar, kphsorunuz, kphcevabiniz, then the
    ''' dkoekle button.
    ''' </summary>
    Private Sub kkadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkadi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kparola.Focus()
        End If
    End Sub

    Private Sub kkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.LostFocus
        kkadi.BackColor = Color.White
    End Sub

    Private Sub kparola_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kparola.GotFocus
        kparola.BackColor = Color.Azure
    End Sub

    Private Sub kparola_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kparola.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kyptekrar.Focus()
        End If
    End Sub

    Private Sub kparola_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kparola.LostFocus
        kparola.BackColor = Color.White
    End Sub

    Private Sub ksdyparola_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdyparola.GotFocus
        ksdyparola.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Part of the change-password chain ksdkadi, ksdparola, ksdyparola, ksdyptekrar, ending on the
    ''' dsdegistir button.
    ''' </summary>
    Private Sub ksdyparola_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ksdyparola.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ksdyptekrar.Focus()
        End If
    End Sub

    Private Sub ksdyparola_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdyparola.LostFocus
        ksdyparola.BackColor = Color.White
    End Sub

    Private Sub kyptekrar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyptekrar.GotFocus
        kyptekrar.BackColor = Color.Azure
    End Sub

    Private Sub kyptekrar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kyptekrar.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kphsorunuz.Focus()
        End If
    End Sub

    Private Sub kyptekrar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kyptekrar.LostFocus
        kyptekrar.BackColor = Color.White
    End Sub

    Private Sub dkapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dkapat.Click
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub Kullanici_KayitBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The save order matters. Validate pushes the focused control's value into its binding,
        ' and EndEdit commits the pending row edit into the DataTable. Only then does Update send
        ' added or changed rows to the database; without EndEdit the pending edit is left out of
        ' the write.
        Me.Validate()
        Me.Kullanici_KayitBindingSource.EndEdit()
        Me.Kullanici_KayitTableAdapter.Update(Me.DataDataSet.Kullanici_Kayit)

    End Sub

    ''' <summary>
    ''' Loads every user row before any lookup can run. Codes "AY" and "Y" enable the admin checkbox
    ''' and the permission button, while an empty code unchecks and disables both; any other value
    ''' leaves the controls as the designer set them.
    ''' </summary>
    Private Sub skayarlari_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kullanici_KayitTableAdapter.Fill(Me.DataDataSet.Kullanici_Kayit)
        If skutuphanem.kyetki = "AY" Then
            kntyonetici.Enabled = True
            dsydegistir.Enabled = True
        ElseIf skutuphanem.kyetki = "Y" Then
            kntyonetici.Enabled = True
            dsydegistir.Enabled = True
        ElseIf skutuphanem.kyetki = "" Then
            kntyonetici.Checked = False
            kntyonetici.Enabled = False
            dsydegistir.Enabled = False
        End If

    End Sub

    Private Sub dsdegistir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsdegistir.Click
        ' All four boxes must be filled before any other check is made.
        If ksdkadi.Text = "" Or ksdparola.Text = "" Or ksdyparola.Text = "" Or ksdyptekrar.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            ksdkadi.Focus()
        ElseIf ksdparola.Text.Length <= 5 Or ksdkadi.Text.Length <= 5 Or ksdyparola.Text.Length <= 5 Or ksdyptekrar.Text.Length <= 5 Then
            MsgBox("Kullanıcı adınız veya parolanız '6' karakterden az olamaz!", MsgBoxStyle.Exclamation)
            ksdparola.Text = ""
            ksdyparola.Text = ""
            ksdyptekrar.Text = ""
            ksdkadi.Focus()
        Else
            ' Find returns the index of the first row whose KULLANICI_ADI equals the typed name,
            ' or -1 when none matches, and setting Position makes that row Current.
            Kullanici_KayitBindingSource.Position = Kullanici_KayitBindingSource.Find("KULLANICI_ADI", ksdkadi.Text)
            ' Accepted only when column 1 equals the typed name, column 2 equals the old password
            ' and both new-password boxes agree. The name box is uppercased as typed, so the match
            ' is against the uppercase form.
            If ksdkadi.Text = Kullanici_KayitBindingSource.Current(1) And ksdparola.Text = Kullanici_KayitBindingSource.Current(2) And ksdyparola.Text = ksdyptekrar.Text Then
                ' Column 2 holds the password; the new value is saved with the
                ' Validate/EndEdit/Update sequence before the form closes.
                Kullanici_KayitBindingSource.Current(2) = ksdyptekrar.Text
                Me.ValidateChildren()
                Me.Kullanici_KayitBindingSource.EndEdit()
                Me.Kullanici_KayitTableAdapter.Update(Me.DataDataSet.Kullanici_Kayit)
                MsgBox("Yeni şifreniz geçerlidir.", MsgBoxStyle.Information)
                Me.Close()
            Else
                ' On any mismatch every box is cleared so the whole entry starts over.
                MsgBox("Girdiğiniz bilgiler hatalı.", MsgBoxStyle.Exclamation)
                ksdkadi.Text = ""
                ksdparola.Text = ""
                ksdyparola.Text = ""
                ksdyptekrar.Text = ""
                ksdkadi.Focus()
            End If
        End If

    End Sub

    Private Sub dkoekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkoekle.Click
        ' Set just before the lookup and read only in the hata block, where it marks the very
        ' first account.
        Dim ilkkullanici As Boolean = False

        ' The kavsoyadi, name, both password, question and answer boxes must all be non-empty.
        If kkadi.Text = "" Or kparola.Text = "" Or kavsoyadi.Text = "" Or kyptekrar.Text = "" Or kphsorunuz.Text = "" Or kphcevabiniz.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kparola.Text = ""
            kyptekrar.Text = ""
            kavsoyadi.Focus()
        ElseIf kparola.Text.Length <= 5 Or kkadi.Text.Length <= 5 Or kyptekrar.Text.Length <= 5 Then
            MsgBox("Kullanıcı adınız veya parolanız '6' karakterden az olamaz!", MsgBoxStyle.Exclamation)
            kparola.Text = ""
            kyptekrar.Text = ""
            ksdyparola.Text = ""
            kavsoyadi.Focus()
        ElseIf kparola.Text <> kyptekrar.Text Then
            MsgBox("Girdiğniz parolalar uyuşmuyor lütfen tekrar deneyiniz.", MsgBoxStyle.Exclamation)
            kparola.Text = ""
            kyptekrar.Text = ""
            ksdyparola.Text = ""
            kparola.Focus()
        Else
            ' True when the table holds no rows, meaning this is the first user being created.
            ilkkullanici = (Me.DataDataSet.Kullanici_Kayit.Rows.Count = 0)
            ' From here on, any runtime error jumps to hata, which creates the user without the
            ' duplicate check. One example is indexing Current when the table is empty and there
            ' is no current row.
            On Error GoTo hata
            Kullanici_KayitBindingSource.Position = Kullanici_KayitBindingSource.Find("KULLANICI_ADI", kkadi.Text)
            ' Whether the typed name is already taken is decided by comparing the current row's
            ' column 1 with the name; otherwise a new row is added.
            If kkadi.Text = Kullanici_KayitBindingSource.Current(1) Then
                MsgBox("Bu isimde zaten bir kullanıcı var." & vbCr & "Başka bir isim deneyiniz.", MsgBoxStyle.Exclamation)
                kkadi.Text = ""
                kparola.Text = ""
                kyptekrar.Text = ""
                ksdyparola.Text = ""
                kkadi.Focus()
            Else
                ' AddNew appends a blank row. Columns 1, 2, 3, 5 and 6 receive the name, password,
                ' kavsoyadi text, question and answer, and column 4 receives the permission code.
                Kullanici_KayitBindingSource.AddNew()
                Kullanici_KayitBindingSource.MoveLast() ' Mono's AddNew leaves the current row where it was.
                Kullanici_KayitBindingSource.Current(1) = kkadi.Text
                Kullanici_KayitBindingSource.Current(2) = kparola.Text
                Kullanici_KayitBindingSource.Current(3) = kavsoyadi.Text
                Kullanici_KayitBindingSource.Current(5) = kphsorunuz.Text
                Kullanici_KayitBindingSource.Current(6) = kphcevabiniz.Text
                ' On this path a new user gets only "Y" or ""; "AY" is never assigned here.
                If kntyonetici.Checked Then
                    Kullanici_KayitBindingSource.Current(4) = "Y"
                ElseIf kntyonetici.Checked = False Then
                    Kullanici_KayitBindingSource.Current(4) = ""
                End If
                Me.ValidateChildren()
                Me.Kullanici_KayitBindingSource.EndEdit()
                Me.Kullanici_KayitTableAdapter.Update(Me.DataDataSet.Kullanici_Kayit)
                MsgBox("Yeni kullanıcı oluşturulmuştur.")
                ' After the write, the adapter of sgiris reloads that form's copy of the table so
                ' it sees the new account.
                sgiris.Kullanici_KayitTableAdapter.Dispose()
                sgiris.Kullanici_KayitTableAdapter.Update(sgiris.DataDataSet.Kullanici_Kayit)
                sgiris.Kullanici_KayitTableAdapter.Fill(sgiris.DataDataSet.Kullanici_Kayit)
                Me.Close()
            End If
        End If
        Exit Sub
' Reached on any error after On Error GoTo. It builds the same row as the normal path, except that
' the permission code also depends on ilkkullanici.
hata:
        Kullanici_KayitBindingSource.AddNew()
        Kullanici_KayitBindingSource.MoveLast() ' Mono's AddNew leaves the current row where it was.
        Kullanici_KayitBindingSource.Current(1) = kkadi.Text
        Kullanici_KayitBindingSource.Current(2) = kparola.Text
        Kullanici_KayitBindingSource.Current(3) = kavsoyadi.Text
        Kullanici_KayitBindingSource.Current(5) = kphsorunuz.Text
        Kullanici_KayitBindingSource.Current(6) = kphcevabiniz.Text
        ' Example: with an empty table ilkkullanici is True, so the first user gets "AY" even if
        ' kntyonetici is unchecked. Later users get "Y" when the box is checked and "" otherwise.
        If ilkkullanici Then
            Kullanici_KayitBindingSource.Current(4) = "AY"
        ElseIf kntyonetici.Checked Then
            Kullanici_KayitBindingSource.Current(4) = "Y"
        Else
            Kullanici_KayitBindingSource.Current(4) = ""
        End If
        Me.Validate()
        Me.Kullanici_KayitBindingSource.EndEdit()
        Me.Kullanici_KayitTableAdapter.Update(Me.DataDataSet.Kullanici_Kayit)
        sgiris.Kullanici_KayitTableAdapter.Dispose()
        sgiris.Kullanici_KayitTableAdapter.Update(sgiris.DataDataSet.Kullanici_Kayit)
        sgiris.Kullanici_KayitTableAdapter.Fill(sgiris.DataDataSet.Kullanici_Kayit)
        MsgBox("Yeni kullanıcı oluşturulmuştur.")

        Me.Close()
    End Sub

    ''' <summary>
    ''' Uppercases the text as it is typed, so names are stored and later searched in uppercase.
    ''' </summary>
    Private Sub kkadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kkadi.TextChanged
        kkadi.SelectionStart = kkadi.TextLength
        kkadi.Text = kkadi.Text.ToUpper
    End Sub

    Private Sub kavsoyadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kavsoyadi.GotFocus
        kavsoyadi.BackColor = Color.Azure
    End Sub

    Private Sub kavsoyadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kavsoyadi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kkadi.Focus()
        End If
    End Sub

    Private Sub kavsoyadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kavsoyadi.LostFocus
        kavsoyadi.BackColor = Color.White
    End Sub

    Private Sub kavsoyadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kavsoyadi.TextChanged
        kavsoyadi.SelectionStart = kavsoyadi.TextLength
        kavsoyadi.Text = kavsoyadi.Text.ToUpper
    End Sub

    ''' <summary>
    ''' Grants or removes the "Y" code on the row named in kkadi, according to the kntyonetici
    ''' checkbox.
    ''' </summary>
    Private Sub dsydegistir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dsydegistir.Click
        Dim dogru As Boolean
        dogru = True
        If kkadi.Text = "" Then
            MsgBox("Kullanıcı adını belirtmeniz gereklidir.", MsgBoxStyle.Information)
            kkadi.Focus()
        ElseIf kkadi.Text = skutuphanem.kul Then
            MsgBox("Aktif olan bir kullanıcının yetkisi değiştirilemez.", MsgBoxStyle.Exclamation)
            kkadi.Text = ""
            kkadi.Focus()
        Else
            Kullanici_KayitBindingSource.Position = Kullanici_KayitBindingSource.Find("KULLANICI_ADI", kkadi.Text)
            ' Rows coded "AY" are never changed here, so the first account keeps its code; the
            ' message also covers a name that was not found.
            If Kullanici_KayitBindingSource.Current(4) = "AY" Then
                MsgBox("Belirtilen kullanıcı adı yok, yada yetkisi değiştirilemiyor.", MsgBoxStyle.Exclamation)
                kkadi.Text = ""
                kkadi.Focus()
            Else
                ' Column 4 is rewritten only when the current row really carries the typed name.
                If Kullanici_KayitBindingSource.Current(1) = kkadi.Text Then
                    ' dogru is always True, so the second Case matches a checked box. A checked
                    ' box writes "Y" and an unchecked box writes ""; each change is saved at once
                    ' with Validate/EndEdit/Update.
                    Select Case kntyonetici.Checked
                        Case False
                            Kullanici_KayitBindingSource.Current(4) = ""
                            Me.Validate()
                            Me.Kullanici_KayitBindingSource.EndEdit()
                            Me.Kullanici_KayitTableAdapter.Update(Me.DataDataSet.Kullanici_Kayit)
                            MsgBox("Yönetici yetkisi belirtilen kullanıcıdan alınmıştır.", MsgBoxStyle.Information)
                            kkadi.Text = ""
                        Case dogru
                            Kullanici_KayitBindingSource.Current(4) = "Y"
                            Me.Validate()
                            Me.Kullanici_KayitBindingSource.EndEdit()
                            Me.Kullanici_KayitTableAdapter.Update(Me.DataDataSet.Kullanici_Kayit)
                            MsgBox("Belirtilen kullanıcıya yönetici yetkisi verilmiştir.", MsgBoxStyle.Information)
                            kkadi.Text = ""
                    End Select
                Else
                    MsgBox("Bu isimde bir kullanıcı bulunamadı.", MsgBoxStyle.Exclamation)
                    kkadi.Focus()
                End If
            End If
        End If

    End Sub

    Private Sub ksdkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdkadi.GotFocus
        ksdkadi.BackColor = Color.Azure
    End Sub

    Private Sub ksdkadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ksdkadi.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ksdparola.Focus()
        End If
    End Sub

    Private Sub ksdkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdkadi.LostFocus
        ksdkadi.BackColor = Color.White
    End Sub

    Private Sub ksdkadi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ksdkadi.TextChanged
        ' Uppercased like kkadi, so the lookup in dsdegistir compares against the uppercase names
        ' written when accounts are added.
        ksdkadi.SelectionStart = ksdkadi.TextLength
        ksdkadi.Text = ksdkadi.Text.ToUpper
    End Sub

    Private Sub ksdparola_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdparola.GotFocus
        ksdparola.BackColor = Color.Azure
    End Sub

    Private Sub ksdparola_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ksdparola.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            ksdyparola.Focus()
        End If
    End Sub

    Private Sub ksdparola_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdparola.LostFocus
        ksdparola.BackColor = Color.White
    End Sub

    Private Sub ksdyptekrar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdyptekrar.GotFocus
        ksdyptekrar.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Last box of the change-password chain; Enter moves focus to the dsdegistir button.
    ''' </summary>
    Private Sub ksdyptekrar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ksdyptekrar.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            dsdegistir.Focus()
        End If
    End Sub

    Private Sub ksdyptekrar_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ksdyptekrar.LostFocus
        ksdyptekrar.BackColor = Color.White
    End Sub

    Private Sub kyptekrar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kyptekrar.TextChanged

    End Sub

    Private Sub kphsorunuz_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kphsorunuz.GotFocus
        kphsorunuz.BackColor = Color.Azure
    End Sub

    Private Sub kphsorunuz_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kphsorunuz.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            kphcevabiniz.Focus()
        End If
    End Sub

    Private Sub kphsorunuz_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kphsorunuz.LostFocus
        kphsorunuz.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The question is uppercased as typed, while the answer box has no such handler and is stored
    ''' as entered.
    ''' </summary>
    Private Sub kphsorunuz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kphsorunuz.TextChanged
        kphsorunuz.SelectionStart = kphsorunuz.TextLength
        kphsorunuz.Text = kphsorunuz.Text.ToUpper
    End Sub

    Private Sub kphcevabiniz_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kphcevabiniz.GotFocus
        kphcevabiniz.BackColor = Color.Azure
    End Sub

    ''' <summary>
    ''' Last box of the add-user chain; Enter moves focus to the dkoekle button.
    ''' </summary>
    Private Sub kphcevabiniz_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kphcevabiniz.KeyPress
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            dkoekle.Focus()
        End If
    End Sub

    Private Sub kphcevabiniz_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kphcevabiniz.LostFocus
        kphcevabiniz.BackColor = Color.White
    End Sub
End Class
