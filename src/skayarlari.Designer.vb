<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class skayarlari
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.kkadi = New System.Windows.Forms.TextBox
        Me.kparola = New System.Windows.Forms.TextBox
        Me.ekadi = New System.Windows.Forms.Label
        Me.eparola = New System.Windows.Forms.Label
        Me.dsdegistir = New System.Windows.Forms.Button
        Me.dkapat = New System.Windows.Forms.Button
        Me.dkoekle = New System.Windows.Forms.Button
        Me.kyptekrar = New System.Windows.Forms.TextBox
        Me.ksdyparola = New System.Windows.Forms.TextBox
        Me.eyptekrar = New System.Windows.Forms.Label
        Me.esdyparola = New System.Windows.Forms.Label
        Me.eavsoyad = New System.Windows.Forms.Label
        Me.kavsoyadi = New System.Windows.Forms.TextBox
        Me.kntyonetici = New System.Windows.Forms.CheckBox
        Me.DataDataSet = New Logon.DataDataSet
        Me.Kullanici_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kullanici_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Kullanici_KayitTableAdapter
        Me.eyardim = New System.Windows.Forms.Label
        Me.dsydegistir = New System.Windows.Forms.Button
        Me.sekme = New System.Windows.Forms.TabControl
        Me.sekmeykullanici = New System.Windows.Forms.TabPage
        Me.kphcevabiniz = New System.Windows.Forms.TextBox
        Me.kphsorunuz = New System.Windows.Forms.TextBox
        Me.ephcevabiniz = New System.Windows.Forms.Label
        Me.ephsorunuz = New System.Windows.Forms.Label
        Me.sekmesdegistir = New System.Windows.Forms.TabPage
        Me.ksdkadi = New System.Windows.Forms.TextBox
        Me.ksdparola = New System.Windows.Forms.TextBox
        Me.esdkadi = New System.Windows.Forms.Label
        Me.esdparola = New System.Windows.Forms.Label
        Me.esdyptekrar = New System.Windows.Forms.Label
        Me.ksdyptekrar = New System.Windows.Forms.TextBox
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kullanici_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sekme.SuspendLayout()
        Me.sekmeykullanici.SuspendLayout()
        Me.sekmesdegistir.SuspendLayout()
        Me.SuspendLayout()
        '
        'kkadi
        '
        Me.kkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkadi.ForeColor = System.Drawing.Color.Navy
        Me.kkadi.Location = New System.Drawing.Point(227, 45)
        Me.kkadi.MaxLength = 12
        Me.kkadi.Name = "kkadi"
        Me.kkadi.Size = New System.Drawing.Size(100, 21)
        Me.kkadi.TabIndex = 1
        '
        'kparola
        '
        Me.kparola.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kparola.ForeColor = System.Drawing.Color.Navy
        Me.kparola.Location = New System.Drawing.Point(227, 73)
        Me.kparola.MaxLength = 12
        Me.kparola.Name = "kparola"
        Me.kparola.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.kparola.Size = New System.Drawing.Size(100, 21)
        Me.kparola.TabIndex = 2
        '
        'ekadi
        '
        Me.ekadi.AutoSize = True
        Me.ekadi.Location = New System.Drawing.Point(5, 53)
        Me.ekadi.Name = "ekadi"
        Me.ekadi.Size = New System.Drawing.Size(90, 13)
        Me.ekadi.TabIndex = 10
        Me.ekadi.Text = "KULLANICI ADI"
        '
        'eparola
        '
        Me.eparola.AutoSize = True
        Me.eparola.Location = New System.Drawing.Point(5, 81)
        Me.eparola.Name = "eparola"
        Me.eparola.Size = New System.Drawing.Size(52, 13)
        Me.eparola.TabIndex = 11
        Me.eparola.Text = "PAROLA"
        '
        'dsdegistir
        '
        Me.dsdegistir.Location = New System.Drawing.Point(145, 166)
        Me.dsdegistir.Name = "dsdegistir"
        Me.dsdegistir.Size = New System.Drawing.Size(183, 23)
        Me.dsdegistir.TabIndex = 4
        Me.dsdegistir.Text = "ŞİFREYİ DEĞİŞTİR"
        Me.dsdegistir.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(7, 359)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(337, 23)
        Me.dkapat.TabIndex = 9
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'dkoekle
        '
        Me.dkoekle.Location = New System.Drawing.Point(147, 208)
        Me.dkoekle.Name = "dkoekle"
        Me.dkoekle.Size = New System.Drawing.Size(183, 23)
        Me.dkoekle.TabIndex = 7
        Me.dkoekle.Text = "KULLANICI OLARAK EKLE"
        Me.dkoekle.UseVisualStyleBackColor = True
        '
        'kyptekrar
        '
        Me.kyptekrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kyptekrar.ForeColor = System.Drawing.Color.Navy
        Me.kyptekrar.Location = New System.Drawing.Point(228, 100)
        Me.kyptekrar.MaxLength = 12
        Me.kyptekrar.Name = "kyptekrar"
        Me.kyptekrar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.kyptekrar.Size = New System.Drawing.Size(100, 21)
        Me.kyptekrar.TabIndex = 3
        '
        'ksdyparola
        '
        Me.ksdyparola.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ksdyparola.ForeColor = System.Drawing.Color.Navy
        Me.ksdyparola.Location = New System.Drawing.Point(228, 72)
        Me.ksdyparola.MaxLength = 12
        Me.ksdyparola.Name = "ksdyparola"
        Me.ksdyparola.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ksdyparola.Size = New System.Drawing.Size(100, 21)
        Me.ksdyparola.TabIndex = 2
        '
        'eyptekrar
        '
        Me.eyptekrar.AutoSize = True
        Me.eyptekrar.Location = New System.Drawing.Point(6, 108)
        Me.eyptekrar.Name = "eyptekrar"
        Me.eyptekrar.Size = New System.Drawing.Size(109, 13)
        Me.eyptekrar.TabIndex = 12
        Me.eyptekrar.Text = "PAROLA (TEKRAR)"
        '
        'esdyparola
        '
        Me.esdyparola.AutoSize = True
        Me.esdyparola.Location = New System.Drawing.Point(6, 80)
        Me.esdyparola.Name = "esdyparola"
        Me.esdyparola.Size = New System.Drawing.Size(80, 13)
        Me.esdyparola.TabIndex = 7
        Me.esdyparola.Text = "YENİ PAROLA"
        '
        'eavsoyad
        '
        Me.eavsoyad.AutoSize = True
        Me.eavsoyad.Location = New System.Drawing.Point(5, 26)
        Me.eavsoyad.Name = "eavsoyad"
        Me.eavsoyad.Size = New System.Drawing.Size(80, 13)
        Me.eavsoyad.TabIndex = 9
        Me.eavsoyad.Text = "AD VE SOYAD"
        '
        'kavsoyadi
        '
        Me.kavsoyadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kavsoyadi.ForeColor = System.Drawing.Color.Navy
        Me.kavsoyadi.Location = New System.Drawing.Point(144, 18)
        Me.kavsoyadi.MaxLength = 30
        Me.kavsoyadi.Name = "kavsoyadi"
        Me.kavsoyadi.Size = New System.Drawing.Size(183, 21)
        Me.kavsoyadi.TabIndex = 0
        '
        'kntyonetici
        '
        Me.kntyonetici.AutoSize = True
        Me.kntyonetici.Location = New System.Drawing.Point(227, 185)
        Me.kntyonetici.Name = "kntyonetici"
        Me.kntyonetici.Size = New System.Drawing.Size(78, 17)
        Me.kntyonetici.TabIndex = 6
        Me.kntyonetici.Text = "YÖNETİCİ"
        Me.kntyonetici.UseVisualStyleBackColor = True
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kullanici_KayitBindingSource
        '
        Me.Kullanici_KayitBindingSource.DataMember = "Kullanici_Kayit"
        Me.Kullanici_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Kullanici_KayitTableAdapter
        '
        Me.Kullanici_KayitTableAdapter.ClearBeforeFill = True
        '
        'eyardim
        '
        Me.eyardim.ForeColor = System.Drawing.Color.DarkRed
        Me.eyardim.Location = New System.Drawing.Point(8, 308)
        Me.eyardim.Name = "eyardim"
        Me.eyardim.Size = New System.Drawing.Size(340, 48)
        Me.eyardim.TabIndex = 17
        Me.eyardim.Text = "İlk alınan kullanıcı 'YÖNETİCİ'dir. Diğer kullanıcıların yetkisini sadece 'YÖNETİC" & _
            "İ' verebilir. 'YÖNETİCİ' tarafından açılmayan kullanıcılar 'KISITLI' kullanıcıdır" & _
            "."
        '
        'dsydegistir
        '
        Me.dsydegistir.Location = New System.Drawing.Point(147, 237)
        Me.dsydegistir.Name = "dsydegistir"
        Me.dsydegistir.Size = New System.Drawing.Size(183, 23)
        Me.dsydegistir.TabIndex = 8
        Me.dsydegistir.Text = "SADECE YETKİSİNİ DEĞİŞTİR"
        Me.dsydegistir.UseVisualStyleBackColor = True
        '
        'sekme
        '
        Me.sekme.Controls.Add(Me.sekmeykullanici)
        Me.sekme.Controls.Add(Me.sekmesdegistir)
        Me.sekme.Location = New System.Drawing.Point(7, 9)
        Me.sekme.Name = "sekme"
        Me.sekme.SelectedIndex = 0
        Me.sekme.Size = New System.Drawing.Size(341, 296)
        Me.sekme.TabIndex = 0
        '
        'sekmeykullanici
        '
        Me.sekmeykullanici.Controls.Add(Me.kphcevabiniz)
        Me.sekmeykullanici.Controls.Add(Me.kphsorunuz)
        Me.sekmeykullanici.Controls.Add(Me.ephcevabiniz)
        Me.sekmeykullanici.Controls.Add(Me.ephsorunuz)
        Me.sekmeykullanici.Controls.Add(Me.kavsoyadi)
        Me.sekmeykullanici.Controls.Add(Me.dsydegistir)
        Me.sekmeykullanici.Controls.Add(Me.kntyonetici)
        Me.sekmeykullanici.Controls.Add(Me.kkadi)
        Me.sekmeykullanici.Controls.Add(Me.kparola)
        Me.sekmeykullanici.Controls.Add(Me.ekadi)
        Me.sekmeykullanici.Controls.Add(Me.eparola)
        Me.sekmeykullanici.Controls.Add(Me.eavsoyad)
        Me.sekmeykullanici.Controls.Add(Me.eyptekrar)
        Me.sekmeykullanici.Controls.Add(Me.kyptekrar)
        Me.sekmeykullanici.Controls.Add(Me.dkoekle)
        Me.sekmeykullanici.Location = New System.Drawing.Point(4, 22)
        Me.sekmeykullanici.Name = "sekmeykullanici"
        Me.sekmeykullanici.Padding = New System.Windows.Forms.Padding(3)
        Me.sekmeykullanici.Size = New System.Drawing.Size(333, 270)
        Me.sekmeykullanici.TabIndex = 0
        Me.sekmeykullanici.Text = "KULLANICI İŞLEMLERİ"
        Me.sekmeykullanici.UseVisualStyleBackColor = True
        '
        'kphcevabiniz
        '
        Me.kphcevabiniz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kphcevabiniz.ForeColor = System.Drawing.Color.Navy
        Me.kphcevabiniz.Location = New System.Drawing.Point(227, 153)
        Me.kphcevabiniz.MaxLength = 15
        Me.kphcevabiniz.Name = "kphcevabiniz"
        Me.kphcevabiniz.Size = New System.Drawing.Size(100, 21)
        Me.kphcevabiniz.TabIndex = 5
        '
        'kphsorunuz
        '
        Me.kphsorunuz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kphsorunuz.ForeColor = System.Drawing.Color.Navy
        Me.kphsorunuz.Location = New System.Drawing.Point(227, 127)
        Me.kphsorunuz.MaxLength = 15
        Me.kphsorunuz.Name = "kphsorunuz"
        Me.kphsorunuz.Size = New System.Drawing.Size(100, 21)
        Me.kphsorunuz.TabIndex = 4
        '
        'ephcevabiniz
        '
        Me.ephcevabiniz.AutoSize = True
        Me.ephcevabiniz.Location = New System.Drawing.Point(6, 161)
        Me.ephcevabiniz.Name = "ephcevabiniz"
        Me.ephcevabiniz.Size = New System.Drawing.Size(192, 13)
        Me.ephcevabiniz.TabIndex = 14
        Me.ephcevabiniz.Text = "PAROLA HATIRLATMA CEVABINIZ"
        '
        'ephsorunuz
        '
        Me.ephsorunuz.AutoSize = True
        Me.ephsorunuz.Location = New System.Drawing.Point(6, 135)
        Me.ephsorunuz.Name = "ephsorunuz"
        Me.ephsorunuz.Size = New System.Drawing.Size(192, 13)
        Me.ephsorunuz.TabIndex = 13
        Me.ephsorunuz.Text = "PAROLA HATIRLATMA SORUNUZ?"
        '
        'sekmesdegistir
        '
        Me.sekmesdegistir.Controls.Add(Me.ksdkadi)
        Me.sekmesdegistir.Controls.Add(Me.ksdparola)
        Me.sekmesdegistir.Controls.Add(Me.esdkadi)
        Me.sekmesdegistir.Controls.Add(Me.esdparola)
        Me.sekmesdegistir.Controls.Add(Me.esdyparola)
        Me.sekmesdegistir.Controls.Add(Me.dsdegistir)
        Me.sekmesdegistir.Controls.Add(Me.ksdyparola)
        Me.sekmesdegistir.Controls.Add(Me.esdyptekrar)
        Me.sekmesdegistir.Controls.Add(Me.ksdyptekrar)
        Me.sekmesdegistir.Location = New System.Drawing.Point(4, 22)
        Me.sekmesdegistir.Name = "sekmesdegistir"
        Me.sekmesdegistir.Padding = New System.Windows.Forms.Padding(3)
        Me.sekmesdegistir.Size = New System.Drawing.Size(333, 270)
        Me.sekmesdegistir.TabIndex = 1
        Me.sekmesdegistir.Text = "ŞİFRE DEĞİŞTİR"
        Me.sekmesdegistir.UseVisualStyleBackColor = True
        '
        'ksdkadi
        '
        Me.ksdkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ksdkadi.ForeColor = System.Drawing.Color.Navy
        Me.ksdkadi.Location = New System.Drawing.Point(228, 17)
        Me.ksdkadi.MaxLength = 12
        Me.ksdkadi.Name = "ksdkadi"
        Me.ksdkadi.Size = New System.Drawing.Size(100, 21)
        Me.ksdkadi.TabIndex = 0
        '
        'ksdparola
        '
        Me.ksdparola.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ksdparola.ForeColor = System.Drawing.Color.Navy
        Me.ksdparola.Location = New System.Drawing.Point(228, 45)
        Me.ksdparola.MaxLength = 12
        Me.ksdparola.Name = "ksdparola"
        Me.ksdparola.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ksdparola.Size = New System.Drawing.Size(100, 21)
        Me.ksdparola.TabIndex = 1
        '
        'esdkadi
        '
        Me.esdkadi.AutoSize = True
        Me.esdkadi.Location = New System.Drawing.Point(6, 25)
        Me.esdkadi.Name = "esdkadi"
        Me.esdkadi.Size = New System.Drawing.Size(90, 13)
        Me.esdkadi.TabIndex = 5
        Me.esdkadi.Text = "KULLANICI ADI"
        '
        'esdparola
        '
        Me.esdparola.AutoSize = True
        Me.esdparola.Location = New System.Drawing.Point(6, 53)
        Me.esdparola.Name = "esdparola"
        Me.esdparola.Size = New System.Drawing.Size(52, 13)
        Me.esdparola.TabIndex = 6
        Me.esdparola.Text = "PAROLA"
        '
        'esdyptekrar
        '
        Me.esdyptekrar.AutoSize = True
        Me.esdyptekrar.Location = New System.Drawing.Point(6, 107)
        Me.esdyptekrar.Name = "esdyptekrar"
        Me.esdyptekrar.Size = New System.Drawing.Size(137, 13)
        Me.esdyptekrar.TabIndex = 8
        Me.esdyptekrar.Text = "YENİ PAROLA (TEKRAR)"
        '
        'ksdyptekrar
        '
        Me.ksdyptekrar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ksdyptekrar.ForeColor = System.Drawing.Color.Navy
        Me.ksdyptekrar.Location = New System.Drawing.Point(228, 99)
        Me.ksdyptekrar.MaxLength = 12
        Me.ksdyptekrar.Name = "ksdyptekrar"
        Me.ksdyptekrar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ksdyptekrar.Size = New System.Drawing.Size(100, 21)
        Me.ksdyptekrar.TabIndex = 3
        '
        'skayarlari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(355, 386)
        Me.Controls.Add(Me.sekme)
        Me.Controls.Add(Me.eyardim)
        Me.Controls.Add(Me.dkapat)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "skayarlari"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Kullanıcı Ayarları"
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kullanici_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sekme.ResumeLayout(False)
        Me.sekmeykullanici.ResumeLayout(False)
        Me.sekmeykullanici.PerformLayout()
        Me.sekmesdegistir.ResumeLayout(False)
        Me.sekmesdegistir.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kkadi As System.Windows.Forms.TextBox
    Friend WithEvents kparola As System.Windows.Forms.TextBox
    Friend WithEvents ekadi As System.Windows.Forms.Label
    Friend WithEvents eparola As System.Windows.Forms.Label
    Friend WithEvents dsdegistir As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents dkoekle As System.Windows.Forms.Button
    Friend WithEvents kyptekrar As System.Windows.Forms.TextBox
    Friend WithEvents ksdyparola As System.Windows.Forms.TextBox
    Friend WithEvents eyptekrar As System.Windows.Forms.Label
    Friend WithEvents esdyparola As System.Windows.Forms.Label
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Kullanici_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kullanici_KayitTableAdapter As Logon.DataDataSetTableAdapters.Kullanici_KayitTableAdapter
    Friend WithEvents eavsoyad As System.Windows.Forms.Label
    Friend WithEvents kavsoyadi As System.Windows.Forms.TextBox
    Friend WithEvents kntyonetici As System.Windows.Forms.CheckBox
    Friend WithEvents eyardim As System.Windows.Forms.Label
    Friend WithEvents dsydegistir As System.Windows.Forms.Button
    Friend WithEvents sekme As System.Windows.Forms.TabControl
    Friend WithEvents sekmeykullanici As System.Windows.Forms.TabPage
    Friend WithEvents sekmesdegistir As System.Windows.Forms.TabPage
    Friend WithEvents ksdkadi As System.Windows.Forms.TextBox
    Friend WithEvents ksdparola As System.Windows.Forms.TextBox
    Friend WithEvents esdkadi As System.Windows.Forms.Label
    Friend WithEvents esdparola As System.Windows.Forms.Label
    Friend WithEvents esdyptekrar As System.Windows.Forms.Label
    Friend WithEvents ksdyptekrar As System.Windows.Forms.TextBox
    Friend WithEvents kphcevabiniz As System.Windows.Forms.TextBox
    Friend WithEvents kphsorunuz As System.Windows.Forms.TextBox
    Friend WithEvents ephcevabiniz As System.Windows.Forms.Label
    Friend WithEvents ephsorunuz As System.Windows.Forms.Label
End Class
