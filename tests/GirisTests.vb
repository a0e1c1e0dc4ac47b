Imports Logon.Tests.Ekran

''' <summary>The login form sgiris and the first user, made from its "YENİ KULLANICIYIM".</summary>
Public Class GirisTests

    ''' <summary>Creates a user through sgiris's "YENİ KULLANICIYIM" and skayarlari, as a new user does.</summary>
    Friend Shared Sub KullaniciEkle(ByVal ekran As Ekran, ByVal ad As String, ByVal parola As String, Optional ByVal yonetici As Boolean = False)
        Formlar.sgiris.Show()
        Ekran.Tikla(Formlar.sgiris.eykullaniciyim)
        Formlar.skayarlari.kavsoyadi.Text = "AYŞE YILMAZ"
        Formlar.skayarlari.kkadi.Text = ad
        Formlar.skayarlari.kparola.Text = parola
        Formlar.skayarlari.kyptekrar.Text = parola
        Formlar.skayarlari.kphsorunuz.Text = "KEDİ"
        Formlar.skayarlari.kphcevabiniz.Text = "TEKİR"
        Formlar.skayarlari.kntyonetici.Checked = yonetici
        Ekran.Tikla(Formlar.skayarlari.dkoekle)
    End Sub

    Friend Shared Sub GirisYap(ByVal ad As String, ByVal parola As String)
        Formlar.sgiris.Show()
        Formlar.sgiris.kkadi.Text = ad
        Formlar.sgiris.kparola.Text = parola
        Ekran.Tikla(Formlar.sgiris.dtamam)
    End Sub

    <Fact>
    Public Sub IlkKullaniciAnaYoneticiOlur()
        Ekran.Calistir(Sub(ekran)
                           KullaniciEkle(ekran, "KUTUPHANECI", "gizli123")
                           Assert.Equal("Yeni kullanıcı oluşturulmuştur.", ekran.SonMesaj)
                       End Sub)
        Dim satir = Ekran.Veri("SELECT KULLANICI_ADI, DURUM FROM Kullanici_Kayit").Rows.Cast(Of DataRow).Single()
        Assert.Equal("KUTUPHANECI", satir(0))
        Assert.Equal("AY", satir(1))
    End Sub

    <Fact>
    Public Sub GirisYetkiyiVeKullaniciyiVerir()
        Ekran.Calistir(Sub(ekran)
                           KullaniciEkle(ekran, "KUTUPHANECI", "gizli123")
                           GirisYap("KUTUPHANECI", "gizli123")
                           Assert.Equal("AY", Formlar.skutuphanem.kyetki)
                           Assert.Equal("KUTUPHANECI", Formlar.skutuphanem.kul)
                           Assert.Equal("KUTUPHANECI", Formlar.skutuphanem.amanakullanici.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub YanlisParolaVeEksikAlanGirmez()
        Ekran.Calistir(Sub(ekran)
                           KullaniciEkle(ekran, "KUTUPHANECI", "gizli123")
                           GirisYap("KUTUPHANECI", "yanlis99")
                           Assert.Equal("Girdiğiniz bilgiler hatalı.", ekran.SonMesaj)
                           GirisYap("KUTUPHANECI", "")
                           Assert.Equal("İstenilen bilgileri eksik girdiniz.", ekran.SonMesaj)
                           Assert.Null(Formlar.skutuphanem.kyetki)
                           Assert.Null(Formlar.skutuphanem.kul)
                       End Sub)
    End Sub
End Class
