Imports System.Drawing
Imports Mono.Data.Sqlite
Imports Logon.Tests.Ekran
Imports Logon.Tests.GirisTests

''' <summary>The six report screens, their preview srapor, and printing on the printer.</summary>
Public Class RaporTests

    ''' <summary>Puts a row into data.mdb as the screens would have left it: text fields not given are empty.</summary>
    Private Shared Sub Ekle(ByVal tablo As String, ByVal sutunlar As String, ByVal ParamArray degerler() As Object)
        ' Each name is trimmed so that " EMANET" in a list like "ID, EMANET" matches the table's
        ' column name exactly. Without the trim, every given column after the first would look
        ' missing and would be added a second time.
        Dim verilen = sutunlar.Split(","c).Select(Function(c) c.Trim()).ToList()
        For Each sutun As DataRow In Veri("PRAGMA table_info(" & tablo & ")").Rows
            ' Only columns declared exactly as "TEXT" are padded, and the comparison is
            ' case-sensitive. Columns of any other type that are left out get whatever the table
            ' gives them.
            If CStr(sutun("type")) = "TEXT" AndAlso Not verilen.Contains(CStr(sutun("name"))) Then
                sutunlar &= ", " & CStr(sutun("name"))
                ' The empty string goes on the end of the values, just as the name goes on the end
                ' of the column list. This keeps names and values paired by position. For example,
                ' five given columns plus two unnamed TEXT columns give seven names and seven
                ' values.
                degerler = degerler.Concat({""}).ToArray()
            End If
        Next
        ' Each call opens and closes its own connection. The row is therefore in the file before
        ' the screens that read data.mdb are opened.
        Using baglanti As New SqliteConnection("Data Source=" & ProgramDosyasi("data.mdb"))
            baglanti.Open()
            ' The Select overload with an index builds one numbered placeholder per value. Three
            ' values give "VALUES (@p0, @p1, @p2)", in the same order as the column list.
            Dim komut As New SqliteCommand("INSERT INTO " & tablo & " (" & sutunlar & ") VALUES (" & String.Join(", ", degerler.Select(Function(d, i) "@p" & i)) & ")", baglanti)
            For i = 0 To degerler.Length - 1
                ' AddWithValue takes its type from each value. Integers, Date values and strings
                ' are passed as they come, not turned into text first.
                komut.Parameters.AddWithValue("@p" & i, degerler(i))
            Next
            komut.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The seven names line up with the seven values that each loan test passes: id, kind, member,
    ''' title, first date, last date and result.
    ''' </summary>
    Private Const EmanetSutunlari = "ID, EMANET, ADI_SOYADI, KITABIN_ADI, ILK_TARIH, SON_TARIH, SONUC"

    ''' <summary>Draws the next page of a report document on a blank 850 × 1100 page.</summary>
    Private Shared Sub SayfaCiz(ByVal belge As Printing.PrintDocument, ByVal sayfa As Bitmap)
        ' The Graphics draws onto the caller's bitmap. Clearing it to white first means a second
        ' call wipes out the previous page, so pixel checks see only the page drawn last.
        Using g = Graphics.FromImage(sayfa)
            g.Clear(Color.White)
            ' Both the margin and the page bounds are the whole 850 × 1100 rectangle, with default
            ' page settings. The report code decides where each line falls inside it.
            Ekran.Olay(belge, "OnPrintPage", New Printing.PrintPageEventArgs(g, New Rectangle(0, 0, 850, 1100), New Rectangle(0, 0, 850, 1100), New Printing.PageSettings()))
        End Using
    End Sub

    ''' <summary>Lets the preview lay out its pages, then gives the page count that it shows.</summary>
    Private Shared Function Sayfalar() As String
        ' The loop polls up to 150 times, sleeping 20 ms each time, which is about three seconds.
        ' DoEvents lets the preview do its layout on this thread. If the count never leaves "0",
        ' the loop ends and "0" is returned, so the caller's assertion fails instead of the test
        ' hanging.
        For i = 1 To 150
            Application.DoEvents()
            If Formlar.srapor.esayfa.Text <> "0" Then Exit For
            Threading.Thread.Sleep(20)
        Next
        ' Every report checked through this helper must open inside the main window as an MDI
        ' child.
        Assert.Same(Formlar.skutuphanem, Formlar.srapor.MdiParent)
        Return Formlar.srapor.esayfa.Text
    End Function

    <Fact>
    Public Sub KitapListesiTumuVeOlcuteGore()
        Ekran.Calistir(Sub(ekran)
                           For i = 1 To 3
                               ' Books 1 and 2 share one author and book 3 has another, so
                               ' filtering by author later keeps exactly two. The barcode for book
                               ' i is "90000" followed by i, for example 900001.
                               Ekle("Kitap_Kayit", "ID, BARKOD_NO, KITABIN_ADI, KITABIN_YAZARI, YAYINEVI, B_YILI, C_SAYISI", i, "90000" & i, "KİTAP " & i, If(i < 3, "YAŞAR KEMAL", "SAİT FAİK"), "YKY", "1990", "01/01")
                           Next
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.KitapListesiToolStripMenuItem)
                           Dim r = Formlar.srkkayit
                           ' With no criterion, all three books are listed, and they fit on one
                           ' page.
                           Ekran.Tikla(r.dtlistele)
                           Assert.Equal("1", Sayfalar())
                           Assert.Equal(3, r.Kitap_KayitBindingSource.Count)
                           ' akadeger picks the field to search and kadeger holds the value.
                           ' dbvlistele applies both, and the matches stay in insertion order.
                           r.akadeger.Text = "KİTABIN YAZARI"
                           r.kadeger.Text = "YAŞAR KEMAL"
                           Ekran.Tikla(r.dbvlistele)
                           Assert.Equal({"KİTAP 1", "KİTAP 2"}, r.Kitap_KayitBindingSource.Cast(Of DataRowView).Select(Function(k) k("KITABIN_ADI")))
                           r.akadeger.Text = "YAYINEVİ"
                           r.kadeger.Text = "İLETİŞİM"
                           Ekran.Tikla(r.dbvlistele)
                           ' When no row matches, the screen shows a message instead of an empty
                           ' report.
                           Assert.Equal("Aradığnız değerde kayıt bulunamadı.", ekran.SonMesaj)
                       End Sub)
    End Sub

    <Fact>
    Public Sub EmanetRaporuTeslimEdilmeyenlerVeTarihAraligi()
        Ekran.Calistir(Sub(ekran)
                           ' Loan 1 ran from nine days ago to two days ago and has an empty
                           ' result, so it is still out.
                           Ekle("Emanet_Kayit", EmanetSutunlari, 1, "VER", "ALİ VELİ", "SEFİLLER", Date.Today.AddDays(-9), Date.Today.AddDays(-2), "")
                           ' Loan 2 has result "P" and is due in three days. The "hide returned"
                           ' box must drop it.
                           Ekle("Emanet_Kayit", EmanetSutunlari, 2, "VER", "ALİ VELİ", "ÇALIKUŞU", Date.Today.AddDays(-9), Date.Today.AddDays(3), "P")
                           ' Loan 3 began yesterday and is due in twenty days.
                           Ekle("Emanet_Kayit", EmanetSutunlari, 3, "AL", "AYŞE FATMA", "KAR", Date.Today.AddDays(-1), Date.Today.AddDays(20), "")
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.EmanetRaporToolStripMenuItem)
                           Dim r = Formlar.sremkayit
                           Dim idler = Function() r.Emanet_KayitBindingSource.Cast(Of DataRowView).Select(Function(k) CInt(k("ID")))
                           ' With the box checked, listing everything gives loans 1 and 3. Loan 2,
                           ' with result "P", is left out.
                           r.knttegosterme.Checked = True
                           Ekran.Tikla(r.dtlistele)
                           Assert.Equal("1", Sayfalar())
                           Assert.Equal({1, 3}, idler())
                           r.akadeger.Text = "ÜYE ADI"
                           r.kadeger.Text = "ALİ VELİ"
                           ' The member filter keeps only loan 1. The member's other loan, loan 2,
                           ' stays hidden by the checked box.
                           Ekran.Tikla(r.dbvlistele)
                           Assert.Equal({1}, idler())
                           r.knttegosterme.Checked = False
                           r.titarih.Value = Date.Today
                           ' An end date one day before the start date must be refused before
                           ' anything is listed.
                           r.tstarih.Value = Date.Today.AddDays(-1)
                           Ekran.Tikla(r.dlistele)
                           Assert.StartsWith("İlk tarih son tarihten küçük olmalıdır.", ekran.SonMesaj)
                           r.tstarih.Value = Date.Today.AddDays(30)
                           Ekran.Tikla(r.dlistele)
                           ' The range runs from today to thirty days ahead. Loans 1 and 2 both
                           ' started nine days ago, but only loan 2 is kept, so the range is
                           ' applied to the due date. Loan 1's due date, two days ago, falls
                           ' outside it.
                           Assert.Equal({2, 3}, idler())
                           r.akadeger.Text = "KİTABIN ADI"
                           r.kadeger.Text = "YOK"
                           Ekran.Tikla(r.dbvlistele)
                           Assert.Equal("Aradığnız değerde kayıt bulunamadı.", ekran.SonMesaj)
                           r.akadeger.Text = "EMANET ŞEKLİ"
                           ' Choosing this field shows its hint at once, without any list button
                           ' being clicked.
                           Assert.StartsWith("Emanet olarak alınan kitaplar için 'AL'", ekran.SonMesaj)
                           ' With returned loans hidden, the report of a date range is a dialog, also while the
                           ' last report is still open in the main window; KAPAT closes it and this screen.
                           r.knttegosterme.Checked = True
                           ' Acilinca registers what to do when srapor opens as a dialog. Here it
                           ' clicks KAPAT, so the click on the next line returns.
                           ekran.Acilinca("srapor", Sub(f) Ekran.Tikla(Formlar.srapor.dkapat))
                           Ekran.Tikla(r.dlistele)
                           ' Closing the dialog also hides the loan report screen.
                           Assert.False(r.Visible)
                           ' The screen is opened again from the menu. A wider range then repeats
                           ' the dialog path, this time from a freshly shown screen.
                           Ekran.Tikla(Formlar.skutuphanem.EmanetRaporToolStripMenuItem)
                           Formlar.sremkayit.titarih.Value = Date.Today.AddDays(-30)
                           Formlar.sremkayit.tstarih.Value = Date.Today.AddDays(30)
                           ekran.Acilinca("srapor", Sub(f) Ekran.Tikla(Formlar.srapor.dkapat))
                           Ekran.Tikla(Formlar.sremkayit.dlistele)
                           Ekran.Tikla(Formlar.skutuphanem.EmanetRaporToolStripMenuItem)
                           ' After the dialog runs, listing everything must still produce a normal
                           ' one-page preview in the main window.
                           Ekran.Tikla(Formlar.sremkayit.dtlistele)
                           Assert.Equal("1", Sayfalar())
                       End Sub)
    End Sub

    <Fact>
    Public Sub EmanetRaporuIkinciSayfasiBastanBaslar()
        Ekran.Calistir(Sub(ekran)
                           For i = 1 To 60
                               ' All sixty loans share the same dates and an empty result, so none
                               ' are filtered out. Sixty rows at 48 per page make two pages.
                               Ekle("Emanet_Kayit", EmanetSutunlari, i, "VER", "ÜYE " & i, "KİTAP " & i, Date.Today, Date.Today.AddDays(7), "")
                           Next
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.EmanetRaporToolStripMenuItem)
                           Ekran.Tikla(Formlar.sremkayit.dtlistele)
                           Assert.Equal("2", Sayfalar())
                           ' Page 2 holds loans 49 to 60 from the top of the page down, with the closing line under them.
                           Dim belge = Formlar.srapor.raporsayfasi.Document
                           Using sayfa As New Bitmap(850, 1100)
                               ' A print run is started before any page is drawn, as a printer
                               ' would start one. After that, each call to SayfaCiz asks for the
                               ' next page.
                               Ekran.Olay(belge, "OnBeginPrint", New Printing.PrintEventArgs())
                               SayfaCiz(belge, sayfa)
                               ' The second call clears the bitmap and draws page 2 over page 1.
                               SayfaCiz(belge, sayfa)
                               ' A pixel row at height y counts as written if any pixel from x = 5
                               ' to x = 604 has brightness under 0.5.
                               Dim yazili = Function(y As Integer) Enumerable.Range(5, 600).Any(Function(px) sayfa.GetPixel(px, y).GetBrightness() < 0.5)
                               Assert.True(Enumerable.Range(75, 15).Any(yazili))
                               ' Twelve rows of 15 pixels, starting at y = 75, fill 75 to 254. The
                               ' closing line therefore has to land in the band from 255 to 269.
                               Assert.True(Enumerable.Range(75 + 12 * 15, 15).Any(yazili))
                           End Using
                       End Sub)
    End Sub

    <Fact>
    Public Sub OkunanRaporuOkunanlarVeOkuyucuyaGore()
        Ekran.Calistir(Sub(ekran)
                           ' "OKUNUYOR..." in the end column marks a book that is still being
                           ' read. Row 2 has a real end date instead.
                           Ekle("Okunan_Kayit", "ID, ADI_SOYADI, KITABIN_ADI, BASLANGIC, BITIS", 1, "ALİ VELİ", "SEFİLLER", "01.12.2026", "OKUNUYOR...")
                           Ekle("Okunan_Kayit", "ID, ADI_SOYADI, KITABIN_ADI, BASLANGIC, BITIS", 2, "AYŞE FATMA", "KAR", "01.12.2026", "10.12.2026")
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.OkunanToolStripMenuItem)
                           Dim r = Formlar.srokitap
                           Dim kitaplar = Function() r.Okunan_KayitBindingSource.Cast(Of DataRowView).Select(Function(k) CStr(k("KITABIN_ADI")))
                           Ekran.Tikla(r.dtlistele)
                           Assert.Equal("1", Sayfalar())
                           Assert.Equal({"SEFİLLER", "KAR"}, kitaplar())
                           ' duokitaplar keeps only books still being read, which here is the
                           ' first row.
                           Ekran.Tikla(r.duokitaplar)
                           Assert.Equal({"SEFİLLER"}, kitaplar())
                           r.akadeger.Text = "ÜYE ADI"
                           r.kadeger.Text = "AYŞE FATMA"
                           Ekran.Tikla(r.dbvlistele)
                           Assert.Equal({"KAR"}, kitaplar())
                           r.kadeger.Text = ""
                           Ekran.Tikla(r.dbvlistele)
                           ' An empty search value is refused with a message, not treated as a
                           ' criterion that matches everything.
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                       End Sub)
    End Sub

    <Fact>
    Public Sub UyeListesiKirkSekizSatirdaSayfaAtlarVeKartBulunur()
        Ekran.Calistir(Sub(ekran)
                           For i = 1 To 49
                               ' Names are padded to two digits, so the search by name later
                               ' compares against exact texts such as "ÜYE 12". Member numbers run
                               ' from 1 to 49.
                               Ekle("Uye_Kayit", "ADI_SOYADI, ADRESI, UYE_NO", "ÜYE " & i.ToString("00"), "ADRES", i)
                           Next
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.ÜyelerToolStripMenuItem)
                           Dim r = Formlar.srukayit
                           Ekran.Tikla(r.dtulistele)
                           ' Forty-nine members overflow a 48-row page by one, so the preview
                           ' shows two pages.
                           Assert.Equal("2", Sayfalar())
                           r.kadeger.Text = "12"
                           ' Searching with the default field finds member number 12. The preview
                           ' then switches to the card document, with member 12 as the current
                           ' row.
                           Ekran.Tikla(r.dbvlistele)
                           Assert.Same(r.byzcukayit1, Formlar.srapor.raporsayfasi.Document)
                           Assert.Equal("ÜYE 12", r.Uye_KayitBindingSource.Current(0))
                           r.akaturu.Text = "ÜYE ADI"
                           r.kadeger.Text = "ÜYE 50"
                           Ekran.Tikla(r.dbvlistele)
                           ' A name that is not in the table gives a message, and the card is not
                           ' shown.
                           Assert.Equal("Aranan değer bulunamadı.", ekran.SonMesaj)
                       End Sub)
        ' This separate run must start without the 49 members added above. Otherwise the single
        ' member added here could not produce one page.
        Ekran.Calistir(Sub(ekran)
                           Ekle("Uye_Kayit", "ADI_SOYADI, ADRESI, UYE_NO", "ÜYE 01", "ADRES", 1)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.ÜyelerToolStripMenuItem)
                           Formlar.srukayit.dtulistele.PerformClick()
                           Assert.Equal("1", Sayfalar())
                       End Sub)
    End Sub

    ''' <summary>Draws the member card on a page of its own and gives the colour inside the photo frame.</summary>
    Private Shared Function KarttakiRenk() As Color
        Using sayfa As New Bitmap(850, 1100)
            ' The card is drawn on a blank white page, so an empty photo frame reads as pure
            ' white.
            SayfaCiz(Formlar.srukayit.byzcukayit1, sayfa)
            ' This pixel lies inside the card's photo frame.
            Return sayfa.GetPixel(700, 120)
        End Using
    End Function

    <Fact>
    Public Sub UyeKartiResminiYaDaYerTutucuyuCizer()
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.ÜyeKayıtToolStripMenuItem)
                           ' The first member is saved with the red test picture, and the second
                           ' member is saved without one.
                           EmanetTests.UyeKaydet("ALİ VELİ", resimle:=ekran)
                           EmanetTests.UyeKaydet("AYŞE FATMA")
                           Ekran.Tikla(Formlar.skutuphanem.ÜyelerToolStripMenuItem)
                           Dim r = Formlar.srukayit
                           r.kadeger.Text = "1"
                           Ekran.Tikla(r.dbvlistele)
                           Dim renk = KarttakiRenk()
                           ' The saved picture is a JPEG, so the red is not exact. The check
                           ' allows for that with a high red value and a low green value.
                           Assert.True(renk.R > 200 AndAlso renk.G < 80, renk.ToString())
                           r.akaturu.Text = "ÜYE ADI"
                           r.kadeger.Text = "AYŞE FATMA"
                           Ekran.Tikla(r.dbvlistele)
                           ' A member with no picture leaves the frame exactly white.
                           Assert.Equal(Color.White.ToArgb(), KarttakiRenk().ToArgb())
                       End Sub)
    End Sub

    <Fact>
    Public Sub TalepRaporuKarsilananlarOlcutVeDonem()
        ' Request periods are stored as a two-digit month and a year. The year is taken from today
        ' so the period filters below stay valid in any year.
        Dim yil = Date.Today.Year
        Dim sutunlar = "KITABIN_ADI, KITABIN_YAZARI, YAYINEVI, FIYAT, AYLAR, YILLAR, TALEP_KARSILANDI"
        Ekran.Calistir(Sub(ekran)
                           ' Only this request is marked met ("TK"). It falls in March of this
                           ' year.
                           Ekle("Talep_Kayit", sutunlar, "KAR", "ORHAN PAMUK", "YKY", "20", "03", CStr(yil), "TK")
                           Ekle("Talep_Kayit", sutunlar, "MASUMİYET", "ORHAN PAMUK", "İLETİŞİM", "30", "09", CStr(yil + 1), "")
                           Ekle("Talep_Kayit", sutunlar, "SESSİZ EV", "ORHAN PAMUK", "İLETİŞİM", "40", "11", CStr(yil), "")
                           Ekle("Talep_Kayit", sutunlar, "BEYAZ KALE", "ORHAN PAMUK", "İLETİŞİM", "50", "02", CStr(yil + 1), "")
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.TaleplerToolStripMenuItem)
                           Dim r = Formlar.srtkayit
                           Dim kitaplar = Function() r.Talep_KayitBindingSource.Cast(Of DataRowView).Select(Function(k) CStr(k("KITABIN_ADI")))
                           Ekran.Tikla(r.dtlistele)
                           Assert.Equal("1", Sayfalar())
                           Assert.Equal(4, kitaplar().Count)
                           ' dktlistele lists only met requests, and dkatlistele lists only unmet
                           ' ones.
                           Ekran.Tikla(r.dktlistele)
                           Assert.Equal({"KAR"}, kitaplar())
                           Ekran.Tikla(r.dkatlistele)
                           Assert.Equal({"MASUMİYET", "SESSİZ EV", "BEYAZ KALE"}, kitaplar())
                           r.akadeger.Text = "YAYINEVİ"
                           r.kadeger.Text = "YKY"
                           Ekran.Tikla(r.dbvlistele)
                           Assert.Equal({"KAR"}, kitaplar())
                           r.akidyil.Text = CStr(yil + 1) : r.akiday.Text = "01"
                           r.aksdyil.Text = CStr(yil + 1) : r.aksday.Text = "12"
                           Ekran.Tikla(r.dlistele)
                           ' The period from January to December of next year keeps September and
                           ' February of next year. It drops both requests dated this year.
                           Assert.Equal({"MASUMİYET", "BEYAZ KALE"}, kitaplar())
                           r.akidyil.Text = CStr(yil) : r.akiday.Text = "11"
                           r.aksday.Text = "02"
                           Ekran.Tikla(r.dlistele)
                           ' The period from November of this year to February of next year keeps
                           ' November (this year) and February (next year). March of this year and
                           ' September of next year fall outside it. The order is sorted because
                           ' the test does not fix it.
                           Assert.Equal({"BEYAZ KALE", "SESSİZ EV"}, kitaplar().OrderBy(Function(k) k))
                           r.akidyil.Text = CStr(yil + 1) : r.akiday.Text = "03"
                           Ekran.Tikla(r.dlistele)
                           ' A start of March next year lies after an end of February next year,
                           ' so the period is refused.
                           Assert.Equal("İlk dönem tarihleri son dönem tarihlerinden büyük olamaz.", ekran.SonMesaj)
                       End Sub)
    End Sub

    <Fact>
    Public Sub SilinenKayitlarVeRaporEkraniYazdirilir()
        ' After printing, the test looks in this folder for the output file.
        Dim pdfler = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")
        ' Going back one second makes a file written right at the start of this run still count as
        ' new, even when file timestamps are coarse.
        Dim once = Date.Now.AddSeconds(-1)
        Ekran.Calistir(Sub(ekran)
                           Ekle("Silinen_Kayitlar", "SIRA_NO, KAYIT_YERI, KITABIN_ADI, KITABIN_YAZARI, SILEN_KULLANICI, SILME_ZAMANI", "1", "KİTAP KAYIT", "KAR", "ORHAN PAMUK", "KUTUPHANECI", "01.12.2026")
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.SilinenKayıtlarToolStripMenuItem)
                           Ekran.Tikla(Formlar.sskayit.devet)
                           Assert.Equal("1", Sayfalar())
                           Dim s = Formlar.srapor
                           Dim zoom = s.raporsayfasi.Zoom
                           Ekran.Tikla(s.dbuyut)
                           ' Each click on dbuyut adds 0.1 to the zoom. The comparison uses three
                           ' decimal places because doubles do not add exactly.
                           Assert.Equal(zoom + 0.1, s.raporsayfasi.Zoom, 3)
                           Ekran.Tikla(s.dkucult)
                           Assert.Equal(zoom, s.raporsayfasi.Zoom, 3)
                           Ekran.Tikla(s.dtsgor)
                           Assert.Equal(1, s.raporsayfasi.Rows)
                           ' With one row of pages and a one-page report, there is no next page to
                           ' go to.
                           Assert.False(s.nsayfa.Enabled)
                           ' The Ok answer is queued before the print click, for the message that
                           ' printing shows.
                           ekran.Cevap(MsgBoxResult.Ok)
                           Ekran.Tikla(s.dyazici)
                       End Sub)
        Dim pdf As String = Nothing
        For i = 1 To 100
            ' The loop polls up to 100 times at 100 ms, about ten seconds, for any file in the
            ' folder written after the start mark.
            If IO.Directory.Exists(pdfler) Then pdf = IO.Directory.GetFiles(pdfler).FirstOrDefault(Function(f) IO.File.GetLastWriteTime(f) > once)
            If pdf IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(pdf)
        ' The pause gives the writer time to finish the file before it is read.
        Threading.Thread.Sleep(500)
        ' The "-" argument makes pdftotext write to standard output. The quotes keep a path that
        ' contains spaces in one argument.
        Dim metin = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.RedirectStandardOutput = True, .UseShellExecute = False}).StandardOutput.ReadToEnd()
        Assert.Contains("ORHAN PAMUK", metin)
    End Sub
End Class
