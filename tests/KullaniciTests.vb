Imports Logon.Tests.Ekran
Imports Logon.Tests.GirisTests

''' <summary>Users and session: the user settings screen skayarlari, forgotten password, change of session, exit.</summary>
Public Class KullaniciTests

    ''' <summary>
    ''' Returns the DURUM text of the first row whose name matches: "AY" for the first user, "Y" for
    ''' an admin, "" for no right. Rows(0) throws if no such user exists.
    ''' </summary>
    Private Shared Function Durum(ByVal ad As String) As String
        Return CStr(Veri("SELECT DURUM FROM Kullanici_Kayit WHERE KULLANICI_ADI = '" & ad & "'").Rows(0)(0))
    End Function

    ''' <summary>
    ''' The handler must be registered before the menu click, because that click opens sgiris and
    ''' the handler runs when the form appears. It checks the form's blue background and then logs
    ''' in with the given name and password.
    ''' </summary>
    Private Shared Sub OturumuDegistir(ByVal ekran As Ekran, ByVal ad As String, ByVal parola As String)
        ekran.Acilinca("sgiris", Sub(f)
                                     Assert.Equal(Drawing.Color.Blue, f.BackColor)
                                     GirisYap(ad, parola)
                                 End Sub)
        Ekran.Tikla(Formlar.skutuphanem.DeğiştirToolStripMenuItem)
    End Sub

    <Fact>
    Public Sub OturumDegisinceKullaniciVeYetkiDegisir()
        ' The first user starts with right "AY". After switching to OKUYUCU1, both the name label
        ' and kul follow the new user, and kyetki becomes "" because that user was created with no
        ' right.
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI", "OKUYUCU1")
                           Assert.Equal("AY", Formlar.skutuphanem.kyetki)
                           OturumuDegistir(ekran, "OKUYUCU1", "gizli123")
                           Assert.Equal("OKUYUCU1", Formlar.skutuphanem.amanakullanici.Text)
                           Assert.Equal("OKUYUCU1", Formlar.skutuphanem.kul)
                           Assert.Equal("", Formlar.skutuphanem.kyetki)
                       End Sub)
    End Sub

    <Fact>
    Public Sub GuvenlikYoneticiKutusunuYetkiyeGoreAcar()
        ' Both omdguvenlik and the Ayarlar menu open skayarlari. The admin box and the
        ' right-change button are enabled for the "AY" user, and disabled once a user with right
        ' "" is logged in.
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI", "OKUYUCU1")
                           Ekran.Tikla(Formlar.skutuphanem.omdguvenlik)
                           Assert.True(Formlar.skayarlari.kntyonetici.Enabled)
                           Assert.True(Formlar.skayarlari.dsydegistir.Enabled)
                           OturumuDegistir(ekran, "OKUYUCU1", "gizli123")
                           Ekran.Tikla(Formlar.skutuphanem.AyarlarToolStripMenuItem)
                           Assert.False(Formlar.skayarlari.kntyonetici.Enabled)
                           Assert.False(Formlar.skayarlari.dsydegistir.Enabled)
                       End Sub)
    End Sub

    <Fact>
    Public Sub KullaniciEklemeYetkiVerirVeHatalariReddeder()
        ' skayarlari is reopened before each of the first three adds. After that, the refused adds
        ' leave it open for the next try. YONETICI2 gets "Y" from the checked admin box, and
        ' OKUYUCU2 gets "". Only three rows remain: the first user plus these two.
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.omdguvenlik)
                           KullaniciFormuDoldur("YONETICI2", "gizli123", "gizli123", True)
                           Ekran.Tikla(Formlar.skayarlari.dkoekle)
                           Ekran.Tikla(Formlar.skutuphanem.omdguvenlik)
                           KullaniciFormuDoldur("OKUYUCU2", "gizli123", "gizli123")
                           Ekran.Tikla(Formlar.skayarlari.dkoekle)
                           Ekran.Tikla(Formlar.skutuphanem.omdguvenlik)
                           KullaniciFormuDoldur("OKUYUCU2", "gizli123", "gizli123")
                           Ekran.Tikla(Formlar.skayarlari.dkoekle)
                           Assert.Equal("Bu isimde zaten bir kullanıcı var." & vbCr & "Başka bir isim deneyiniz.", ekran.SonMesaj)
                           ' "KISA" has four characters, below the six named in the message.
                           KullaniciFormuDoldur("KISA", "gizli123", "gizli123")
                           Ekran.Tikla(Formlar.skayarlari.dkoekle)
                           Assert.Equal("Kullanıcı adınız veya parolanız '6' karakterden az olamaz!", ekran.SonMesaj)
                           KullaniciFormuDoldur("OKUYUCU3", "gizli123", "gizli999")
                           Ekran.Tikla(Formlar.skayarlari.dkoekle)
                           Assert.Equal("Girdiğniz parolalar uyuşmuyor lütfen tekrar deneyiniz.", ekran.SonMesaj)
                       End Sub)
        Assert.Equal("Y", Durum("YONETICI2"))
        Assert.Equal("", Durum("OKUYUCU2"))
        Assert.Equal(3, Veri("SELECT * FROM Kullanici_Kayit").Rows.Count)
    End Sub

    <Fact>
    Public Sub ParolaDegisirVeSonrakiGiristeGecer()
        ' The change-password fields check the old password first. "yanlis99" is refused and
        ' "gizli123" is accepted, and the new password then works at the next login.
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI", "OKUYUCU1")
                           Ekran.Tikla(Formlar.skutuphanem.omdguvenlik)
                           Dim ayarlar = Formlar.skayarlari
                           ayarlar.ksdkadi.Text = "OKUYUCU1" : ayarlar.ksdparola.Text = "yanlis99"
                           ayarlar.ksdyparola.Text = "yeni1234" : ayarlar.ksdyptekrar.Text = "yeni1234"
                           Ekran.Tikla(ayarlar.dsdegistir)
                           Assert.Equal("Girdiğiniz bilgiler hatalı.", ekran.SonMesaj)
                           ayarlar.ksdkadi.Text = "OKUYUCU1" : ayarlar.ksdparola.Text = "gizli123"
                           ayarlar.ksdyparola.Text = "yeni1234" : ayarlar.ksdyptekrar.Text = "yeni1234"
                           Ekran.Tikla(ayarlar.dsdegistir)
                           Assert.Equal("Yeni şifreniz geçerlidir.", ekran.SonMesaj)
                           OturumuDegistir(ekran, "OKUYUCU1", "yeni1234")
                           Assert.Equal("OKUYUCU1", Formlar.skutuphanem.kul)
                       End Sub)
    End Sub

    <Fact>
    Public Sub YetkiDegisirAmaAktifVeAnaYoneticiDegismez()
        ' The right-change button writes "Y" or "" from the admin box. It refuses the logged-in
        ' user itself. When run by a "Y" user, it also refuses the "AY" user, so KUTUPHANECI keeps
        ' "AY" to the end.
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI", "OKUYUCU1")
                           Ekran.Tikla(Formlar.skutuphanem.omdguvenlik)
                           Dim ayarlar = Formlar.skayarlari
                           ayarlar.kkadi.Text = "OKUYUCU1" : ayarlar.kntyonetici.Checked = True
                           Ekran.Tikla(ayarlar.dsydegistir)
                           Assert.Equal("Y", Durum("OKUYUCU1"))
                           ayarlar.kkadi.Text = "OKUYUCU1" : ayarlar.kntyonetici.Checked = False
                           Ekran.Tikla(ayarlar.dsydegistir)
                           Assert.Equal("", Durum("OKUYUCU1"))
                           ayarlar.kkadi.Text = "KUTUPHANECI"
                           Ekran.Tikla(ayarlar.dsydegistir)
                           Assert.Equal("Aktif olan bir kullanıcının yetkisi değiştirilemez.", ekran.SonMesaj)
                           ayarlar.kkadi.Text = "OKUYUCU1" : ayarlar.kntyonetici.Checked = True
                           Ekran.Tikla(ayarlar.dsydegistir)
                           OturumuDegistir(ekran, "OKUYUCU1", "gizli123")
                           Ekran.Tikla(Formlar.skutuphanem.omdguvenlik)
                           Formlar.skayarlari.kkadi.Text = "KUTUPHANECI"
                           Ekran.Tikla(Formlar.skayarlari.dsydegistir)
                           Assert.Equal("Belirtilen kullanıcı adı yok, yada yetkisi değiştirilemiyor.", ekran.SonMesaj)
                       End Sub)
        Assert.Equal("AY", Durum("KUTUPHANECI"))
    End Sub

    <Fact>
    Public Sub ParolamiUnuttumSoruyuSorar()
        ' An empty name gives the hint message. With a name, the queued answer "TEKİR" matches the
        ' answer that KullaniciFormuDoldur stored. The question 'KEDİ' appears in the message
        ' before the password is shown, and the password is also put into kparola. A wrong answer
        ' and an unknown name each give their own message.
        Ekran.Calistir(Sub(ekran)
                           Dim giris = Formlar.sgiris
                           giris.Show()
                           KullaniciEkle("KUTUPHANECI", "gizli123")
                           Ekran.Tikla(giris.epunuttum)
                           Assert.Equal("Kullanıcı adınızı yazın ve tekrar 'Parolamı Unuttum' seçenğini tıklayın.", ekran.SonMesaj)
                           giris.kkadi.Text = "KUTUPHANECI"
                           ekran.Cevap("TEKİR")
                           Ekran.Tikla(giris.epunuttum)
                           Assert.Contains("'KEDİ'", ekran.Mesajlar(ekran.Mesajlar.Count - 2))
                           Assert.Equal("Lütfen şifrenizi not edin." & vbCr & "' gizli123 '", ekran.SonMesaj)
                           Assert.Equal("gizli123", giris.kparola.Text)
                           ekran.Cevap("KÖPEK")
                           Ekran.Tikla(giris.epunuttum)
                           Assert.Equal("Verilen cevap doğru değil ya da iptal ettiniz.", ekran.SonMesaj)
                           giris.kkadi.Text = "YABANCI"
                           Ekran.Tikla(giris.epunuttum)
                           Assert.Equal("Belirtilen kullanıcı bulunamadı.", ekran.SonMesaj)
                       End Sub)
    End Sub

    ''' <summary>
    ''' The login dialog is disposed once it closes: Mono leaves it tied to the window that was
    ''' active, and the garbage collector would dispose it after that window when the program ends.
    ''' </summary>
    Private Shared Sub GirisFormuBirakildi()
        ' The field m_sgiris is read directly because the My.Forms property would create a fresh
        ' instance when it is Nothing or disposed, which would hide the condition checked here.
        Assert.True(Logon.My.MyProject.Forms.m_sgiris Is Nothing OrElse Logon.My.MyProject.Forms.m_sgiris.IsDisposed)
    End Sub

    <Fact>
    Public Sub CikisVeIptalProgramiKapatir()
        ' The login form must be released both after the first login and after a session change.
        ' The Çıkış menu then leaves no visible form.
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           GirisFormuBirakildi()
                           OturumuDegistir(ekran, "KUTUPHANECI", "gizli123")
                           GirisFormuBirakildi()
                           Ekran.Tikla(Formlar.skutuphanem.ÇıkışToolStripMenuItem)
                           Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.Visible)
                       End Sub)
        ' Application.Run starts the program from its beginning. Cancelling at the login form ends
        ' it with no visible form and the login form released.
        Ekran.Calistir(Sub(ekran)
                           ekran.Acilinca("sgiris", Sub(f) Ekran.Tikla(Formlar.sgiris.diptal))
                           Logon.My.MyProject.Application.Run({})
                           Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.Visible)
                           GirisFormuBirakildi()
                       End Sub)
    End Sub

    <Fact>
    Public Sub VeriDosyasiYoksaProgramAcilmazVeDosyaYaratmaz()
        ' Without data.mdb, the start shows the "data not reachable" message. The check after the
        ' run shows that no new data.mdb was created in its place.
        Ekran.Calistir(Sub(ekran)
                           IO.File.Delete(ProgramDosyasi("data.mdb"))
                           Logon.My.MyProject.Application.Run({})
                           Assert.StartsWith("Gerekli olan verilere ulaşılamadığı için program başlatılamadı.", ekran.SonMesaj)
                       End Sub)
        Assert.False(IO.File.Exists(ProgramDosyasi("data.mdb")))
    End Sub
End Class
