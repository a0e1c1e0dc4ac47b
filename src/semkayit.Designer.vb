Partial Class semkayit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ebno = New System.Windows.Forms.Label
        Me.eedinim = New System.Windows.Forms.Label
        Me.eyayinevi = New System.Windows.Forms.Label
        Me.eturu = New System.Windows.Forms.Label
        Me.ecsadelestirme = New System.Windows.Forms.Label
        Me.ekyazari = New System.Windows.Forms.Label
        Me.ekadi = New System.Windows.Forms.Label
        Me.ebyeri = New System.Windows.Forms.Label
        Me.eaciklamalar = New System.Windows.Forms.Label
        Me.essayisi = New System.Windows.Forms.Label
        Me.ecsayisi = New System.Windows.Forms.Label
        Me.ebsayisi = New System.Windows.Forms.Label
        Me.ebyili = New System.Windows.Forms.Label
        Me.kbno = New System.Windows.Forms.TextBox
        Me.akedinim = New System.Windows.Forms.ComboBox
        Me.EdinimKayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New Logon.DataDataSet
        Me.akturu = New System.Windows.Forms.ComboBox
        Me.TurKayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.kyayinevi = New System.Windows.Forms.TextBox
        Me.kcsadelestirme = New System.Windows.Forms.TextBox
        Me.kkyazari = New System.Windows.Forms.TextBox
        Me.kkadi = New System.Windows.Forms.TextBox
        Me.ebol = New System.Windows.Forms.Label
        Me.kcsayisi2 = New System.Windows.Forms.TextBox
        Me.kssayisi = New System.Windows.Forms.TextBox
        Me.kbsayisi = New System.Windows.Forms.TextBox
        Me.kbyili = New System.Windows.Forms.TextBox
        Me.kbyeri = New System.Windows.Forms.TextBox
        Me.kcsayisi = New System.Windows.Forms.TextBox
        Me.kaciklama = New System.Windows.Forms.TextBox
        Me.eesekli = New System.Windows.Forms.Label
        Me.akesekli = New System.Windows.Forms.ComboBox
        Me.easoyadi = New System.Windows.Forms.Label
        Me.eatarihi = New System.Windows.Forms.Label
        Me.ettarihi = New System.Windows.Forms.Label
        Me.gkbilgileri = New System.Windows.Forms.GroupBox
        Me.dkapat = New System.Windows.Forms.Button
        Me.tatarihi = New System.Windows.Forms.DateTimePicker
        Me.tttarihi = New System.Windows.Forms.DateTimePicker
        Me.dkaydet = New System.Windows.Forms.Button
        Me.dsil = New System.Windows.Forms.Button
        Me.dduzenle = New System.Windows.Forms.Button
        Me.dkcagir = New System.Windows.Forms.Button
        Me.dtsuzgeci = New System.Windows.Forms.Button
        Me.mstliste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mstsil = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mstdetay = New System.Windows.Forms.ToolStripMenuItem
        Me.mstkcagir = New System.Windows.Forms.ToolStripMenuItem
        Me.msttsuzgeci = New System.Windows.Forms.ToolStripMenuItem
        Me.Emanet_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.akasoyadi = New System.Windows.Forms.ComboBox
        Me.UyeKayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ekno = New System.Windows.Forms.Label
        Me.kkno = New System.Windows.Forms.TextBox
        Me.yardim = New System.Windows.Forms.ToolTip(Me.components)
        Me.kasoyadi = New System.Windows.Forms.TextBox
        Me.Emanet_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Emanet_KayitTableAdapter
        Me.Tur_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Tur_KayitTableAdapter
        Me.Edinim_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Edinim_KayitTableAdapter
        Me.Uye_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter
        Me.knttedildi = New System.Windows.Forms.CheckBox
        Me.KAYIT_NOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KAYIT_NOTableAdapter = New Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
        Me.Silinen_KayitlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Silinen_KayitlarTableAdapter = New Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
        Me.Emanet_KayitDataGridView = New System.Windows.Forms.DataGridView
        Me.Kitap_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kitap_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EDINIM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BASKI_YERI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.EdinimKayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurKayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gkbilgileri.SuspendLayout()
        Me.mstliste.SuspendLayout()
        CType(Me.Emanet_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UyeKayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emanet_KayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kitap_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ebno
        '
        Me.ebno.AutoSize = True
        Me.ebno.Location = New System.Drawing.Point(6, 27)
        Me.ebno.Name = "ebno"
        Me.ebno.Size = New System.Drawing.Size(71, 13)
        Me.ebno.TabIndex = 15
        Me.ebno.Text = "BARKOD NO"
        '
        'eedinim
        '
        Me.eedinim.AutoSize = True
        Me.eedinim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eedinim.ForeColor = System.Drawing.Color.Black
        Me.eedinim.Location = New System.Drawing.Point(6, 158)
        Me.eedinim.Name = "eedinim"
        Me.eedinim.Size = New System.Drawing.Size(48, 13)
        Me.eedinim.TabIndex = 20
        Me.eedinim.Text = "EDİNİM"
        '
        'eyayinevi
        '
        Me.eyayinevi.AutoSize = True
        Me.eyayinevi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eyayinevi.ForeColor = System.Drawing.Color.Black
        Me.eyayinevi.Location = New System.Drawing.Point(6, 185)
        Me.eyayinevi.Name = "eyayinevi"
        Me.eyayinevi.Size = New System.Drawing.Size(59, 13)
        Me.eyayinevi.TabIndex = 21
        Me.eyayinevi.Text = "YAYINEVİ"
        '
        'eturu
        '
        Me.eturu.AutoSize = True
        Me.eturu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eturu.ForeColor = System.Drawing.Color.Black
        Me.eturu.Location = New System.Drawing.Point(6, 133)
        Me.eturu.Name = "eturu"
        Me.eturu.Size = New System.Drawing.Size(38, 13)
        Me.eturu.TabIndex = 19
        Me.eturu.Text = "TÜRÜ"
        '
        'ecsadelestirme
        '
        Me.ecsadelestirme.AutoSize = True
        Me.ecsadelestirme.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ecsadelestirme.ForeColor = System.Drawing.Color.Black
        Me.ecsadelestirme.Location = New System.Drawing.Point(6, 108)
        Me.ecsadelestirme.Name = "ecsadelestirme"
        Me.ecsadelestirme.Size = New System.Drawing.Size(134, 13)
        Me.ecsadelestirme.TabIndex = 18
        Me.ecsadelestirme.Text = "ÇEVİRİ-SADELEŞTİRME"
        '
        'ekyazari
        '
        Me.ekyazari.AutoSize = True
        Me.ekyazari.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekyazari.ForeColor = System.Drawing.Color.Black
        Me.ekyazari.Location = New System.Drawing.Point(6, 81)
        Me.ekyazari.Name = "ekyazari"
        Me.ekyazari.Size = New System.Drawing.Size(99, 13)
        Me.ekyazari.TabIndex = 17
        Me.ekyazari.Text = "KİTABIN YAZARI"
        '
        'ekadi
        '
        Me.ekadi.AutoSize = True
        Me.ekadi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekadi.ForeColor = System.Drawing.Color.Black
        Me.ekadi.Location = New System.Drawing.Point(6, 54)
        Me.ekadi.Name = "ekadi"
        Me.ekadi.Size = New System.Drawing.Size(77, 13)
        Me.ekadi.TabIndex = 16
        Me.ekadi.Text = "KİTABIN ADI"
        '
        'ebyeri
        '
        Me.ebyeri.AutoSize = True
        Me.ebyeri.Location = New System.Drawing.Point(492, 135)
        Me.ebyeri.Name = "ebyeri"
        Me.ebyeri.Size = New System.Drawing.Size(70, 13)
        Me.ebyeri.TabIndex = 26
        Me.ebyeri.Text = "BASKI YERİ"
        '
        'eaciklamalar
        '
        Me.eaciklamalar.AutoSize = True
        Me.eaciklamalar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eaciklamalar.ForeColor = System.Drawing.Color.Black
        Me.eaciklamalar.Location = New System.Drawing.Point(492, 158)
        Me.eaciklamalar.Name = "eaciklamalar"
        Me.eaciklamalar.Size = New System.Drawing.Size(88, 13)
        Me.eaciklamalar.TabIndex = 27
        Me.eaciklamalar.Text = "AÇIKLAMALAR"
        '
        'essayisi
        '
        Me.essayisi.AutoSize = True
        Me.essayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.essayisi.ForeColor = System.Drawing.Color.Black
        Me.essayisi.Location = New System.Drawing.Point(492, 108)
        Me.essayisi.Name = "essayisi"
        Me.essayisi.Size = New System.Drawing.Size(85, 13)
        Me.essayisi.TabIndex = 25
        Me.essayisi.Text = "SAYFA SAYISI"
        '
        'ecsayisi
        '
        Me.ecsayisi.AutoSize = True
        Me.ecsayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ecsayisi.ForeColor = System.Drawing.Color.Black
        Me.ecsayisi.Location = New System.Drawing.Point(492, 81)
        Me.ecsayisi.Name = "ecsayisi"
        Me.ecsayisi.Size = New System.Drawing.Size(74, 13)
        Me.ecsayisi.TabIndex = 24
        Me.ecsayisi.Text = "CİLT SAYISI"
        '
        'ebsayisi
        '
        Me.ebsayisi.AutoSize = True
        Me.ebsayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebsayisi.ForeColor = System.Drawing.Color.Black
        Me.ebsayisi.Location = New System.Drawing.Point(492, 54)
        Me.ebsayisi.Name = "ebsayisi"
        Me.ebsayisi.Size = New System.Drawing.Size(83, 13)
        Me.ebsayisi.TabIndex = 23
        Me.ebsayisi.Text = "BASKI SAYISI"
        '
        'ebyili
        '
        Me.ebyili.AutoSize = True
        Me.ebyili.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebyili.ForeColor = System.Drawing.Color.Black
        Me.ebyili.Location = New System.Drawing.Point(492, 27)
        Me.ebyili.Name = "ebyili"
        Me.ebyili.Size = New System.Drawing.Size(67, 13)
        Me.ebyili.TabIndex = 22
        Me.ebyili.Text = "BASKI YILI"
        '
        'kbno
        '
        Me.kbno.AccessibleName = ""
        Me.kbno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbno.ForeColor = System.Drawing.Color.Navy
        Me.kbno.Location = New System.Drawing.Point(140, 19)
        Me.kbno.MaxLength = 13
        Me.kbno.Name = "kbno"
        Me.kbno.Size = New System.Drawing.Size(115, 21)
        Me.kbno.TabIndex = 0
        Me.kbno.Tag = ""
        Me.kbno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'akedinim
        '
        Me.akedinim.DataSource = Me.EdinimKayitBindingSource
        Me.akedinim.DisplayMember = "EDINIM"
        Me.akedinim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akedinim.ForeColor = System.Drawing.Color.Navy
        Me.akedinim.FormattingEnabled = True
        Me.akedinim.Location = New System.Drawing.Point(140, 150)
        Me.akedinim.Name = "akedinim"
        Me.akedinim.Size = New System.Drawing.Size(115, 21)
        Me.akedinim.TabIndex = 5
        '
        'EdinimKayitBindingSource
        '
        Me.EdinimKayitBindingSource.DataMember = "Edinim_Kayit"
        Me.EdinimKayitBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'akturu
        '
        Me.akturu.DataSource = Me.TurKayitBindingSource
        Me.akturu.DisplayMember = "TURU"
        Me.akturu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akturu.ForeColor = System.Drawing.Color.Navy
        Me.akturu.FormattingEnabled = True
        Me.akturu.Location = New System.Drawing.Point(140, 125)
        Me.akturu.Name = "akturu"
        Me.akturu.Size = New System.Drawing.Size(115, 21)
        Me.akturu.TabIndex = 4
        '
        'TurKayitBindingSource
        '
        Me.TurKayitBindingSource.DataMember = "Tur_Kayit"
        Me.TurKayitBindingSource.DataSource = Me.DataDataSet
        '
        'kyayinevi
        '
        Me.kyayinevi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kyayinevi.ForeColor = System.Drawing.Color.Navy
        Me.kyayinevi.Location = New System.Drawing.Point(140, 177)
        Me.kyayinevi.MaxLength = 30
        Me.kyayinevi.Name = "kyayinevi"
        Me.kyayinevi.Size = New System.Drawing.Size(219, 21)
        Me.kyayinevi.TabIndex = 6
        '
        'kcsadelestirme
        '
        Me.kcsadelestirme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsadelestirme.ForeColor = System.Drawing.Color.Navy
        Me.kcsadelestirme.Location = New System.Drawing.Point(140, 100)
        Me.kcsadelestirme.MaxLength = 30
        Me.kcsadelestirme.Name = "kcsadelestirme"
        Me.kcsadelestirme.Size = New System.Drawing.Size(219, 21)
        Me.kcsadelestirme.TabIndex = 3
        '
        'kkyazari
        '
        Me.kkyazari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkyazari.ForeColor = System.Drawing.Color.Navy
        Me.kkyazari.Location = New System.Drawing.Point(140, 73)
        Me.kkyazari.MaxLength = 30
        Me.kkyazari.Name = "kkyazari"
        Me.kkyazari.Size = New System.Drawing.Size(219, 21)
        Me.kkyazari.TabIndex = 2
        '
        'kkadi
        '
        Me.kkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkadi.ForeColor = System.Drawing.Color.Navy
        Me.kkadi.Location = New System.Drawing.Point(140, 46)
        Me.kkadi.MaxLength = 40
        Me.kkadi.Name = "kkadi"
        Me.kkadi.Size = New System.Drawing.Size(312, 21)
        Me.kkadi.TabIndex = 1
        '
        'ebol
        '
        Me.ebol.AutoSize = True
        Me.ebol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebol.Location = New System.Drawing.Point(610, 77)
        Me.ebol.Name = "ebol"
        Me.ebol.Size = New System.Drawing.Size(13, 13)
        Me.ebol.TabIndex = 11
        Me.ebol.Text = "/"
        '
        'kcsayisi2
        '
        Me.kcsayisi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsayisi2.ForeColor = System.Drawing.Color.Navy
        Me.kcsayisi2.Location = New System.Drawing.Point(623, 73)
        Me.kcsayisi2.MaxLength = 2
        Me.kcsayisi2.Name = "kcsayisi2"
        Me.kcsayisi2.Size = New System.Drawing.Size(24, 21)
        Me.kcsayisi2.TabIndex = 10
        Me.kcsayisi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kssayisi
        '
        Me.kssayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kssayisi.ForeColor = System.Drawing.Color.Navy
        Me.kssayisi.Location = New System.Drawing.Point(586, 100)
        Me.kssayisi.MaxLength = 4
        Me.kssayisi.Name = "kssayisi"
        Me.kssayisi.Size = New System.Drawing.Size(61, 21)
        Me.kssayisi.TabIndex = 12
        Me.kssayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kbsayisi
        '
        Me.kbsayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbsayisi.ForeColor = System.Drawing.Color.Navy
        Me.kbsayisi.Location = New System.Drawing.Point(586, 46)
        Me.kbsayisi.MaxLength = 4
        Me.kbsayisi.Name = "kbsayisi"
        Me.kbsayisi.Size = New System.Drawing.Size(61, 21)
        Me.kbsayisi.TabIndex = 8
        Me.kbsayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kbyili
        '
        Me.kbyili.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbyili.ForeColor = System.Drawing.Color.Navy
        Me.kbyili.Location = New System.Drawing.Point(584, 19)
        Me.kbyili.MaxLength = 4
        Me.kbyili.Name = "kbyili"
        Me.kbyili.Size = New System.Drawing.Size(61, 21)
        Me.kbyili.TabIndex = 7
        Me.kbyili.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kbyeri
        '
        Me.kbyeri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbyeri.ForeColor = System.Drawing.Color.Navy
        Me.kbyeri.Location = New System.Drawing.Point(586, 127)
        Me.kbyeri.MaxLength = 12
        Me.kbyeri.Name = "kbyeri"
        Me.kbyeri.Size = New System.Drawing.Size(113, 21)
        Me.kbyeri.TabIndex = 13
        '
        'kcsayisi
        '
        Me.kcsayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsayisi.ForeColor = System.Drawing.Color.Navy
        Me.kcsayisi.Location = New System.Drawing.Point(586, 73)
        Me.kcsayisi.MaxLength = 2
        Me.kcsayisi.Name = "kcsayisi"
        Me.kcsayisi.Size = New System.Drawing.Size(24, 21)
        Me.kcsayisi.TabIndex = 9
        Me.kcsayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kaciklama
        '
        Me.kaciklama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kaciklama.ForeColor = System.Drawing.Color.Navy
        Me.kaciklama.Location = New System.Drawing.Point(586, 156)
        Me.kaciklama.MaxLength = 250
        Me.kaciklama.Multiline = True
        Me.kaciklama.Name = "kaciklama"
        Me.kaciklama.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.kaciklama.Size = New System.Drawing.Size(417, 44)
        Me.kaciklama.TabIndex = 14
        '
        'eesekli
        '
        Me.eesekli.AutoSize = True
        Me.eesekli.Location = New System.Drawing.Point(95, 20)
        Me.eesekli.Name = "eesekli"
        Me.eesekli.Size = New System.Drawing.Size(51, 13)
        Me.eesekli.TabIndex = 13
        Me.eesekli.Text = "EMANET"
        '
        'akesekli
        '
        Me.akesekli.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akesekli.ForeColor = System.Drawing.Color.Navy
        Me.akesekli.Items.AddRange(New Object() {"AL", "VER"})
        Me.akesekli.Location = New System.Drawing.Point(146, 12)
        Me.akesekli.MaxDropDownItems = 2
        Me.akesekli.Name = "akesekli"
        Me.akesekli.Size = New System.Drawing.Size(50, 21)
        Me.akesekli.TabIndex = 0
        Me.yardim.SetToolTip(Me.akesekli, "Emanetin temin şeklini gösterir.")
        '
        'easoyadi
        '
        Me.easoyadi.AutoSize = True
        Me.easoyadi.Location = New System.Drawing.Point(202, 20)
        Me.easoyadi.Name = "easoyadi"
        Me.easoyadi.Size = New System.Drawing.Size(74, 13)
        Me.easoyadi.TabIndex = 14
        Me.easoyadi.Text = "ADI SOYADI"
        '
        'eatarihi
        '
        Me.eatarihi.AutoSize = True
        Me.eatarihi.Location = New System.Drawing.Point(534, 20)
        Me.eatarihi.Name = "eatarihi"
        Me.eatarihi.Size = New System.Drawing.Size(80, 13)
        Me.eatarihi.TabIndex = 15
        Me.eatarihi.Text = "ALIM TARİHİ"
        '
        'ettarihi
        '
        Me.ettarihi.AutoSize = True
        Me.ettarihi.Location = New System.Drawing.Point(712, 19)
        Me.ettarihi.Name = "ettarihi"
        Me.ettarihi.Size = New System.Drawing.Size(92, 13)
        Me.ettarihi.TabIndex = 16
        Me.ettarihi.Text = "TESLİM TARİHİ"
        '
        'gkbilgileri
        '
        Me.gkbilgileri.BackColor = System.Drawing.SystemColors.MenuBar
        Me.gkbilgileri.Controls.Add(Me.kbno)
        Me.gkbilgileri.Controls.Add(Me.ekadi)
        Me.gkbilgileri.Controls.Add(Me.ekyazari)
        Me.gkbilgileri.Controls.Add(Me.ecsadelestirme)
        Me.gkbilgileri.Controls.Add(Me.eturu)
        Me.gkbilgileri.Controls.Add(Me.eyayinevi)
        Me.gkbilgileri.Controls.Add(Me.eedinim)
        Me.gkbilgileri.Controls.Add(Me.ebno)
        Me.gkbilgileri.Controls.Add(Me.ebyili)
        Me.gkbilgileri.Controls.Add(Me.ebol)
        Me.gkbilgileri.Controls.Add(Me.ebsayisi)
        Me.gkbilgileri.Controls.Add(Me.kcsayisi2)
        Me.gkbilgileri.Controls.Add(Me.ecsayisi)
        Me.gkbilgileri.Controls.Add(Me.kssayisi)
        Me.gkbilgileri.Controls.Add(Me.essayisi)
        Me.gkbilgileri.Controls.Add(Me.kbsayisi)
        Me.gkbilgileri.Controls.Add(Me.eaciklamalar)
        Me.gkbilgileri.Controls.Add(Me.kbyili)
        Me.gkbilgileri.Controls.Add(Me.ebyeri)
        Me.gkbilgileri.Controls.Add(Me.kbyeri)
        Me.gkbilgileri.Controls.Add(Me.kkadi)
        Me.gkbilgileri.Controls.Add(Me.kcsayisi)
        Me.gkbilgileri.Controls.Add(Me.kkyazari)
        Me.gkbilgileri.Controls.Add(Me.kaciklama)
        Me.gkbilgileri.Controls.Add(Me.kcsadelestirme)
        Me.gkbilgileri.Controls.Add(Me.kyayinevi)
        Me.gkbilgileri.Controls.Add(Me.akedinim)
        Me.gkbilgileri.Controls.Add(Me.akturu)
        Me.gkbilgileri.Location = New System.Drawing.Point(6, 39)
        Me.gkbilgileri.Name = "gkbilgileri"
        Me.gkbilgileri.Size = New System.Drawing.Size(1008, 212)
        Me.gkbilgileri.TabIndex = 5
        Me.gkbilgileri.TabStop = False
        Me.gkbilgileri.Text = "Kitap Bilgileri"
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(875, 257)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(139, 23)
        Me.dkapat.TabIndex = 11
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'tatarihi
        '
        Me.tatarihi.CalendarForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tatarihi.CalendarMonthBackground = System.Drawing.SystemColors.InactiveCaption
        Me.tatarihi.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.tatarihi.CalendarTitleForeColor = System.Drawing.Color.Black
        Me.tatarihi.CalendarTrailingForeColor = System.Drawing.SystemColors.ControlLight
        Me.tatarihi.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tatarihi.Location = New System.Drawing.Point(620, 12)
        Me.tatarihi.Name = "tatarihi"
        Me.tatarihi.Size = New System.Drawing.Size(89, 21)
        Me.tatarihi.TabIndex = 3
        Me.yardim.SetToolTip(Me.tatarihi, "Emanetin ilk alındığı tarihi belirtir.")
        '
        'tttarihi
        '
        Me.tttarihi.CalendarForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tttarihi.CalendarMonthBackground = System.Drawing.SystemColors.InactiveCaption
        Me.tttarihi.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.tttarihi.CalendarTitleForeColor = System.Drawing.SystemColors.Desktop
        Me.tttarihi.CalendarTrailingForeColor = System.Drawing.SystemColors.ControlLight
        Me.tttarihi.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tttarihi.Location = New System.Drawing.Point(810, 12)
        Me.tttarihi.Name = "tttarihi"
        Me.tttarihi.Size = New System.Drawing.Size(89, 21)
        Me.tttarihi.TabIndex = 4
        Me.yardim.SetToolTip(Me.tttarihi, "Emanetin ne zaman teslim edileceğinin gösteriri.")
        '
        'dkaydet
        '
        Me.dkaydet.Enabled = False
        Me.dkaydet.Location = New System.Drawing.Point(6, 257)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(155, 23)
        Me.dkaydet.TabIndex = 6
        Me.dkaydet.Text = "KAYDET"
        Me.dkaydet.UseVisualStyleBackColor = True
        '
        'dsil
        '
        Me.dsil.Location = New System.Drawing.Point(357, 257)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(155, 23)
        Me.dsil.TabIndex = 8
        Me.dsil.Text = "SİL"
        Me.dsil.UseVisualStyleBackColor = True
        '
        'dduzenle
        '
        Me.dduzenle.Location = New System.Drawing.Point(181, 257)
        Me.dduzenle.Name = "dduzenle"
        Me.dduzenle.Size = New System.Drawing.Size(155, 23)
        Me.dduzenle.TabIndex = 7
        Me.dduzenle.Text = "DÜZENLE"
        Me.dduzenle.UseVisualStyleBackColor = True
        '
        'dkcagir
        '
        Me.dkcagir.Location = New System.Drawing.Point(531, 257)
        Me.dkcagir.Name = "dkcagir"
        Me.dkcagir.Size = New System.Drawing.Size(155, 23)
        Me.dkcagir.TabIndex = 9
        Me.dkcagir.Text = "KİTAP ÇAĞIR"
        Me.yardim.SetToolTip(Me.dkcagir, "Emanet vermek için Kütüphanenizden kitap arar.")
        Me.dkcagir.UseVisualStyleBackColor = True
        '
        'dtsuzgeci
        '
        Me.dtsuzgeci.Location = New System.Drawing.Point(704, 257)
        Me.dtsuzgeci.Name = "dtsuzgeci"
        Me.dtsuzgeci.Size = New System.Drawing.Size(155, 23)
        Me.dtsuzgeci.TabIndex = 10
        Me.dtsuzgeci.Text = "TESLİM SÜZGECİ"
        Me.yardim.SetToolTip(Me.dtsuzgeci, "Teslim gününüze göre kayıtları süzer")
        Me.dtsuzgeci.UseVisualStyleBackColor = True
        '
        'mstliste
        '
        Me.mstliste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mstsil, Me.ToolStripSeparator1, Me.mstdetay, Me.mstkcagir, Me.msttsuzgeci})
        Me.mstliste.Name = "mstliste"
        Me.mstliste.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mstliste.Size = New System.Drawing.Size(154, 98)
        '
        'mstsil
        '
        Me.mstsil.Image = My.Resources.Resources.Delete
        Me.mstsil.Name = "mstsil"
        Me.mstsil.Size = New System.Drawing.Size(153, 22)
        Me.mstsil.Text = "Sil"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(150, 6)
        '
        'mstdetay
        '
        Me.mstdetay.Image = My.Resources.Resources.Finder_Toolbar_Add_Folder
        Me.mstdetay.Name = "mstdetay"
        Me.mstdetay.Size = New System.Drawing.Size(153, 22)
        Me.mstdetay.Text = "Detay"
        '
        'mstkcagir
        '
        Me.mstkcagir.Name = "mstkcagir"
        Me.mstkcagir.Size = New System.Drawing.Size(153, 22)
        Me.mstkcagir.Text = "Kitap Çağır"
        '
        'msttsuzgeci
        '
        Me.msttsuzgeci.Name = "msttsuzgeci"
        Me.msttsuzgeci.Size = New System.Drawing.Size(153, 22)
        Me.msttsuzgeci.Text = "Teslim Süzgeci"
        '
        'Emanet_KayitBindingSource
        '
        Me.Emanet_KayitBindingSource.DataMember = "Emanet_Kayit"
        Me.Emanet_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'akasoyadi
        '
        Me.akasoyadi.DataSource = Me.UyeKayitBindingSource
        Me.akasoyadi.DisplayMember = "ADI_SOYADI"
        Me.akasoyadi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akasoyadi.ForeColor = System.Drawing.Color.Navy
        Me.akasoyadi.FormattingEnabled = True
        Me.akasoyadi.Location = New System.Drawing.Point(371, 12)
        Me.akasoyadi.Name = "akasoyadi"
        Me.akasoyadi.Size = New System.Drawing.Size(158, 21)
        Me.akasoyadi.TabIndex = 2
        Me.yardim.SetToolTip(Me.akasoyadi, "Üyelerin isimlerini gösterir.")
        '
        'UyeKayitBindingSource
        '
        Me.UyeKayitBindingSource.DataMember = "Uye_Kayit"
        Me.UyeKayitBindingSource.DataSource = Me.DataDataSet
        '
        'ekno
        '
        Me.ekno.AutoSize = True
        Me.ekno.Location = New System.Drawing.Point(8, 20)
        Me.ekno.Name = "ekno"
        Me.ekno.Size = New System.Drawing.Size(32, 13)
        Me.ekno.TabIndex = 19
        Me.ekno.Text = "K.NO"
        '
        'kkno
        '
        Me.kkno.Enabled = False
        Me.kkno.Location = New System.Drawing.Point(39, 12)
        Me.kkno.Name = "kkno"
        Me.kkno.Size = New System.Drawing.Size(44, 21)
        Me.kkno.TabIndex = 20
        Me.kkno.Tag = ""
        Me.kkno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kasoyadi
        '
        Me.kasoyadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasoyadi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.kasoyadi.ForeColor = System.Drawing.Color.Navy
        Me.kasoyadi.Location = New System.Drawing.Point(283, 12)
        Me.kasoyadi.MaxLength = 30
        Me.kasoyadi.Name = "kasoyadi"
        Me.kasoyadi.Size = New System.Drawing.Size(82, 21)
        Me.kasoyadi.TabIndex = 1
        '
        'Emanet_KayitTableAdapter
        '
        Me.Emanet_KayitTableAdapter.ClearBeforeFill = True
        '
        'Tur_KayitTableAdapter
        '
        Me.Tur_KayitTableAdapter.ClearBeforeFill = True
        '
        'Edinim_KayitTableAdapter
        '
        Me.Edinim_KayitTableAdapter.ClearBeforeFill = True
        '
        'Uye_KayitTableAdapter
        '
        Me.Uye_KayitTableAdapter.ClearBeforeFill = True
        '
        'knttedildi
        '
        Me.knttedildi.AutoSize = True
        Me.knttedildi.Location = New System.Drawing.Point(909, 16)
        Me.knttedildi.Name = "knttedildi"
        Me.knttedildi.Size = New System.Drawing.Size(108, 17)
        Me.knttedildi.TabIndex = 21
        Me.knttedildi.Text = "TESLİM EDİLDİ"
        Me.knttedildi.UseVisualStyleBackColor = True
        '
        'KAYIT_NOBindingSource
        '
        Me.KAYIT_NOBindingSource.DataMember = "KAYIT_NO"
        Me.KAYIT_NOBindingSource.DataSource = Me.DataDataSet
        '
        'KAYIT_NOTableAdapter
        '
        Me.KAYIT_NOTableAdapter.ClearBeforeFill = True
        '
        'Silinen_KayitlarBindingSource
        '
        Me.Silinen_KayitlarBindingSource.DataMember = "Silinen_Kayitlar"
        Me.Silinen_KayitlarBindingSource.DataSource = Me.DataDataSet
        '
        'Silinen_KayitlarTableAdapter
        '
        Me.Silinen_KayitlarTableAdapter.ClearBeforeFill = True
        '
        'Emanet_KayitDataGridView
        '
        Me.Emanet_KayitDataGridView.AllowUserToAddRows = False
        Me.Emanet_KayitDataGridView.AllowUserToDeleteRows = False
        Me.Emanet_KayitDataGridView.AllowUserToResizeRows = False
        Me.Emanet_KayitDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Emanet_KayitDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Emanet_KayitDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Emanet_KayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Emanet_KayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.EDINIM, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.BASKI_YERI, Me.DataGridViewTextBoxColumn16})
        Me.Emanet_KayitDataGridView.ContextMenuStrip = Me.mstliste
        Me.Emanet_KayitDataGridView.DataSource = Me.Emanet_KayitBindingSource
        Me.Emanet_KayitDataGridView.Location = New System.Drawing.Point(6, 286)
        Me.Emanet_KayitDataGridView.MultiSelect = False
        Me.Emanet_KayitDataGridView.Name = "Emanet_KayitDataGridView"
        Me.Emanet_KayitDataGridView.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Emanet_KayitDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Emanet_KayitDataGridView.RowHeadersWidth = 23
        Me.Emanet_KayitDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Snow
        Me.Emanet_KayitDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Emanet_KayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Emanet_KayitDataGridView.Size = New System.Drawing.Size(1014, 471)
        Me.Emanet_KayitDataGridView.TabIndex = 12
        '
        'Kitap_KayitBindingSource
        '
        Me.Kitap_KayitBindingSource.DataMember = "Kitap_Kayit"
        Me.Kitap_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Kitap_KayitTableAdapter
        '
        Me.Kitap_KayitTableAdapter.ClearBeforeFill = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.MaxInputLength = 5
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "EMANET"
        Me.DataGridViewTextBoxColumn2.HeaderText = "EMANET"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 55
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 55
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ADI_SOYADI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ADI SOYADI"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ILK_TARIH"
        Me.DataGridViewTextBoxColumn14.HeaderText = "A.TARİHİ"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 75
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 75
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SON_TARIH"
        Me.DataGridViewTextBoxColumn15.HeaderText = "T.TARİHİ"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 75
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 75
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BARKOD_NO"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.HeaderText = "BARKOD NO"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "KITABIN_ADI"
        Me.DataGridViewTextBoxColumn5.HeaderText = "KİTABIN ADI"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "KITABIN_YAZARI"
        Me.DataGridViewTextBoxColumn6.HeaderText = "KİTABIN YAZARI"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 140
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 140
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "CEVIRI_SADELESTIRME"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ÇEVİRİ-SADELEŞTİRME"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 140
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 140
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TURU"
        Me.DataGridViewTextBoxColumn8.HeaderText = "TÜRÜ"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 85
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 85
        '
        'EDINIM
        '
        Me.EDINIM.DataPropertyName = "EDINIM"
        Me.EDINIM.HeaderText = "EDİNİM"
        Me.EDINIM.Name = "EDINIM"
        Me.EDINIM.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "YAYINEVI"
        Me.DataGridViewTextBoxColumn9.HeaderText = "YAYINEVİ"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 120
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 120
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "B_YILI"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn10.HeaderText = "B.Y."
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "B_SAYISI"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn11.HeaderText = "B.S."
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 40
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "C_SAYISI"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn12.HeaderText = "C.S."
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 50
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "S_SAYISI"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn13.HeaderText = "S.S."
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 40
        '
        'BASKI_YERI
        '
        Me.BASKI_YERI.DataPropertyName = "BASKI_YERI"
        Me.BASKI_YERI.HeaderText = "BASKI YERİ"
        Me.BASKI_YERI.Name = "BASKI_YERI"
        Me.BASKI_YERI.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ACIKLAMALAR"
        Me.DataGridViewTextBoxColumn16.HeaderText = "AÇIKLAMALAR"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'semkayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(1028, 756)
        Me.ControlBox = False
        Me.Controls.Add(Me.kasoyadi)
        Me.Controls.Add(Me.kkno)
        Me.Controls.Add(Me.ekno)
        Me.Controls.Add(Me.akasoyadi)
        Me.Controls.Add(Me.Emanet_KayitDataGridView)
        Me.Controls.Add(Me.tttarihi)
        Me.Controls.Add(Me.knttedildi)
        Me.Controls.Add(Me.dkcagir)
        Me.Controls.Add(Me.dtsuzgeci)
        Me.Controls.Add(Me.dduzenle)
        Me.Controls.Add(Me.dkaydet)
        Me.Controls.Add(Me.tatarihi)
        Me.Controls.Add(Me.gkbilgileri)
        Me.Controls.Add(Me.dsil)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.ettarihi)
        Me.Controls.Add(Me.eatarihi)
        Me.Controls.Add(Me.easoyadi)
        Me.Controls.Add(Me.akesekli)
        Me.Controls.Add(Me.eesekli)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "semkayit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Emanet Kayıt"
        CType(Me.EdinimKayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurKayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gkbilgileri.ResumeLayout(False)
        Me.gkbilgileri.PerformLayout()
        Me.mstliste.ResumeLayout(False)
        CType(Me.Emanet_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UyeKayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emanet_KayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kitap_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
