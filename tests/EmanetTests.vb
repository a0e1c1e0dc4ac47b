Imports Logon.Tests.Ekran
Imports Logon.Tests.GirisTests
Imports Logon.Tests.KitapTests

''' <summary>Loans (semkayit with its book picker sarama1) and books read (sokitap with sarama).</summary>
Public Class EmanetTests

    ''' <summary>Records a member through sukayit's "YENİ KAYIT", "Resim Ekle" when a photo is wanted, and "KAYDET".</summary>
    Friend Shared Sub UyeKaydet(ByVal ad As String, Optional ByVal eposta As String = "", Optional ByVal resimle As Ekran = Nothing)
        ' The screen must already be open, as KitapVeUyeler does by clicking the member menu item
        ' first; Formlar gives this test thread's own default instances, so every test starts with
        ' a new sukayit.
        Dim u = Formlar.sukayit
        Ekran.Tikla(u.dykayit)
        ' The photo answer is queued before drekle is clicked, because the dialog that click opens
        ' holds Tikla until the box-answering timer takes an answer from the queue.
        If resimle IsNot Nothing Then
            resimle.Cevap(ResimTests.Fotograf())
            Ekran.Tikla(u.drekle)
        End If
        u.kasoyadi.Text = ad
        u.kadresi.Text = "ATATÜRK CAD. 5"
        u.keposta.Text = eposta
        ' eposta defaults to empty, so members are saved without an e-mail unless one is passed.
        Ekran.Tikla(u.dkaydet)
    End Sub

    ''' <summary>Two books and two members, each through its own screen.</summary>
    Friend Shared Sub KitapVeUyeler(ByVal ekran As Ekran)
        ' Books are saved in this order, so SEFİLLER gets ID 1 and ÇALIKUŞU ID 2; the tests below
        ' rely on this through EmanetteMi(1), EmanetteMi(2) and the KLKNO value "2".
        KitapEkraniniAc(ekran)
        KitapKaydet("SEFİLLER")
        KitapKaydet("ÇALIKUŞU")
        Ekran.Tikla(Formlar.skutuphanem.ÜyeKayıtToolStripMenuItem)
        ' Each member's first name is a unique start ("ALİ", "AYŞE"), which KitapVer and
        ' OkunanKaydet later type to pick the member.
        UyeKaydet("ALİ VELİ")
        UyeKaydet("AYŞE FATMA")
    End Sub

    ''' <summary>Lends a book picked in sarama1 to a member picked from the narrowed list.</summary>
    Private Shared Sub KitapVer(ByVal ekran As Ekran, ByVal arama As String, ByVal uye As String, ByVal teslim As Date)
        Dim em = Formlar.semkayit
        ' Index 1 is the lending mode, which stores EMANET "VER". KitapAl uses index 0, which
        ' stores "AL".
        em.akesekli.SelectedIndex = 1
        ' sarama1 is shown without a dialog, so Tikla returns at once and its fields can be set
        ' directly. sarama in OkunanKaydet needs Acilinca instead.
        Ekran.Tikla(em.dkcagir)
        ' Setting the text filters akkadi as it changes. In the test below, "ÇALI" leaves one
        ' item, so dtamam takes that book.
        Formlar.sarama1.kkadi.Text = arama
        Ekran.Tikla(Formlar.sarama1.dtamam)
        Ekran.Tikla(Formlar.sarama1.dkapat)
        ' Only the start of the name is typed, yet the saved row holds the full "AYŞE FATMA". A
        ' prefix that matches one member is therefore enough.
        em.kasoyadi.Text = uye
        ' A start date 20 days back stays before every due date these tests pass (-2 to +5 days).
        ' A start date after the due date is refused, as the next test shows.
        em.tatarihi.Value = Date.Today.AddDays(-20)
        em.tttarihi.Value = teslim
        ' Tikla raises OnClick directly, and OnClick does not check Enabled. This assertion is
        ' what shows the screen would take the click.
        Assert.True(em.dkaydet.Enabled)
        Ekran.Tikla(em.dkaydet)
    End Sub

    ''' <summary>Two books and two members, then on the loan screen SEFİLLER lent to ALİ VELİ until sefTeslim and ÇALIKUŞU to AYŞE FATMA for four days.</summary>
    Private Shared Sub IkiKitapVer(ByVal ekran As Ekran, ByVal sefTeslim As Date)
        ' The order fixes the grid rows and IDs: SEFİLLER is row 0 and Emanet ID 1, and ÇALIKUŞU
        ' is row 1. sefTeslim lets a test make the first loan overdue.
        KitapVeUyeler(ekran)
        Ekran.Tikla(Formlar.skutuphanem.omdekayit)
        KitapVer(ekran, "SEF", "ALİ", sefTeslim)
        KitapVer(ekran, "ÇALI", "AYŞE", Date.Today.AddDays(4))
    End Sub

    Private Shared Function Emanetler() As DataTable
        ' The column order matters, because some tests read fields by position (1 is EMANET, 4 is
        ' C_SAYISI).
        Return Veri("SELECT ID, EMANET, ADI_SOYADI, KITABIN_ADI, C_SAYISI, SONUC, KAYDEDEN, KLKNO FROM Emanet_Kayit ORDER BY ID")
    End Function

    Private Shared Function EmanetteMi(ByVal id As Integer) As String
        ' Rows(0) fails if no book has that ID. The tests expect "EVET" while the book is lent and
        ' "HAYIR" otherwise.
        Return CStr(Veri("SELECT EMANET FROM Kitap_Kayit WHERE ID = " & id).Rows(0)(0))
    End Function

    <Fact>
    Public Sub KitapVerilirVeSarama1ArtikSunmaz()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapVeUyeler(ekran)
                           Ekran.Tikla(Formlar.skutuphanem.omdekayit)
                           Ekran.Tikla(Formlar.semkayit.dkcagir)
                           ' Before any loan, both saved books are offered.
                           Assert.Equal(2, Formlar.sarama1.akkadi.Items.Count)
                           Formlar.sarama1.kkadi.Text = "ÇALI"
                           Assert.Equal(1, Formlar.sarama1.akkadi.Items.Count)
                           ' A search holding "[" must leave the list empty. Any exception from
                           ' the filter would fail the test through Calistir.
                           Formlar.sarama1.kkadi.Text = "["
                           Assert.Equal(0, Formlar.sarama1.akkadi.Items.Count)
                           Ekran.Tikla(Formlar.sarama1.dkapat)
                           KitapVer(ekran, "ÇALI", "AYŞE", Date.Today.AddDays(5))
                           ' The program's messages split their lines with vbCr, so expected texts
                           ' join their parts with vbCr.
                           Assert.Equal("ÇALIKUŞU kitabınız" & vbCr & "AYŞE FATMA üyesine kaydedildi.", ekran.SonMesaj)
                           Ekran.Tikla(Formlar.semkayit.dkcagir)
                           ' After ÇALIKUŞU is lent, sarama1 offers only SEFİLLER. Books on loan
                           ' are left out of the picker.
                           Assert.Equal({"SEFİLLER"}, Formlar.sarama1.akkadi.Items.Cast(Of DataRowView).Select(Function(r) r("KITABIN_ADI")))
                       End Sub)
        Dim satir = Emanetler().Rows.Cast(Of DataRow).Single()
        ' ID 1, the lending mode "VER", the full member name, the title, C_SAYISI as stored, an
        ' empty SONUC, the logged-in user as KAYDEDEN, and KLKNO "2", which is ÇALIKUŞU's book ID.
        Assert.Equal({"1", "VER", "AYŞE FATMA", "ÇALIKUŞU", "01/02", "", "KUTUPHANECI", "2"}, satir.ItemArray.Select(Function(x) CStr(x)))
        ' The Kayit_No counter for loans reads 1 after one saved loan.
        Assert.Equal("1", Veri("SELECT EMANET_NO FROM Kayit_No").Rows(0)(0))
        Assert.Equal("EVET", EmanetteMi(2))
    End Sub

    Private Shared Sub KitapAl(ByVal ad As String, ByVal uye As String)
        Dim em = Formlar.semkayit
        ' In receive mode, the book is typed in by hand rather than picked. Every field is filled
        ' because a missing one is refused.
        em.akesekli.SelectedIndex = 0
        em.kasoyadi.Text = uye
        em.kkadi.Text = ad
        em.kkyazari.Text = "REŞAT NURİ"
        em.kbyili.Text = "1922"
        em.kbsayisi.Text = "5"
        ' kcsayisi and kcsayisi2 are stored joined as C_SAYISI, so "01" and "01" become "01/01".
        em.kcsayisi.Text = "01"
        em.kcsayisi2.Text = "01"
        em.tatarihi.Value = Date.Today
        em.tttarihi.Value = Date.Today.AddDays(7)
        Ekran.Tikla(em.dkaydet)
    End Sub

    <Fact>
    Public Sub KitapAlinirAyniKitapSorulurHatalarReddedilir()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapVeUyeler(ekran)
                           Ekran.Tikla(Formlar.skutuphanem.EmanetKayıtGirToolStripMenuItem)
                           KitapAl("DUDAKTAN KALBE", "ALİ")
                           ' The second KitapAl with the same title raises the duplicate question,
                           ' and the queued No cancels the save. The final check therefore finds a
                           ' single row.
                           ekran.Cevap(MsgBoxResult.No)
                           KitapAl("DUDAKTAN KALBE", "ALİ")
                           Assert.Equal("Bu kitap şu an kütüphanenizde ve teslim edilmemiş olarak görünüyor." & vbCr & "Devam etmek istiyor musunuz?", ekran.SonMesaj)
                           ' An empty title is refused. The form keeps the other fields, so the
                           ' next steps change one field at a time.
                           KitapAl("", "ALİ")
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                           Formlar.semkayit.kkadi.Text = "BAŞKA KİTAP"
                           ' Clearing only kcsayisi2 shows that this field alone is also required.
                           Formlar.semkayit.kcsayisi2.Text = ""
                           Ekran.Tikla(Formlar.semkayit.dkaydet)
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                           Formlar.semkayit.kcsayisi2.Text = "01"
                           ' The start date (+9) is now after the due date (+7 from KitapAl),
                           ' which gives the date-order message.
                           Formlar.semkayit.tatarihi.Value = Date.Today.AddDays(9)
                           Ekran.Tikla(Formlar.semkayit.dkaydet)
                           Assert.Equal("Alma tarihi teslim tarihinden küçük olmalıdır..", ekran.SonMesaj)
                           ' With the permission text on the main window cleared, save, edit
                           ' (double-click) and delete are all refused. The screen reads the
                           ' permission at each action.
                           Formlar.skutuphanem.kyetki = ""
                           Ekran.Tikla(Formlar.semkayit.dkaydet)
                           Assert.StartsWith("Kayıt yapabilmek için 'YÖNETİCİ'", ekran.SonMesaj)
                           Ekran.CiftTikla(Formlar.semkayit.Emanet_KayitDataGridView, 0)
                           Assert.StartsWith("Değişiklik yapabilmek için 'YÖNETİCİ'", ekran.SonMesaj)
                           Ekran.Tikla(Formlar.semkayit.dsil)
                           Assert.StartsWith("Kayıt silebilmek için 'YÖNETİCİ'", ekran.SonMesaj)
                       End Sub)
        Assert.Equal({"AL|ALİ VELİ|DUDAKTAN KALBE|01/01"}, Emanetler().Rows.Cast(Of DataRow).Select(Function(r) r(1) & "|" & r(2) & "|" & r(3) & "|" & r(4)))
    End Sub

    <Fact>
    Public Sub TeslimEdilenKitapKutuphaneyeDonerVeKayitSilinir()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           IkiKitapVer(ekran, Date.Today.AddDays(3))
                           Dim em = Formlar.semkayit
                           ' Double-clicking row 0 loads that loan, SEFİLLER, into the fields.
                           Ekran.CiftTikla(em.Emanet_KayitDataGridView, 0)
                           Assert.Equal("SEFİLLER", em.kkadi.Text)
                           ' Editing with dduzenle also requires kcsayisi2.
                           em.kcsayisi2.Text = ""
                           Ekran.Tikla(em.dduzenle)
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                           em.kcsayisi2.Text = "02"
                           ' Marking the loan returned and saving sets SONUC to "P" and puts book
                           ' 1 back to "HAYIR".
                           em.knttedildi.Checked = True
                           Ekran.Tikla(em.dduzenle)
                           ' sdetay's eddkayit starts with the user and today's date, as the
                           ' detail of the record's entry.
                           Ekran.Tikla(em.mstdetay)
                           Assert.StartsWith("KUTUPHANECI " & Date.Today.ToShortDateString(), Formlar.sdetay.eddkayit.Text)
                           ' Row 1 is the ÇALIKUŞU loan. The queued Yes answers the delete
                           ' confirmation, whose text is checked after the click.
                           em.Emanet_KayitDataGridView.CurrentCell = em.Emanet_KayitDataGridView.Rows(1).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(em.dsil)
                           Assert.Equal("AYŞE FATMA üyesine ait emanet silinecektir." & vbCr & "Onaylıyor musunuz?", ekran.SonMesaj)
                       End Sub)
        Assert.Equal({"1|P|KUTUPHANECI"}, Emanetler().Rows.Cast(Of DataRow).Select(Function(r) r("ID") & "|" & r("SONUC") & "|" & r("KAYDEDEN")))
        Assert.Equal("HAYIR", EmanetteMi(1))
        Assert.Equal("HAYIR", EmanetteMi(2))
        ' The delete is logged in Silinen_Kayitlar with the screen name and the title.
        Assert.Equal({"EMANET KAYIT", "ÇALIKUŞU"}, Veri("SELECT KAYIT_YERI, KITABIN_ADI FROM Silinen_Kayitlar").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub SilinenKitabinEmanetiSilinceBaskaKitapDegismez()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           IkiKitapVer(ekran, Date.Today.AddDays(3))
                           ' ÇALIKUŞU is deleted from the books while lent, then its loan is deleted.
                           Ekran.Tikla(Formlar.skutuphanem.omdykekle)
                           Dim k = Formlar.skkayit
                           k.Kitap_KayitDataGridView.CurrentCell = k.Kitap_KayitDataGridView.Rows(1).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(k.dsil)
                           Ekran.Tikla(Formlar.skutuphanem.omdekayit)
                           Dim em = Formlar.semkayit
                           ' Deleting the loan of a book that no longer exists must leave SEFİLLER
                           ' (book 1) still marked as on loan.
                           em.Emanet_KayitDataGridView.CurrentCell = em.Emanet_KayitDataGridView.Rows(1).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(em.dsil)
                       End Sub)
        Assert.Equal({"SEFİLLER"}, Emanetler().Rows.Cast(Of DataRow).Select(Function(r) r("KITABIN_ADI")))
        Assert.Equal("EVET", EmanetteMi(1))
    End Sub

    <Fact>
    Public Sub TeslimSuzgeciVeGecikenKirmizi()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           IkiKitapVer(ekran, Date.Today.AddDays(-2))
                           ' Gorunum runs the grid's CellFormatting. On the first opening, the
                           ' overdue loan (due two days ago) gets red only in the formatted style
                           ' of row 0.
                           Assert.Equal(Drawing.Color.Red, Gorunum(Formlar.semkayit.Emanet_KayitDataGridView.Rows(0).Cells(2)).BackColor)
                           Assert.NotEqual(Drawing.Color.Red, Gorunum(Formlar.semkayit.Emanet_KayitDataGridView.Rows(1).Cells(2)).BackColor)
                           ' After leaving for the book screen and coming back, the red is on the
                           ' rows' DefaultCellStyle instead, so both paths are checked.
                           Ekran.Tikla(Formlar.skutuphanem.omdykekle)
                           Ekran.Tikla(Formlar.skutuphanem.omdekayit)
                           Assert.Equal("Emanet Sayısı : 2", Formlar.skutuphanem.amanadurum.Text)
                           Dim em = Formlar.semkayit
                           Assert.Equal(Drawing.Color.Red, em.Emanet_KayitDataGridView.Rows(0).DefaultCellStyle.BackColor)
                           Assert.NotEqual(Drawing.Color.Red, em.Emanet_KayitDataGridView.Rows(1).DefaultCellStyle.BackColor)
                           ' The filter with today plus 4 keeps only AYŞE FATMA, whose due date is
                           ' that day, out of the two loans (-2 and +4).
                           em.tttarihi.Value = Date.Today.AddDays(4)
                           Ekran.Tikla(em.dtsuzgeci)
                           Assert.Equal({"AYŞE FATMA"}, em.Emanet_KayitBindingSource.Cast(Of DataRowView).Select(Function(r) r("ADI_SOYADI")))
                       End Sub)
    End Sub
    ''' <summary>Picks a book in sarama, the picker that sokitap opens as a dialog, and saves a reading.</summary>
    Private Shared Sub OkunanKaydet(ByVal ekran As Ekran, ByVal arama As String, ByVal okuyucu As String, ByVal bitti As Boolean, Optional ByVal baslangic As Date = Nothing, Optional ByVal bitis As Date = Nothing)
        Dim ok = Formlar.sokitap
        ' sokitap opens sarama as a dialog, so the picker steps are registered before the click.
        ' FormlariSur runs them once sarama is visible, and removes them afterwards. Each call
        ' registers its steps again.
        ekran.Acilinca("sarama", Sub(f)
                                     Formlar.sarama.kkadi.Text = arama
                                     Ekran.Tikla(Formlar.sarama.dtamam)
                                     Ekran.Tikla(Formlar.sarama.dkapat)
                                 End Sub)
        ' This click returns only after dkapat has closed the sarama dialog.
        Ekran.Tikla(ok.dkcagir)
        ok.koadi.Text = okuyucu
        ' An omitted Date is Nothing, which here means the defaults: a start three days back and
        ' an end of today.
        ok.tbaslangic.Value = If(baslangic = Nothing, Date.Today.AddDays(-3), baslangic)
        ok.tbitis.Value = If(bitis = Nothing, Date.Today, bitis)
        ' An unchecked tbitis saves the reading as unfinished, with BITIS stored as "OKUNUYOR...".
        ok.tbitis.Checked = bitti
        Ekran.Tikla(ok.dkaydet)
    End Sub

    Private Shared Function Okunanlar() As DataTable
        Return Veri("SELECT ID, ADI_SOYADI, KITABIN_ADI, KITABIN_YAZARI, BITIS, KAYDEDEN, DEGISTIREN FROM Okunan_Kayit ORDER BY ID")
    End Function

    <Fact>
    Public Sub OkunanKitapSaramaIleKaydedilir()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapVeUyeler(ekran)
                           Ekran.Tikla(Formlar.skutuphanem.omdokunan)
                           ekran.Acilinca("sarama", Sub(f)
                                                        Assert.Equal(2, Formlar.sarama.akkadi.Items.Count)
                                                        Formlar.sarama.kkadi.Text = "ÇALI"
                                                        Assert.Equal(1, Formlar.sarama.akkadi.Items.Count)
                                                        Ekran.Tikla(Formlar.sarama.dtamam)
                                                        Ekran.Tikla(Formlar.sarama.dkapat)
                                                    End Sub)
                           Ekran.Tikla(Formlar.sokitap.dkcagir)
                           ' Picking ÇALIKUŞU fills sokitap with that book's fields: ID 2 and the
                           ' values it was saved with.
                           Assert.Equal({"2", "ÇALIKUŞU", "VİCTOR HUGO", "ROMAN", "BAĞIŞ", "01/02", "420"},
                                        {Formlar.sokitap.kkno.Text, Formlar.sokitap.kkadi.Text, Formlar.sokitap.kkyazari.Text, Formlar.sokitap.akturu.Text,
                                         Formlar.sokitap.akedinim.Text, Formlar.sokitap.kcsayisi.Text, Formlar.sokitap.kssayisi.Text})
                           ' As in sarama1, a "[" in the reader box empties the member list.
                           Formlar.sokitap.koadi.Text = "["
                           Assert.Equal(0, Formlar.sokitap.akoadi.Items.Count)
                           OkunanKaydet(ekran, "SEF", "AYŞE", False)
                           OkunanKaydet(ekran, "ÇALI", "ALİ", True)
                       End Sub)
        Dim o = Okunanlar()
        Assert.Equal({"1|AYŞE FATMA|SEFİLLER|OKUNUYOR...", "2|ALİ VELİ|ÇALIKUŞU|" & Date.Today.ToShortDateString()}, o.Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(1) & "|" & r(2) & "|" & r(4)))
        ' The reading counter reads 2 after two saves.
        Assert.Equal("2", Veri("SELECT OKUNAN_NO FROM Kayit_No").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AyniOkuyucuAyniKitapSorulurVeOkunurkenDurur()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapVeUyeler(ekran)
                           Ekran.Tikla(Formlar.skutuphanem.OkunmuşToolStripMenuItem)
                           OkunanKaydet(ekran, "SEF", "AYŞE", False)
                           ekran.Cevap(MsgBoxResult.Yes)
                           ' The queued Yes answers "already read", but the save is still refused,
                           ' because that reading is unfinished. The question is therefore the
                           ' second-to-last message.
                           OkunanKaydet(ekran, "SEF", "AYŞE", True)
                           Assert.Equal("Kitap, belirtilen kullanıcı tarafından daha önceden okunmuş." & vbCr & "Devam etmek istiyor musunuz?", ekran.Mesajlar(ekran.Mesajlar.Count - 2))
                           Assert.Equal("Bu kitap şu an okunmaktadır." & vbCr & "Lütfen kaydınızı kontrol ediniz.", ekran.SonMesaj)
                           ekran.Cevap(MsgBoxResult.No)
                           ' The queued No stops this same save at the question, so no row is
                           ' added.
                           OkunanKaydet(ekran, "SEF", "AYŞE", True)
                           OkunanKaydet(ekran, "ÇALI", "ALİ", True, #11/20/2026#, #12/15/2026#)
                           ' With the start after the end on a finished reading, the range is
                           ' refused.
                           OkunanKaydet(ekran, "ÇALI", "AYŞE", True, #12/15/2026#, #11/20/2026#)
                           Assert.Equal("Belirtilen tarih aralığı geçerli değil.", ekran.SonMesaj)
                           ' The same reversed range is saved when unfinished, since the range is
                           ' checked only when tbitis is checked.
                           OkunanKaydet(ekran, "ÇALI", "AYŞE", False, #11/20/2026#, #11/15/2026#)
                       End Sub)
        ' Each finished BITIS is stored as a date text, here "15.12.2026".
        Assert.Equal({"AYŞE FATMA|SEFİLLER|OKUNUYOR...", "ALİ VELİ|ÇALIKUŞU|15.12.2026", "AYŞE FATMA|ÇALIKUŞU|OKUNUYOR..."}, Okunanlar().Rows.Cast(Of DataRow).Select(Function(r) r(1) & "|" & r(2) & "|" & r(4)))
    End Sub

    <Fact>
    Public Sub OkunanDuzenlenirDetayiGorulurVeSilinir()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapVeUyeler(ekran)
                           Ekran.Tikla(Formlar.skutuphanem.OkunmuşToolStripMenuItem)
                           OkunanKaydet(ekran, "SEF", "AYŞE", False)
                           OkunanKaydet(ekran, "ÇALI", "ALİ", True, #12/1/2026#, #12/5/2026#)
                           Dim ok = Formlar.sokitap
                           ' Row 0 is the unfinished reading, so tbitis comes back unchecked.
                           ' Checking it and editing stores today as BITIS.
                           Ekran.CiftTikla(ok.Okunan_KayitDataGridView, 0)
                           Assert.False(ok.tbitis.Checked)
                           ok.tbitis.Checked = True
                           Ekran.Tikla(ok.dduzenle)
                           ' mstdetay is reached through the mstliste menu's items by name.
                           Ekran.Tikla(ok.mstliste.Items("mstdetay"))
                           Assert.StartsWith("KUTUPHANECI " & Date.Today.ToShortDateString(), Formlar.sdetay.eddkayit.Text)
                           ' Row 1 is finished. Editing only the thoughts leaves its stored end
                           ' date (12/5/2026) as it was.
                           Ekran.CiftTikla(ok.Okunan_KayitDataGridView, 1)
                           Assert.True(ok.tbitis.Checked)
                           ok.kdusunceler.Text = "GÜZEL"
                           Ekran.Tikla(ok.dduzenle)
                           Assert.Equal(#12/5/2026#.ToShortDateString(), Okunanlar().Rows(1)("BITIS"))
                           ok.Okunan_KayitDataGridView.CurrentCell = ok.Okunan_KayitDataGridView.Rows(1).Cells(0)
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(ok.dsil)
                       End Sub)
        ' The edited SEFİLLER row has today as BITIS and KUTUPHANECI as DEGISTIREN (column 6).
        Assert.Equal({"1|SEFİLLER|" & Date.Today.ToShortDateString() & "|KUTUPHANECI"}, Okunanlar().Rows.Cast(Of DataRow).Select(Function(r) r(0) & "|" & r(2) & "|" & r(4) & "|" & r(6)))
        Assert.Equal({"OKUNAN KAYIT", "ÇALIKUŞU"}, Veri("SELECT KAYIT_YERI, KITABIN_ADI FROM Silinen_Kayitlar").Rows(0).ItemArray)
    End Sub
End Class
