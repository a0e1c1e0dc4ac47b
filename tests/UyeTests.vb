Imports Logon.Tests.Ekran
Imports Logon.Tests.GirisTests
Imports Logon.Tests.EmanetTests

''' <summary>Members (sukayit), requests (stkayit), quotes (sosoz), the main window and help (syardim).</summary>
Public Class UyeTests

    Private Shared Function Uyeler() As DataTable
        ' Rows are ordered by member number, so the assertions can compare them in saving order,
        ' joined with "|".
        Return Veri("SELECT UYE_NO, ADI_SOYADI, EPOSTA, KAYDEDEN, DEGISTIREN FROM Uye_Kayit ORDER BY UYE_NO")
    End Function

    <Fact>
    Public Sub UyeKaydedilirNumaralanirVeKurallaraUyar()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.ÜyeKayıtToolStripMenuItem)
                           UyeKaydet("ALİ VELİ", "ali@ornek.example")
                           UyeKaydet("AYŞE FATMA")
                           ' The main window's status text counts the saved members right away.
                           Assert.Equal("Üye Sayısı : 2", Formlar.skutuphanem.amanadurum.Text)
                           Dim u = Formlar.sukayit
                           Ekran.Tikla(u.dykayit)
                           u.kasoyadi.Text = "CAN"
                           ' A digit typed into the name box is refused with a message, and the
                           ' box is emptied.
                           Ekran.Olay(u.kasoyadi, "OnKeyPress", New KeyPressEventArgs("5"c))
                           Assert.Equal("Rakam değeri girilemez.", ekran.SonMesaj)
                           Assert.Equal("", u.kasoyadi.Text)
                           u.keposta.Text = "can-ornek"
                           ' The e-mail check runs when the box loses focus. "can-ornek" has no @
                           ' and is refused.
                           Ekran.Olay(u.keposta, "OnLostFocus", EventArgs.Empty)
                           Assert.Equal("E-posta adresiniz geçersiz.", ekran.SonMesaj)
                           u.kasoyadi.Text = "CAN"
                           u.kadresi.Text = ""
                           Ekran.Tikla(u.dkaydet)
                           ' An empty address blocks the save, so no third member is stored.
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                       End Sub)
        ' Numbers 1 and 2 are given in saving order. The second member, saved without an e-mail,
        ' has an empty string there. The logged-in user is recorded as the one who saved each
        ' member.
        Assert.Equal({"1|ALİ VELİ|ali@ornek.example|KUTUPHANECI", "2|AYŞE FATMA||KUTUPHANECI"}, Uyeler().Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Take(4))))
        ' Kayit_No keeps the last member number issued, as text.
        Assert.Equal("2", Veri("SELECT UYE_NO FROM Kayit_No").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UyeDuzenlenirEpostaDenenirVeSilinir()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.ÜyeKayıtToolStripMenuItem)
                           UyeKaydet("ALİ VELİ")
                           UyeKaydet("AYŞE FATMA")
                           Dim u = Formlar.sukayit
                           Ekran.CiftTikla(u.Uye_KayitDataGridView, 0)
                           u.keposta.Text = "ali@ornek.example"
                           Ekran.Tikla(u.dduzenle)
                           Ekran.Tikla(u.mstdetay)
                           ' The detail screen shows the user who saved the record, followed by
                           ' today's short date.
                           Assert.StartsWith("KUTUPHANECI " & Date.Today.ToShortDateString(), Formlar.sdetay.eddkayit.Text)
                           u.Uye_KayitDataGridView.CurrentCell = u.Uye_KayitDataGridView.Rows(1).Cells(0)
                           Ekran.Tikla(u.depgonder)
                           ' With no e-mail on the selected member, sending is refused with a
                           ' message.
                           Assert.Equal("Seçilen Üye'ye ait bir e-posta bulunmamaktadır.", ekran.SonMesaj)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(u.dsil)
                           ' The confirmation names the member and breaks the line with vbCr.
                           Assert.Equal("AYŞE FATMA üye girişi silinecektir." & vbCr & "Onaylıyor musunuz?", ekran.SonMesaj)
                       End Sub)
        ' The deleted member is gone. The edited member now has the user in the last column as
        ' well, set by the edit.
        Assert.Equal({"1|ALİ VELİ|ali@ornek.example|KUTUPHANECI|KUTUPHANECI"}, Uyeler().Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Sub

    Private Shared Sub TalepKaydet(ByVal ad As String, ByVal fiyat As String)
        Dim t = Formlar.stkayit
        t.kkadi.Text = ad
        t.kkyazari.Text = "ORHAN PAMUK"
        t.kyayinevi.Text = "YKY"
        t.kfiyati.Text = fiyat
        ' Losing focus turns the typed price into the stored form. For example, "12,5" is later
        ' read back as the current culture's currency text for 12.5.
        Ekran.Olay(t.kfiyati, "OnLostFocus", EventArgs.Empty)
        ' Index 2 of the month list gives "03". Index 1 of the year list gives next year, as the
        ' grid check below shows.
        t.akaylar.SelectedIndex = 2
        t.akyillar.SelectedIndex = 1
        Ekran.Tikla(t.dkaydet)
    End Sub

    <Fact>
    Public Sub TalepKaydedilirKarsilananMaviGorunurVeSilinir()
        Dim yil = CStr(Date.Today.Year + 1)
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.omdtalepler)
                           TalepKaydet("KAR", "12,5")
                           TalepKaydet("BENİM ADIM KIRMIZI", "20")
                           TalepKaydet("KAR", "30")
                           ' A second request for the same title is refused even with a different
                           ' price.
                           Assert.Equal("Daha önceden bu talep alınmış.", ekran.SonMesaj)
                           Formlar.stkayit.kkadi.Text = ""
                           Ekran.Tikla(Formlar.stkayit.dkaydet)
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                           Dim t = Formlar.stkayit
                           Ekran.CiftTikla(t.Talep_KayitDataGridView, 0)
                           t.oktkarsilandi.Checked = True
                           Ekran.Tikla(t.dduzenle)
                           Ekran.CiftTikla(t.Talep_KayitDataGridView, 0)
                           ' Reopening the request shows the met box still checked, so the flag
                           ' was saved.
                           Assert.True(t.oktkarsilandi.Checked)
                           Ekran.Tikla(t.dduzenle)
                           TalepKaydet("SİNEKLİ BAKKAL", "5")
                           ' Column 6 shows each request's period as month/year, and every request
                           ' was given the same indexes.
                           Assert.Equal({"03/" & yil, "03/" & yil, "03/" & yil}, t.Talep_KayitDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(6).FormattedValue))
                           ' Only the met request, which is the first row, is painted Azure.
                           Assert.Equal({True, False, False}, t.Talep_KayitDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) Gorunum(r.Cells(0)).BackColor = Drawing.Color.Azure))
                           t.Talep_KayitDataGridView.CurrentCell = t.Talep_KayitDataGridView.Rows(0).Cells(0)
                           Ekran.Tikla(t.mstdetay)
                           Assert.StartsWith("KUTUPHANECI " & Date.Today.ToShortDateString(), Formlar.sdetay.eddkayit.Text)
                           t.Talep_KayitDataGridView.CurrentCell = t.Talep_KayitDataGridView.Rows(1).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(t.dsil)
                           Ekran.Tikla(Formlar.skutuphanem.TalepKayıtToolStripMenuItem)
                           ' The colour is set again when the screen is reopened from the menu,
                           ' not only right after an edit.
                           Assert.Equal(Drawing.Color.Azure, Formlar.stkayit.Talep_KayitDataGridView.Rows(0).DefaultCellStyle.BackColor)
                       End Sub)
        Dim satir = Veri("SELECT * FROM Talep_Kayit").Rows(0)
        ' The price is stored as currency text formatted in the current culture, so this
        ' expectation uses the same formatting.
        Assert.Equal({"KAR", "ORHAN PAMUK", "YKY", String.Format("{0:c}", 12.5), "03", yil, "KUTUPHANECI"}, satir.ItemArray.Take(7).Select(Function(x) CStr(x)))
        Assert.Equal("TK", satir("TALEP_KARSILANDI"))
        ' Deleting a request writes its screen and title to Silinen_Kayitlar.
        Assert.Equal({"TALEP KAYIT", "BENİM ADIM KIRMIZI"}, Veri("SELECT KAYIT_YERI, KITABIN_ADI FROM Silinen_Kayitlar").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub OzluSozlerEklenirGezilirVeAnaPenceredeDoner()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Dim ana = Formlar.skutuphanem
                           Ekran.Olay(ana.OzluSozTimer, "OnTick", EventArgs.Empty)
                           ' A timer tick with no quotes shows a message, and the timer stops
                           ' itself.
                           Assert.StartsWith("Hiç bir özlü sözünüz yok.", ekran.SonMesaj)
                           Assert.False(ana.OzluSozTimer.Enabled)
                           Ekran.Tikla(ana.omdosoz)
                           Dim s = Formlar.sosoz
                           For Each soz In {"BİLGİ GÜÇTÜR", "ACELE İŞE ŞEYTAN KARIŞIR", "DAMLAYA DAMLAYA GÖL OLUR"}
                               s.kososunuz.Text = soz
                               s.kssahibi.Text = "ATASÖZÜ"
                               Ekran.Tikla(s.dkaydet)
                           Next
                           s.kososunuz.Text = "BİLGİ GÜÇTÜR"
                           Ekran.Tikla(s.dkaydet)
                           Assert.Equal("Bu özlü sözünüz zaten var.", ekran.SonMesaj)
                           ' A quote or an edit that data.mdb refuses shows the error's own text, and is not sent again by the next save.
                           Reddet("INSERT", "Ozlu_Sozler", "SOZ")
                           Reddet("UPDATE", "Ozlu_Sozler", "SOZUN_SAHIBI")
                           s.kososunuz.Text = "RED"
                           Ekran.Tikla(s.dkaydet)
                           ' The save shows the refusal's own text.
                           Assert.Contains("reddedildi", ekran.SonMesaj)
                           Ekran.Tikla(s.dbosoz)
                           Assert.Equal("ACELE İŞE ŞEYTAN KARIŞIR", s.kososunuz.Text)
                           s.kssahibi.Text = "RED"
                           Ekran.Tikla(s.dduzenle)
                           Assert.Contains("reddedildi", ekran.SonMesaj)
                           Ekran.Tikla(s.dbssoz)
                           Ekran.Tikla(s.dbosoz)
                           ' After the failed edit, moving away and back shows the stored owner.
                           ' The rejected value was not kept.
                           Assert.Equal("ATASÖZÜ", s.kssahibi.Text)
                           s.kssahibi.Text = "ESKİLER"
                           Ekran.Tikla(s.dduzenle)
                           Ekran.Tikla(s.dbssoz)
                           ekran.Cevap(MsgBoxResult.Yes)
                           ' The quote shown after dbssoz is deleted once the queued Yes confirms
                           ' it. This leaves two quotes.
                           Ekran.Tikla(s.dsil)
                           Ekran.Tikla(s.dkapat)
                           ' Closing the quote screen starts the main window's timer again.
                           Assert.True(ana.OzluSozTimer.Enabled)
                           Dim gorulen As New List(Of String)
                           For i = 1 To 3
                               Ekran.Olay(ana.OzluSozTimer, "OnTick", EventArgs.Empty)
                               gorulen.Add(ana.omanaosoz.Text)
                           Next
                           Assert.Equal({"ACELE İŞE ŞEYTAN KARIŞIR *** ESKİLER", "BİLGİ GÜÇTÜR *** ATASÖZÜ"}, gorulen.Take(2).OrderBy(Function(x) x))
                           ' Each tick shows the next quote as "quote *** owner". With two quotes
                           ' left, the third tick wraps around to the first.
                           Assert.Equal(gorulen(0), gorulen(2))
                       End Sub)
        ' Two quotes remain in the table, and the rejected text "RED" was never stored.
        Assert.Equal(2, Veri("SELECT * FROM Ozlu_Sozler").Rows.Count)
    End Sub

    <Fact>
    Public Sub AnaPencereEkranlariTekTekAcarVeTarihiYazar()
        Dim aylar = {"Ocak", "Şubat", "Mart", "Nisan", "Mayıs", "Haziran", "Temmuz", "Ağustos", "Eylül", "Ekim", "Kasım", "Aralık"}
        ' The day names start on Sunday because DayOfWeek counts Sunday as 0.
        Dim gunler = {"Pazar", "Pazartesi", "Salı", "Çarşamba", "Perşembe", "Cuma", "Cumartesi"}
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Dim ana = Formlar.skutuphanem
                           Assert.Equal({CStr(Date.Today.Day), aylar(Date.Today.Month - 1), CStr(Date.Today.Year), gunler(Date.Today.DayOfWeek)},
                                        {ana.amanagun.Text, ana.amanaay.Text, ana.amanayil.Text, ana.amanagunn.Text})
                           Dim ogeler As New Dictionary(Of ToolStripItem, String) From {
                               {ana.YeniKitapGirişToolStripMenuItem, "skkayit"}, {ana.omdekayit, "semkayit"}, {ana.OkunmuşToolStripMenuItem, "sokitap"},
                               {ana.ÖzlüSözToolStripMenuItem, "sosoz"}, {ana.EdinimToolStripMenuItem, "sekayit"}, {ana.TürToolStripMenuItem, "skturu"},
                               {ana.TalepKayıtToolStripMenuItem, "stkayit"}, {ana.ÜyeKayıtToolStripMenuItem, "sukayit"}, {ana.omdguvenlik, "skayarlari"},
                               {ana.SilinenKayıtlarToolStripMenuItem, "sskayit"}, {ana.YardımToolStripMenuItem, "syardim"}}
                           For Each oge In ogeler
                               Ekran.Tikla(oge.Key)
                               ' After each click, exactly one undisposed MDI child is open.
                               ' Opening one screen closes the one before it.
                               Assert.Equal({oge.Value}, ana.MdiChildren.Where(Function(f) Not f.IsDisposed).Select(Function(f) f.Name))
                           Next
                           Dim yardim = Formlar.syardim
                           ' Find searches the whole tree for the node key, and selecting that
                           ' node shows its help text.
                           yardim.ayardim.SelectedNode = yardim.ayardim.Nodes.Find("kdg", True)(0)
                           Assert.StartsWith("Emanet kayıt formunda kırmızı renkte görünen kayıtlar", yardim.eyardim.Text)
                       End Sub)
    End Sub
End Class
