''' <summary>
''' Login form for users held in the Kullanici_Kayit table, which is loaded into the dataset when
''' the form loads. Enter moves focus from the name box to the password box and then to dtamam. Both
''' the login and the password-reminder handlers move Kullanici_KayitBindingSource to the row whose
''' KULLANICI_ADI matches the typed name, then read that row by column index. A successful login
''' copies the user's name and column 4 onto skutuphanem and closes the form.
''' </summary>
Public Class sgiris

    Private Sub diptal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles diptal.Click
        Application.Exit()
    End Sub
    Private Sub dtamam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtamam.Click
        If kkadi.Text = "" Or kparola.Text = "" Then
            MsgBox("İstenilen bilgileri eksik girdiniz.", MsgBoxStyle.Information)
            kkadi.Text = "" : kparola.Text = "" : kkadi.Focus() : Exit Sub
        Else
            ' Any runtime error during the lookup or comparison lands at SaY, where the user sees
            ' the same message as for a wrong name or password.
            On Error GoTo SaY
            Kullanici_KayitBindingSource.Position = Kullanici_KayitBindingSource.Find("KULLANICI_ADI", kkadi.Text)
            ' Column 1 must equal the typed name and column 2 the typed password. The name check
            ' guards against the binding source resting on some other row.
            If Kullanici_KayitBindingSource.Current(1) = kkadi.Text And Kullanici_KayitBindingSource.Current(2) = kparola.Text Then
                skutuphanem.amanakullanici.Text = Kullanici_KayitBindingSource.Current(1)
                skutuphanem.amanaakullanici.Text = "Aktif Kullanıcı:"
                ' kyetki receives column 4 as text, and skutuphanem can read it once this form has
                ' closed.
                skutuphanem.kyetki = Kullanici_KayitBindingSource.Current(4).ToString
                skutuphanem.kul = kkadi.Text
                kkadi.Text = "" : kparola.Text = "" : kkadi.Focus()
                Me.Close()
            Else
                MsgBox("Girdiğiniz bilgiler hatalı.", MsgBoxStyle.Exclamation)
                kkadi.Text = "" : kparola.Text = "" : kkadi.Focus()
            End If
        End If
        Exit Sub
SaY:
        MsgBox("Girdiğiniz bilgiler hatalı.", MsgBoxStyle.Exclamation)
        kkadi.Text = "" : kparola.Text = "" : kkadi.Focus()
    End Sub
    Private Sub kkadi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.GotFocus
        kkadi.BackColor = Color.Azure
    End Sub
    Private Sub kkadi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kkadi.KeyPress
        ' Asc of Enter is 13. Marking the key handled stops the TextBox from processing it, and
        ' focus moves on instead.
        If Asc(e.KeyChar) = Keys.Enter Then e.Handled = 1 : kparola.Focus()
    End Sub
    Private Sub kkadi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.LostFocus
        kkadi.BackColor = Color.White
    End Sub
    Private Sub kparola_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kparola.GotFocus
        kparola.BackColor = Color.Azure
    End Sub
    Private Sub kparola_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles kparola.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then e.Handled = 1 : dtamam.Focus()
    End Sub
    Private Sub kparola_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles kparola.LostFocus
        kparola.BackColor = Color.White
    End Sub
    Private Sub sgiris_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Kullanici_KayitTableAdapter.Fill(Me.DataDataSet.Kullanici_Kayit)
    End Sub
    Private Sub eykullaniciyim_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles eykullaniciyim.Click
        ' sekmesdegistir is disposed and two controls are disabled before skayarlari is shown, so
        ' that form opens without them.
        skayarlari.sekmesdegistir.Dispose()
        skayarlari.kntyonetici.Enabled = 0
        skayarlari.dsydegistir.Enabled = 0
        skayarlari.Show()
    End Sub
    Private Sub kkadi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kkadi.TextChanged
        ' Assigning the uppercased text raises this handler again, and that pass puts the caret
        ' back at the end. On that pass the text is already uppercase, so the assignment does not
        ' change it again.
        kkadi.SelectionStart = kkadi.TextLength
        kkadi.Text = kkadi.Text.ToUpper
    End Sub
    Private Sub epunuttum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles epunuttum.Click
        On Error GoTo SaY
        If kkadi.Text = "" Then
            MsgBox("Kullanıcı adınızı yazın ve tekrar 'Parolamı Unuttum' seçenğini tıklayın.", MsgBoxStyle.Information)
            Exit Sub
        Else
            Kullanici_KayitBindingSource.Position = Kullanici_KayitBindingSource.Find("KULLANICI_ADI", kkadi.Text)
            If kkadi.Text = Kullanici_KayitBindingSource.Current(1) Then
                Dim sorucevap As String
                ' InputBox returns an empty string when cancelled. That normally fails the
                ' comparison with column 6 and falls to the "wrong or cancelled" message.
                sorucevap = InputBox("Parola Hatırlatma Sorunuz: " & vbCr & "'" + Kullanici_KayitBindingSource.Current(5) + "'", "Parola Hatırlatma Cevabınız!", "Cevabınızı buraya yazın.")
                If sorucevap = Kullanici_KayitBindingSource.Current(6) Then
                    MsgBox("Lütfen şifrenizi not edin." & vbCr & "' " + Kullanici_KayitBindingSource.Current(2) + " '", MsgBoxStyle.OkOnly)
                    ' On a correct answer, the stored password from column 2 is shown and also
                    ' filled into the password box, so dtamam can log in directly.
                    kparola.Text = Kullanici_KayitBindingSource.Current(2)
                Else
                    MsgBox("Verilen cevap doğru değil ya da iptal ettiniz.", MsgBoxStyle.Exclamation)
                End If
            Else
                ' A row whose name differs from the typed one is reported the same way as a lookup
                ' error.
                GoTo SaY
            End If
        End If
        Exit Sub
SaY:
        MsgBox("Belirtilen kullanıcı bulunamadı.", MsgBoxStyle.Exclamation)
        kkadi.Focus()
    End Sub

End Class
