''' <summary>
''' Main MDI window of a library program: on load it fills the record-counter table, checks that
''' data.mdb sits beside the executable, shows the login dialog modally, and only then starts two
''' timers that keep Turkish date labels and a rotating quotation line up to date. Each menu or
''' button handler closes all open MDI children before attaching one form as a child and showing it,
''' so each choice replaces what was on screen. The date-label code appears twice, in Load and in
''' TarihTimer_Tick, and the two copies must be kept identical. The quotation timer reads
''' Ozlu_SozlerBindingSource, which Load fills last.
''' </summary>
Public Class skutuphanem
    Public kyetki As String
    Public kul As String
    Private Sub YeniKitapGirişToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YeniKitapGirişToolStripMenuItem.Click
        Dim kyForm As Form
        ' MdiChildren returns an array copy, so closing forms inside this loop does not disturb
        ' the iteration.
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next

        'bu döngü ile açılan formlar kapatılıyor
        skkayit.MdiParent = Me
        ' Show comes before maximizing, so the child is already attached to this MDI parent when
        ' its window state changes.
        skkayit.Show()
        skkayit.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub skutuphanem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Until the On Error Resume Next further down, any runtime error, including in the Fill
        ' below, jumps to hata, which shows a message and ends the program.
        On Error GoTo hata
        ' This Fill runs before the file-existence check, so a failure here is reported through
        ' hata and not through the Else branch's message.
        KAYIT_NOTableAdapter.Fill(Me.DataDataSet.Kayit_No)
        ' Everything below runs only when data.mdb exists in the application's own directory;
        ' otherwise the Else branch ends the program.
        If IO.File.Exists(My.Application.Info.DirectoryPath & "\data.mdb") Then
            ' ShowDialog blocks until the login form closes, so the timers and status labels start
            ' only after login. Mono leaves a closed dialog tied to the window that was active, and
            ' if the garbage collector disposes it after that window at the end, the program
            ' crashes; so it is disposed here.
            sgiris.ShowDialog()
            sgiris.Dispose()

            ' Intervals are in milliseconds: 5000 refreshes the date every 5 seconds and 10000
            ' advances the quotation every 10 seconds; the first ticks come only after Load has
            ' returned.
            TarihTimer.Interval = 5000
            OzluSozTimer.Interval = 10000
            TarihTimer.Start()
            OzluSozTimer.Start()

            ' Each label first receives a number, and the Select Case below then compares that
            ' text with integer cases and replaces it with a Turkish name, for example month 3
            ' gives Text "3", matching Case 3 and becoming "Mart".
            amanagun.Text = Date.Today.Day
            amanaay.Text = Date.Today.Month
            amanayil.Text = Date.Today.Year
            amanagunn.Text = Date.Today.DayOfWeek
            Select Case amanaay.Text
                Case 1
                    amanaay.Text = "Ocak"
                Case 2
                    amanaay.Text = "Şubat"
                Case 3
                    amanaay.Text = "Mart"
                Case 4
                    amanaay.Text = "Nisan"
                Case 5
                    amanaay.Text = "Mayıs"
                Case 6
                    amanaay.Text = "Haziran"
                Case 7
                    amanaay.Text = "Temmuz"
                Case 8
                    amanaay.Text = "Ağustos"
                Case 9
                    amanaay.Text = "Eylül"
                Case 10
                    amanaay.Text = "Ekim"
                Case 11
                    amanaay.Text = "Kasım"
                Case 12
                    amanaay.Text = "Aralık"
            End Select
            ' DayOfWeek numbers Sunday as 0 and Saturday as 6, which is why Case 0 maps to Pazar
            ' and Monday starts at Case 1.
            Select Case amanagunn.Text
                Case 1
                    amanagunn.Text = "Pazartesi"
                Case 2
                    amanagunn.Text = "Salı"
                Case 3
                    amanagunn.Text = "Çarşamba"
                Case 4
                    amanagunn.Text = "Perşembe"
                Case 5
                    amanagunn.Text = "Cuma"
                Case 6
                    amanagunn.Text = "Cumartesi"
                Case 0
                    amanagunn.Text = "Pazar"
            End Select

            ' Runs only when the counter table has no row, typically on first start: one seed row
            ' is created so that later code always finds a current row here.
            If KAYIT_NOBindingSource.Count < 1 Then
                KAYIT_NOBindingSource.AddNew()
                KAYIT_NOBindingSource.Current(0) = "0"   'Kitap No alanına "0" değeri ataması yapıyoruz
                KAYIT_NOBindingSource.Current(1) = "0"   'Uye No alanına "0" değeri ataması yapıyoruz
                KAYIT_NOBindingSource.Current(2) = "0"   'Satis_No alanına "0" değeri ataması yapıyoruz
                KAYIT_NOBindingSource.Current(3) = "0"   'Iade_No alanına "0" değeri ataması yapıyoruz
                KAYIT_NOBindingSource.Current(4) = "1"   'Emanet_No alanına "1" değeri ataması yapıyoruz

                ' ValidateChildren and EndEdit commit the pending new row into the dataset before
                ' Update writes it to the database; skipping EndEdit would leave the row
                ' uncommitted and Update would have nothing to save.
                ValidateChildren()              'Degisiklik olup olmadığı tespit ediliyor.
                KAYIT_NOBindingSource.EndEdit() 'Degişiklik kontrolu yapılıyor.
                KAYIT_NOTableAdapter.Update(Me.DataDataSet.Kayit_No)    'Eğer değişiklik varsa kaydediliyor
            End If

            'Program dizinlerini oluşturalım
            On Error Resume Next '------- Eğer klasörler zaten varsa sorun çıkmasın.
            IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Resimler\Uyeler") 'Üyeler klasörü yaratıyoruz. 
            IO.Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\Resimler\Kitaplar")

            Me.Ozlu_SozlerTableAdapter.Fill(Me.DataDataSet.Ozlu_Sozler)
        Else
            ' vbCr splits the message into two lines.
            MsgBox("Programa ait dosyalar bulunamadığı için çalıştırılamadı." & vbCr & _
                   "Tekrar yüklenmesi halinde hata giderilebilir.", MsgBoxStyle.Critical)
            ' Application.Exit does not stop this method by itself, so the Exit Sub that follows
            ' keeps the rest of Load from running.
            Application.Exit() 'Program Tamamen Sonlandır
            Exit Sub
        End If
        ' Keeps the normal path from falling into the hata block below.
        Exit Sub
' Reached from any error before the Resume Next line, for example when the counter table cannot be
' filled or saved.
hata:
        MsgBox("Gerekli olan verilere ulaşılamadığı için program başlatılamadı." & vbCr & _
               "Tekrar yüklenmesi halinde hata giderilebilir.", MsgBoxStyle.Critical)
        Application.Exit() 'Program Tamamen Sonlandır
        Exit Sub
    End Sub


    Private Sub OkunmuşToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkunmuşToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        sokitap.MdiParent = Me
        sokitap.Show()
        sokitap.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Advances one quotation per tick and wraps to the first at the end: with 3 records and
    ''' position starting at 0, ticks show records 1, 2, 0, 1 and so on, so record 0 first appears
    ''' on the third tick.
    ''' </summary>
    Private Sub OzluSozTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OzluSozTimer.Tick
        On Error GoTo hata
        ' With an empty list, Position is -1 and Count - 1 is also -1, so this branch runs,
        ' Current is Nothing and reading Current(0) raises an error that goes to hata.
        If Ozlu_SozlerBindingSource.Position = Ozlu_SozlerBindingSource.Count - 1 Then 'Verilerin sonuna geldik mi kontrolü
            Ozlu_SozlerBindingSource.MoveFirst()
            omanaosoz.Text = Ozlu_SozlerBindingSource.Current(0) & " *** " & Ozlu_SozlerBindingSource.Current(1)
        Else
            Ozlu_SozlerBindingSource.MoveNext()
            omanaosoz.Text = Ozlu_SozlerBindingSource.Current(0) & " *** " & Ozlu_SozlerBindingSource.Current(1)
        End If
        Exit Sub
hata:
        ' Disabling the timer first makes the empty-list message appear once instead of on every
        ' tick.
        OzluSozTimer.Enabled = False
        omanaosoz.Text = ""
        Ozlu_SozlerTableAdapter.Dispose()
        MsgBox("Hiç bir özlü sözünüz yok. Eklemek için;" & vbCr & "Menünüzden, 'Dosya-Özlü Söz'kısmından yapabilirsiniz.", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub AyarlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AyarlarToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        ' Unlike the entry forms, this settings form is shown without being maximized.
        skayarlari.MdiParent = Me
        skayarlari.Show()
    End Sub

    Private Sub ÖzlüSözToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖzlüSözToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        ' Same form as omdosoz_Click opens; the two handlers must stay in step.
        sosoz.MdiParent = Me
        sosoz.Show()
    End Sub

    ''' <summary>
    ''' Ends the whole program directly; open child forms are not closed one by one first.
    ''' </summary>
    Private Sub ÇıkışToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÇıkışToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub TalepKayıtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TalepKayıtToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        stkayit.MdiParent = Me
        stkayit.Show()
    End Sub

    Private Sub EdinimToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdinimToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        sekayit.MdiParent = Me
        sekayit.Show()
    End Sub

    Private Sub TürToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TürToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        skturu.MdiParent = Me
        skturu.Show()
    End Sub

    Private Sub ÜyeKayıtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜyeKayıtToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        sukayit.MdiParent = Me
        sukayit.Show()
    End Sub

    Private Sub EmanetKayıtGirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmanetKayıtGirToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        semkayit.MdiParent = Me
        semkayit.Show()
        semkayit.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub omdosoz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles omdosoz.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        sosoz.MdiParent = Me
        sosoz.Show()
    End Sub

    ''' <summary>
    ''' Same target and behaviour as the new-book menu item, so changes to one usually belong in
    ''' both.
    ''' </summary>
    Private Sub omdykekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles omdykekle.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        skkayit.MdiParent = Me
        skkayit.Show()
        skkayit.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Same target and behaviour as the deposit-entry menu item.
    ''' </summary>
    Private Sub omdekayit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles omdekayit.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        semkayit.MdiParent = Me
        semkayit.Show()
        semkayit.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Same target and behaviour as the read-books menu item.
    ''' </summary>
    Private Sub omdokunan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles omdokunan.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        sokitap.MdiParent = Me
        sokitap.Show()
        sokitap.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Same target as the settings menu item, also left unmaximized.
    ''' </summary>
    Private Sub omdguvenlik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles omdguvenlik.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        skayarlari.MdiParent = Me
        skayarlari.Show()
    End Sub


    Private Sub ÜyelerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜyelerToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        srukayit.MdiParent = Me
        ' StartPosition is set before Show, since it is only applied when the form is first
        ' displayed.
        srukayit.StartPosition = FormStartPosition.CenterScreen
        srukayit.Show()
    End Sub

    Private Sub TaleplerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaleplerToolStripMenuItem.Click
        Dim kyForm As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        srtkayit.MdiParent = Me
        srtkayit.StartPosition = FormStartPosition.CenterScreen
        srtkayit.Show()
    End Sub
    ''' <summary>
    ''' Repeats Load's date code every 5 seconds so the labels change by themselves after midnight;
    ''' any edit to one copy must be made to the other.
    ''' </summary>
    Private Sub TarihTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TarihTimer.Tick
        amanagun.Text = Date.Today.Day
        amanaay.Text = Date.Today.Month
        amanayil.Text = Date.Today.Year
        amanagunn.Text = Date.Today.DayOfWeek

        Select Case amanaay.Text
            Case 1
                amanaay.Text = "Ocak"
            Case 2
                amanaay.Text = "Şubat"
            Case 3
                amanaay.Text = "Mart"
            Case 4
                amanaay.Text = "Nisan"
            Case 5
                amanaay.Text = "Mayıs"
            Case 6
                amanaay.Text = "Haziran"
            Case 7
                amanaay.Text = "Temmuz"
            Case 8
                amanaay.Text = "Ağustos"
            Case 9
                amanaay.Text = "Eylül"
            Case 10
                amanaay.Text = "Ekim"
            Case 11
                amanaay.Text = "Kasım"
            Case 12
                amanaay.Text = "Aralık"
        End Select
        Select Case amanagunn.Text
            Case 1
                amanagunn.Text = "Pazartesi"
            Case 2
                amanagunn.Text = "Salı"
            Case 3
                amanagunn.Text = "Çarşamba"
            Case 4
                amanagunn.Text = "Perşembe"
            Case 5
                amanagunn.Text = "Cuma"
            Case 6
                amanagunn.Text = "Cumartesi"
            Case 0
                amanagunn.Text = "Pazar"
        End Select
    End Sub

    Private Sub OkunanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkunanToolStripMenuItem.Click
        ' VB names are case-insensitive, so Kyform and the kyForm used in the loop are the same
        ' variable.
        Dim Kyform As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        srokitap.MdiParent = Me
        srokitap.StartPosition = FormStartPosition.CenterScreen
        srokitap.Show()
    End Sub

    Private Sub EmanetRaporToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmanetRaporToolStripMenuItem.Click
        Dim Kyform As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        sremkayit.MdiParent = Me
        sremkayit.StartPosition = FormStartPosition.CenterScreen
        sremkayit.Show()
    End Sub

    Private Sub KitapListesiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KitapListesiToolStripMenuItem.Click
        Dim Kyform As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        srkkayit.MdiParent = Me
        srkkayit.StartPosition = FormStartPosition.CenterScreen
        srkkayit.Show()
    End Sub

    Private Sub YardımToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YardımToolStripMenuItem.Click
        Dim Kyform As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        syardim.MdiParent = Me
        syardim.StartPosition = FormStartPosition.CenterScreen
        syardim.Show()
    End Sub

    ''' <summary>
    ''' Reopens the login dialog for a session change: it gets a blue background, the eykullaniciyim
    ''' control is disabled and shows a notice, and epunuttum is cleared before the dialog is shown
    ''' modally.
    ''' </summary>
    Private Sub DeğiştirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeğiştirToolStripMenuItem.Click
        sgiris.BackColor = Color.Blue
        sgiris.eykullaniciyim.Enabled = False
        sgiris.epunuttum.Text = ""
        sgiris.eykullaniciyim.Text = "OTURUMUNUZ DEĞİŞTİRİLYOR..."
        sgiris.ShowDialog()
        ' Disposed after closing for the same Mono reason given in Load.
        sgiris.Dispose()
    End Sub

    Private Sub SilinenKayıtlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SilinenKayıtlarToolStripMenuItem.Click
        Dim Kyform As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        ' Like the other report forms, this one is centred before being shown.
        sskayit.MdiParent = Me
        sskayit.StartPosition = FormStartPosition.CenterScreen
        sskayit.Show()
    End Sub

    Private Sub omdtalepler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles omdtalepler.Click
        Dim Kyform As Form
        For Each kyForm In Me.MdiChildren
            kyForm.Close()
        Next
        ' Same form as the request-entry menu item, but this handler also sets CenterScreen, so
        ' the two entry points can place it differently.
        stkayit.MdiParent = Me
        stkayit.StartPosition = FormStartPosition.CenterScreen
        stkayit.Show()
    End Sub
End Class
