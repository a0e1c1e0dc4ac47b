''' <summary>
''' Shows a fixed help text for whichever node is chosen in the ayardim tree. Selecting a node looks
''' up its Name and writes the matching string into eyardim, replacing what was there. The dkapat
''' button disposes of the form. The two handlers share no state beyond these controls.
''' </summary>
Public Class syardim

    ''' <summary>
    ''' Runs after each selection change in ayardim, so eyardim shows the text for the most recently
    ''' chosen node.
    ''' </summary>
    Private Sub ayardim_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ayardim.AfterSelect
        ' Matching uses the node's Name key, not its visible Text. A node whose Name matches no
        ' Case leaves eyardim showing the previous text.
        Select Case e.Node.Name
            Case "k"
                eyardim.Text = "HOŞGELDİNİZ."
            Case "i"
                ' Parts are joined with vbCr, the carriage-return character, to put each piece on
                ' its own line.
                eyardim.Text = "Deniz KAYA" & vbCr & "-" & vbCr & "iletisim@ornek.example"
            Case "h"
                eyardim.Text = "KÜTÜPHANEM Ver. 1.0.0.0" & vbCr & "<>" & vbCr & "Programlama: Deniz KAYA" & vbCr & "Veri Tabanı: Selin KARA" & vbCr & "Tasarım: Örnek Grafik"
            Case "kgy"
                ' The kgy node gets only a prompt to pick a sub-item, not help content of its own.
                eyardim.Text = "Lütfen alt menüden seçim yapınız."
            Case "kgyke"
                ' The & _ continuation makes the two literals one string, with vbCr between them.
                eyardim.Text = "Formunuzda sizden istenilen bilgileri girdikten sonra, 'KAYDET' düğmesine basınız. Eğer size uyarı mesajları geliyor ise uyarı mesajına göre istenilen bilgileri girip tekrar deneyiniz." & _
                vbCr & "Program zorunlu olan bilgileri sizden isteyecektir. Bu bilgileri girmeden kayıt işleminizin tamamlanamyacağını unutmayın!"
            Case "kgyd"
                eyardim.Text = "Kayıt düzeltme her formda aynı formattadır. Düzeltilmek istenilen kayıt fare ile çift tıklanır ve kayıtlar ilgili kutucuklara gönderilir. İlgili kutucuklarda düzenlemeler yapıldıktan sonra 'DÜZENLE' düğmesine basmanız yeterli olacaktır. Program sizi hata oluştuğunda yönlendirecektir."
            Case "kgys"
                eyardim.Text = "Silinmek istenilen kayıt seçili olmalıdır. Formda siz 'SİL' düğmesine bastığınızda seçili olan kayıtı size gösterecektir. Kabul veya Red edebilirsiniz. Silinen kayıtın geri yüklenemeyeceğini unutmayınız."
            Case "kr"
                eyardim.Text = "Raporlamada kullanılan kağıt boyutu (A4)'tür. Raporlar kısmında hangi rapor ne için olduğu açıkca belirtilmektedir."
            Case "kg"
                eyardim.Text = "Kullancı oluşturma ve şifre değişikliği işlemleriniz buradan yapılmaktadır. Yeni kullanıcı oluşturduktan sonra Kütüphanem'i kullanmaya başlayabilirsiniz. Her kullanıcı yönetici olarak işlem göremez. Yalnızca 'YÖNETİCİ' Yetkisine sahip olan kullanıcılar işlem yapabilirler. 'ADMIN' olan kullanıcılar kayıt, silme ve düzeltme yapamazlar. Raporlardan, Özlü Sözlerden, Kitap Türü ve Edinim Türü kayıtlarını yapabilir ve silebilirler."
            Case "kdg"
                eyardim.Text = "Emanet kayıt formunda kırmızı renkte görünen kayıtlar; Emanetin teslim tarihinin geçmiş ve halen iadesinin gerçekleşmediğini gösterir." & vbCr & "Talep kayıt formunda açık mavi tonda görünen kayıtlar; bu talebin karşılandığını gösterir."
        End Select
    End Sub

    Private Sub dkapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dkapat.Click
        ' Disposing releases the form and its controls when dkapat is clicked.
        Dispose()
        Close()
    End Sub
End Class
