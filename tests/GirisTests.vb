Imports Logon.Tests.Ekran

''' <summary>The login form sgiris and the first user, made from its "YENİ KULLANICIYIM".</summary>
Public Class GirisTests

    ''' <summary>Creates a user through sgiris's "YENİ KULLANICIYIM" and skayarlari, as a new user does.</summary>
    Friend Shared Sub KullaniciEkle(ByVal ad As String, ByVal parola As String)
        Ekran.Tikla(Formlar.sgiris.eykullaniciyim)
        KullaniciFormuDoldur(ad, parola, parola)
        Ekran.Tikla(Formlar.skayarlari.dkoekle)
    End Sub

    Friend Shared Sub KullaniciFormuDoldur(ByVal ad As String, ByVal parola As String, ByVal tekrar As String, Optional ByVal yonetici As Boolean = False)
        Formlar.skayarlari.kavsoyadi.Text = "AYŞE YILMAZ"
        Formlar.skayarlari.kkadi.Text = ad
        Formlar.skayarlari.kparola.Text = parola
        Formlar.skayarlari.kyptekrar.Text = tekrar
        Formlar.skayarlari.kphsorunuz.Text = "KEDİ"
        Formlar.skayarlari.kphcevabiniz.Text = "TEKİR"
        Formlar.skayarlari.kntyonetici.Checked = yonetici
    End Sub

    ''' <summary>
    ''' Opens the main window as the program starts it. At its login form the users are created
    ''' through "YENİ KULLANICIYIM" (the first gets "AY", the others no right, all "gizli123"), and
    ''' the first of them logs in.
    ''' </summary>
    Friend Shared Sub AnaPencere(ByVal ekran As Ekran, ByVal ParamArray adlar() As String)
        ekran.Acilinca("sgiris", Sub(f)
                                     For Each ad In adlar
                                         KullaniciEkle(ad, "gizli123")
                                     Next
                                     GirisYap(adlar(0), "gizli123")
                                 End Sub)
        Formlar.skutuphanem.Show()
        ' The quote timer is stopped: its box would come between a test's own boxes.
        Formlar.skutuphanem.OzluSozTimer.Stop()
    End Sub

    Friend Shared Sub GirisYap(ByVal ad As String, ByVal parola As String)
        Formlar.sgiris.kkadi.Text = ad
        Formlar.sgiris.kparola.Text = parola
        Ekran.Tikla(Formlar.sgiris.dtamam)
    End Sub

    <Fact>
    Public Sub IlkKullaniciAnaYoneticiOlur()
        Ekran.Calistir(Sub(ekran)
                           Formlar.sgiris.Show()
                           KullaniciEkle("KUTUPHANECI", "gizli123")
                           Assert.Equal("Yeni kullanıcı oluşturulmuştur.", ekran.SonMesaj)
                       End Sub)
        Dim satir = Ekran.Veri("SELECT KULLANICI_ADI, DURUM FROM Kullanici_Kayit").Rows.Cast(Of DataRow).Single()
        Assert.Equal("KUTUPHANECI", satir(0))
        Assert.Equal("AY", satir(1))
    End Sub

    <Fact>
    Public Sub GirisYetkiyiVeKullaniciyiVerir()
        Ekran.Calistir(Sub(ekran)
                           Formlar.sgiris.Show()
                           KullaniciEkle("KUTUPHANECI", "abcdefghij")
                           Formlar.sgiris.kkadi.Text = "KUTUPHANECI"
                           Ekran.Yaz(Formlar.sgiris.kparola, "abcdefghij")
                           Ekran.Tikla(Formlar.sgiris.dtamam)
                           Assert.Equal("AY", Formlar.skutuphanem.kyetki)
                           Assert.Equal("KUTUPHANECI", Formlar.skutuphanem.kul)
                           Assert.Equal("KUTUPHANECI", Formlar.skutuphanem.amanakullanici.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub YanlisParolaVeEksikAlanGirmez()
        Ekran.Calistir(Sub(ekran)
                           Formlar.sgiris.Show()
                           KullaniciEkle("KUTUPHANECI", "gizli123")
                           GirisYap("KUTUPHANECI", "yanlis99")
                           Assert.Equal("Girdiğiniz bilgiler hatalı.", ekran.SonMesaj)
                           GirisYap("KUTUPHANECI", "")
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                           Assert.Null(Formlar.skutuphanem.kyetki)
                           Assert.Null(Formlar.skutuphanem.kul)
                       End Sub)
    End Sub
End Class
