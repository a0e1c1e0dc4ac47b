Imports Logon.Tests.Ekran
Imports Logon.Tests.GirisTests

''' <summary>Book genres (skturu), acquisition types (sekayit) and the book record (skkayit).</summary>
Public Class KitapTests

    ''' <summary>
    ''' Sets the genre box on skturu and clicks its save button, so skturu must already be open from
    ''' the menu. The caller reads the outcome from ekran.SonMesaj, or from the count shown in the
    ''' main window's amanadurum label.
    ''' </summary>
    Private Shared Sub TurEkle(ByVal tur As String)
        Formlar.skturu.kkturu.Text = tur
        Ekran.Tikla(Formlar.skturu.dkaydet)
    End Sub

    <Fact>
    Public Sub KitapTuruKaydedilirSayilirVeSilinir()
        ' Genre names are stored upper-cased, as the final query shows for "ŞİİR". That is why
        ' "ROMAN" is refused as a repeat of "roman". The empty name is refused too, so the table
        ' still holds two rows before the refused insert is tried.
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.TürToolStripMenuItem)
                           TurEkle("roman")
                           TurEkle("şiir")
                           Assert.Equal("Kitap Türü Sayısı : 2", Formlar.skutuphanem.amanadurum.Text)
                           TurEkle("ROMAN")
                           Assert.Equal("Daha önceden bu kayıt girilmiş.", ekran.SonMesaj)
                           TurEkle("")
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                           Assert.Equal(2, Veri("SELECT * FROM Tur_Kayit").Rows.Count)
                           ' A genre that data.mdb refuses shows the error's own text, and the next save does not send it again.
                           Reddet("INSERT", "Tur_Kayit", "TURU")
                           ' With the insert refused, "RED" is never stored, and the message
                           ' carries the error's text containing "reddedildi" instead of the usual
                           ' success text.
                           TurEkle("RED")
                           Assert.Contains("reddedildi", ekran.SonMesaj)
                           TurEkle("ÖYKÜ")
                           Assert.Equal("Kitap türü kaydedildi.", ekran.SonMesaj)
                           Dim tablo = Formlar.skturu.Tur_KayitDataGridView
                           ' Selecting row 0 picks "ROMAN", the first genre saved. The Yes answer
                           ' is queued before SİL is clicked so that the confirmation box, whose
                           ' text is checked afterwards, receives it.
                           tablo.CurrentCell = tablo.Rows(0).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(Formlar.skturu.dsil)
                           Assert.Equal("ROMAN kitap türü silinecektir." & vbCr & "Onaylıyor musunuz?", ekran.SonMesaj)
                       End Sub)
        ' After the delete, "ŞİİR" and "ÖYKÜ" are left in insertion order: "ROMAN" was deleted and
        ' "RED" was never written.
        Assert.Equal({"ŞİİR", "ÖYKÜ"}, Veri("SELECT TURU FROM Tur_Kayit ORDER BY rowid").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub EdinimTuruKaydedilirVeSilinir()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.EdinimToolStripMenuItem)
                           Dim edinim = Formlar.sekayit
                           ' "BAĞIŞ" repeats "bağış" once upper-cased, so the third save ends with
                           ' the duplicate message and the count stays at 2.
                           For Each ad In {"satın alma", "bağış", "BAĞIŞ"}
                               edinim.keturu.Text = ad
                               Ekran.Tikla(edinim.dkaydet)
                           Next
                           Assert.Equal("Daha önceden bu kayıt girilmiş.", ekran.SonMesaj)
                           Assert.Equal("Edinim Türü Sayısı : 2", Formlar.skutuphanem.amanadurum.Text)
                           Reddet("INSERT", "Edinim_Kayit", "EDINIM")
                           ' "RED" is refused and "HİBE" then succeeds. That puts the refusal
                           ' message second from last, behind the success message.
                           For Each ad In {"RED", "HİBE"}
                               edinim.keturu.Text = ad
                               Ekran.Tikla(edinim.dkaydet)
                           Next
                           Assert.Contains("reddedildi", ekran.Mesajlar(ekran.Mesajlar.Count - 2))
                           Assert.Equal("Edinim türü kaydedildi.", ekran.SonMesaj)
                           ' Row 1 is "BAĞIŞ", the second type stored. Deleting it with a queued
                           ' Yes leaves "SATIN ALMA" and "HİBE".
                           edinim.Edinim_KayitDataGridView.CurrentCell = edinim.Edinim_KayitDataGridView.Rows(1).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(edinim.dsil)
                       End Sub)
        Assert.Equal({"SATIN ALMA", "HİBE"}, Veri("SELECT EDINIM FROM Edinim_Kayit ORDER BY rowid").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    ''' <summary>Opens the book screen with the genres and acquisition types a book needs.</summary>
    Friend Shared Sub KitapEkraniniAc(ByVal ekran As Ekran)
        ' Needs the main window from AnaPencere. Genres go in as ROMAN then ŞİİR, and acquisition
        ' types as SATIN ALMA then BAĞIŞ. KitapKaydet relies on that order: genre index 0 is
        ' ROMAN, index 1 is ŞİİR, and acquisition index 1 is BAĞIŞ, as the checks on TURU and
        ' EDINIM show.
        Ekran.Tikla(Formlar.skutuphanem.TürToolStripMenuItem)
        TurEkle("ROMAN")
        TurEkle("ŞİİR")
        Ekran.Tikla(Formlar.skutuphanem.EdinimToolStripMenuItem)
        For Each ad In {"SATIN ALMA", "BAĞIŞ"}
            Formlar.sekayit.keturu.Text = ad
            Ekran.Tikla(Formlar.sekayit.dkaydet)
        Next
        Ekran.Tikla(Formlar.skutuphanem.omdykekle)
    End Sub

    ''' <summary>Records a book through "YENİ KAYIT", "Barkod Al" and "KAYDET".</summary>
    Friend Shared Sub KitapKaydet(ByVal ad As String, Optional ByVal cilt As String = "01", Optional ByVal tur As Integer = 0, Optional ByVal resimle As Ekran = Nothing)
        ' Clicks YENİ KAYIT first so the form is in new-record state, then fills the fields. With
        ' resimle, the photo answer is queued before drekle so that the image picker receives it.
        ' Checking kntobal makes the form fill in an automatic barcode. The two volume fields are
        ' stored joined, so the defaults "01" and "02" become "01/02" in C_SAYISI.
        Dim k = Formlar.skkayit
        Ekran.Tikla(k.dykayit)
        If resimle IsNot Nothing Then
            resimle.Cevap(ResimTests.Fotograf())
            Ekran.Tikla(k.drekle)
        End If
        k.kntobal.Checked = True
        k.kkadi.Text = ad
        k.kkyazari.Text = "VİCTOR HUGO"
        k.akturu.SelectedIndex = tur
        k.akedinim.SelectedIndex = 1
        k.kbyili.Text = "1998"
        k.kbsayisi.Text = "3"
        k.kcsayisi.Text = cilt
        k.kcsayisi2.Text = "02"
        k.kssayisi.Text = "420"
        Ekran.Tikla(k.dkaydet)
    End Sub

    ''' <summary>
    ''' Ordered by ID, so row 0 is always the book recorded first.
    ''' </summary>
    Private Shared Function Kitaplar() As DataTable
        Return Veri("SELECT ID, BARKOD_NO, KITABIN_ADI, TURU, EDINIM, C_SAYISI, EMANET, KAYDEDEN, K_ZAMANI, DEGISTIREN, D_ZAMANI FROM Kitap_Kayit ORDER BY ID")
    End Function

    <Fact>
    Public Sub KitapNumaraVeBarkodlaKaydedilir()
        ' The automatic barcode is "90", then today's day, month and two-digit year, then a
        ' five-digit counter. The first book ends in "00001" and the second in "00002".
        Dim tarih = "90" & Date.Today.ToString("ddMMyy")
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapEkraniniAc(ekran)
                           Assert.Equal("Kitap Sayısı : 0", Formlar.skutuphanem.amanadurum.Text)
                           Ekran.Tikla(Formlar.skkayit.dykayit)
                           ' Before any book exists, YENİ KAYIT proposes record number 1. Checking
                           ' kntobal already shows the barcode that the first save will use.
                           Assert.Equal("1", Formlar.skkayit.kkno.Text)
                           Formlar.skkayit.kntobal.Checked = True
                           Assert.Equal(tarih & "00001", Formlar.skkayit.kbno.Text)
                           Formlar.skkayit.kntobal.Checked = False
                           ' Genre index 1 selects ŞİİR, and the confirmation names the record
                           ' number '1'. KitapKaydet re-checks kntobal itself, so the earlier
                           ' uncheck has no effect on the barcode.
                           KitapKaydet("SEFİLLER", "01", 1)
                           Assert.Contains("'1' Kayıt Numarasıyla", ekran.SonMesaj)
                           KitapKaydet("ÇALIKUŞU")
                           Assert.Equal("Kitap Sayısı : 2", Formlar.skutuphanem.amanadurum.Text)
                       End Sub)
        Dim k = Kitaplar()
        Assert.Equal(2, k.Rows.Count)
        Assert.Equal({1L, 2L}, k.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("ID"))))
        Assert.Equal({tarih & "00001", tarih & "00002"}, k.Rows.Cast(Of DataRow).Select(Function(r) r("BARKOD_NO")))
        Assert.Equal({"ŞİİR", "ROMAN"}, k.Rows.Cast(Of DataRow).Select(Function(r) r("TURU")))
        Assert.Equal("BAĞIŞ", k.Rows(0)("EDINIM"))
        Assert.Equal("01/02", k.Rows(0)("C_SAYISI"))
        Assert.Equal("HAYIR", k.Rows(0)("EMANET"))
        Assert.Equal("KUTUPHANECI", k.Rows(0)("KAYDEDEN"))
        ' K_ZAMANI begins with today's short date in the current culture's format, followed by
        ' more text.
        Assert.StartsWith(Date.Today.ToShortDateString(), CStr(k.Rows(0)("K_ZAMANI")))
        ' Kayit_No and Oto_Bar_No hold the last record number and barcode counter used, both as
        ' text, after the two saves.
        Assert.Equal("2", Veri("SELECT KITAP_NO FROM Kayit_No").Rows(0)(0))
        Assert.Equal("00002", Veri("SELECT OTO_BAR_NO FROM Oto_Bar_No").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AyniKitapEksikBilgiVeYetkisizKayitReddedilir()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI", "OKUYUCU1")
                           KitapEkraniniAc(ekran)
                           KitapKaydet("SEFİLLER")
                           ' The queued No answers the "already in your library" prompt, so the
                           ' second SEFİLLER with the same volume "01" is not stored.
                           ekran.Cevap(MsgBoxResult.No)
                           KitapKaydet("SEFİLLER")
                           Assert.Equal("Bu kitap zaten kütüphanenizde var." & vbCr & "Devam etmek istiyor musunuz?", ekran.SonMesaj)
                           ' Same name with volume "02": the final query shows it stored as a
                           ' second row, "02/02".
                           KitapKaydet("SEFİLLER", "02")
                           KitapKaydet("")
                           Assert.Equal("Kitaba ait bilgileri eksik girdiniz.", ekran.SonMesaj)
                           ' Clearing kyetki, which held "AY", makes the next save refuse with the
                           ' YÖNETİCİ-right message. The right is read from the main window at
                           ' save time, not at login.
                           Formlar.skutuphanem.kyetki = ""
                           KitapKaydet("ÇALIKUŞU")
                           Assert.StartsWith("Kayıt yapabilmek için 'YÖNETİCİ' yetkinizin olması gerek.", ekran.SonMesaj)
                       End Sub)
        Assert.Equal({"01/02", "02/02"}, Kitaplar().Rows.Cast(Of DataRow).Select(Function(r) r("C_SAYISI")))
    End Sub

    <Fact>
    Public Sub KitapDuzenlenirVeDetayiGorulur()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI", "OKUYUCU1")
                           KitapEkraniniAc(ekran)
                           KitapKaydet("SEFİLLER")
                           KitapKaydet("ÇALIKUŞU")
                           Dim k = Formlar.skkayit
                           ' Double-clicking row 1 loads ÇALIKUŞU into the form. DÜZENLE then
                           ' saves the new name into that same row, leaving row 0 untouched.
                           Ekran.CiftTikla(k.Kitap_KayitDataGridView, 1)
                           Assert.Equal("ÇALIKUŞU", k.kkadi.Text)
                           k.kkadi.Text = "YAPRAK DÖKÜMÜ"
                           Ekran.Tikla(k.dduzenle)
                           Ekran.Tikla(k.mstdetay)
                           ' Both the creator line and the last-change line on sdetay start with
                           ' the user name followed by today's date.
                           Assert.StartsWith("KUTUPHANECI " & Date.Today.ToShortDateString(), Formlar.sdetay.ekkadi.Text)
                           Assert.StartsWith("KUTUPHANECI " & Date.Today.ToShortDateString(), Formlar.sdetay.eddkayit.Text)
                       End Sub)
        Dim satir = Kitaplar().Rows(1)
        Assert.Equal("YAPRAK DÖKÜMÜ", satir("KITABIN_ADI"))
        Assert.Equal("KUTUPHANECI", satir("DEGISTIREN"))
        Assert.Equal("SEFİLLER", Kitaplar().Rows(0)("KITABIN_ADI"))
    End Sub

    <Fact>
    Public Sub KitapSilinirVeKaydiTutulur()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapEkraniniAc(ekran)
                           ' SİL on the empty list deletes and logs nothing.
                           Ekran.Tikla(Formlar.skkayit.dsil)
                           KitapKaydet("SEFİLLER")
                           KitapKaydet("ÇALIKUŞU")
                           Dim k = Formlar.skkayit
                           ' Row 0 is SEFİLLER. Yes is queued before SİL so that the confirmation
                           ' is accepted.
                           k.Kitap_KayitDataGridView.CurrentCell = k.Kitap_KayitDataGridView.Rows(0).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(k.dsil)
                           Assert.Equal("'SEFİLLER' girişi silinecektir," & vbCr & "Onaylıyor musunuz?", ekran.SonMesaj)
                       End Sub)
        Assert.Equal({"ÇALIKUŞU"}, Kitaplar().Rows.Cast(Of DataRow).Select(Function(r) r("KITABIN_ADI")))
        ' The delete leaves one row in Silinen_Kayitlar. Its first five columns are "1", the kind
        ' "KİTAP KAYIT", the title, the author and the user who deleted it.
        Dim log = Veri("SELECT * FROM Silinen_Kayitlar").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"1", "KİTAP KAYIT", "SEFİLLER", "VİCTOR HUGO", "KUTUPHANECI"}, log.ItemArray.Take(5).Select(Function(x) CStr(x)))
        ' After this one delete, whose log row carries "1", the SILINEN counter in Kayit_No reads
        ' "2".
        Assert.Equal("2", Veri("SELECT SILINEN FROM Kayit_No").Rows(0)(0))
    End Sub
End Class
