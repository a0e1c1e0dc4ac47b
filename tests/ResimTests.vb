Imports System.Drawing
Imports Logon.Tests.Ekran
Imports Logon.Tests.GirisTests
Imports Logon.Tests.KitapTests
Imports Logon.Tests.EmanetTests

''' <summary>Photos of books (skkayit) and members (sukayit), saved, shown and deleted.</summary>
Public Class ResimTests

    ''' <summary>A 40 x 30 red picture to pick in the file dialog.</summary>
    Friend Shared Function Fotograf() As String
        ' A folder of its own: Mono's file dialog makes thumbnails of the pictures in the folder.
        Dim yol = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "kutuphanem-foto")).FullName, "foto.jpg")
        ' A width of 40 tells this picture apart from the 16-pixel-wide image shown for records
        ' that have no picture.
        Using resim As New Bitmap(40, 30)
            Graphics.FromImage(resim).Clear(Color.Red)
            ' Saving as JPEG means colours read back are close to red, not exactly red.
            resim.Save(yol, Imaging.ImageFormat.Jpeg)
        End Using
        ' Every call writes to the same path, so each call replaces the previous picture.
        Return yol
    End Function

    <Fact>
    Public Sub KitapResmiKaydedilirGosterilirVeSilinir()
        ' The picture file name joins the book's number and its title, here 1 and the title of the
        ' first book saved.
        Dim dosya = ProgramDosyasi("Resimler", "Kitaplar", "1SEFİLLER.jpg")
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           KitapEkraniniAc(ekran)
                           Dim k = Formlar.skkayit
                           KitapKaydet("SEFİLLER", resimle:=ekran)
                           Assert.True(IO.File.Exists(dosya))
                           KitapKaydet("ÇALIKUŞU")
                           k.Kitap_KayitDataGridView.CurrentCell = k.Kitap_KayitDataGridView.Rows(0).Cells(0)
                           Assert.Equal(40, k.rkitap.Image.Width)
                           k.Kitap_KayitDataGridView.CurrentCell = k.Kitap_KayitDataGridView.Rows(1).Cells(0)
                           ' The second book has no picture, so a 16-pixel-wide image is shown
                           ' instead.
                           Assert.Equal(16, k.rkitap.Image.Width)
                           Ekran.Tikla(k.drsil)
                           ' Deleting the picture of a book that has none gives a message and
                           ' touches no file.
                           Assert.Equal("Belirtilen kayıta ait resim yok.", ekran.SonMesaj)
                           k.Kitap_KayitDataGridView.CurrentCell = k.Kitap_KayitDataGridView.Rows(0).Cells(0)
                           Ekran.Tikla(k.drsil)
                           Assert.False(IO.File.Exists(dosya))
                           Ekran.CiftTikla(k.Kitap_KayitDataGridView, 0)
                           ekran.Cevap(Fotograf())
                           ' The queued path answers the file dialog opened by drekle. dduzenle
                           ' then saves the edit and writes the picture file again.
                           Ekran.Tikla(k.drekle)
                           Ekran.Tikla(k.dduzenle)
                           Assert.True(IO.File.Exists(dosya))
                           k.Kitap_KayitDataGridView.CurrentCell = k.Kitap_KayitDataGridView.Rows(0).Cells(0)
                           ' The book is deleted only after the queued Yes confirms it, and its
                           ' picture file goes with it.
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(k.dsil)
                           Assert.False(IO.File.Exists(dosya))
                           ' A title that cannot name a file: the book is saved or edited all the same, and only the picture is reported.
                           KitapKaydet("1/2", resimle:=ekran)
                           ' The message about the title that cannot be a file name is the
                           ' second-to-last one. A further message follows it.
                           Assert.StartsWith("'1/2'", ekran.Mesajlar(ekran.Mesajlar.Count - 2))
                           ' The title box is disabled once the save finishes, even though the
                           ' picture failed.
                           Assert.False(k.kkadi.Enabled)
                           Ekran.CiftTikla(k.Kitap_KayitDataGridView, 0)
                           k.kkadi.Text = "3/4"
                           ekran.Cevap(Fotograf())
                           Ekran.Tikla(k.drekle)
                           Ekran.Tikla(k.dduzenle)
                           ' The edit also finishes, and leaves the title box disabled, although
                           ' "3/4" cannot name a picture file either.
                           Assert.False(k.kkadi.Enabled)
                       End Sub)
        ' "3/4" was only ever entered as an edit, and it sorts before "1/2" by ID. So the edit
        ' renamed an earlier book instead of adding a row, and both titles that have slashes were
        ' stored.
        Assert.Equal({"3/4", "1/2"}, Veri("SELECT KITABIN_ADI FROM Kitap_Kayit ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub UyeResmiKaydedilirGosterilirVeSilinir()
        ' Member pictures are named after the member's name alone, with no number in front.
        Dim dosya = ProgramDosyasi("Resimler", "Uyeler", "ALİ VELİ.jpg")
        Ekran.Calistir(Sub(ekran)
                           AnaPencere(ekran, "KUTUPHANECI")
                           Ekran.Tikla(Formlar.skutuphanem.ÜyeKayıtToolStripMenuItem)
                           Dim u = Formlar.sukayit
                           UyeKaydet("ALİ VELİ", resimle:=ekran)
                           Assert.True(IO.File.Exists(dosya))
                           UyeKaydet("AYŞE FATMA")
                           u.Uye_KayitDataGridView.CurrentCell = u.Uye_KayitDataGridView.Rows(0).Cells(0)
                           Assert.Equal(40, u.ruye.Image.Width)
                           u.Uye_KayitDataGridView.CurrentCell = u.Uye_KayitDataGridView.Rows(1).Cells(0)
                           ' The member without a picture shows the 16-pixel-wide image.
                           Assert.Equal(16, u.ruye.Image.Width)
                           Ekran.Tikla(u.drsil)
                           ' Deleting a picture the selected member does not have only gives a
                           ' message.
                           Assert.Equal("Seçilen Üye'ye ait resim yok.", ekran.SonMesaj)
                           u.Uye_KayitDataGridView.CurrentCell = u.Uye_KayitDataGridView.Rows(0).Cells(0)
                           Ekran.Tikla(u.drsil)
                           Assert.False(IO.File.Exists(dosya))
                           Ekran.CiftTikla(u.Uye_KayitDataGridView, 0)
                           ekran.Cevap(Fotograf())
                           Ekran.Tikla(u.drekle)
                           ' After the double-click, the queued path answers drekle's file dialog.
                           ' Saving the edit then rewrites the file that was just removed.
                           Ekran.Tikla(u.dduzenle)
                           Assert.True(IO.File.Exists(dosya))
                           u.Uye_KayitDataGridView.CurrentCell = u.Uye_KayitDataGridView.Rows(0).Cells(0)
                           ' Deleting the member needs the queued Yes, and the member's picture
                           ' file is removed along with the record.
                           ekran.Cevap(MsgBoxResult.Yes)
                           Ekran.Tikla(u.dsil)
                           Assert.False(IO.File.Exists(dosya))
                       End Sub)
    End Sub
End Class
