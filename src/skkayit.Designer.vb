<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class skkayit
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        Me.ekno = New System.Windows.Forms.Label
        Me.ekadi = New System.Windows.Forms.Label
        Me.ekyazari = New System.Windows.Forms.Label
        Me.ecsadelestirme = New System.Windows.Forms.Label
        Me.eturu = New System.Windows.Forms.Label
        Me.eyayinevi = New System.Windows.Forms.Label
        Me.ebyili = New System.Windows.Forms.Label
        Me.ebsayisi = New System.Windows.Forms.Label
        Me.ecsayisi = New System.Windows.Forms.Label
        Me.essayisi = New System.Windows.Forms.Label
        Me.eedinim = New System.Windows.Forms.Label
        Me.eaciklamalar = New System.Windows.Forms.Label
        Me.kkno = New System.Windows.Forms.TextBox
        Me.kkadi = New System.Windows.Forms.TextBox
        Me.kcsadelestirme = New System.Windows.Forms.TextBox
        Me.kyayinevi = New System.Windows.Forms.TextBox
        Me.kaciklama = New System.Windows.Forms.TextBox
        Me.akedinim = New System.Windows.Forms.ComboBox
        Me.EdinimKayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New Logon.DataDataSet
        Me.akturu = New System.Windows.Forms.ComboBox
        Me.TurKayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dkaydet = New System.Windows.Forms.Button
        Me.dsil = New System.Windows.Forms.Button
        Me.dduzenle = New System.Windows.Forms.Button
        Me.dkapat = New System.Windows.Forms.Button
        Me.rkitap = New System.Windows.Forms.PictureBox
        Me.drekle = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ebyeri = New System.Windows.Forms.Label
        Me.Kitap_KayitDataGridView = New System.Windows.Forms.DataGridView
        Me.mstliste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mstsil = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mstdetay = New System.Windows.Forms.ToolStripMenuItem
        Me.mstykayit = New System.Windows.Forms.ToolStripMenuItem
        Me.Kitap_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ebno = New System.Windows.Forms.Label
        Me.kbyeri = New System.Windows.Forms.TextBox
        Me.kcsayisi = New System.Windows.Forms.TextBox
        Me.kbno = New System.Windows.Forms.TextBox
        Me.kbyili = New System.Windows.Forms.TextBox
        Me.kbsayisi = New System.Windows.Forms.TextBox
        Me.kssayisi = New System.Windows.Forms.TextBox
        Me.kcsayisi2 = New System.Windows.Forms.TextBox
        Me.ebol = New System.Windows.Forms.Label
        Me.dykayit = New System.Windows.Forms.Button
        Me.Kitap_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter
        Me.Tur_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Tur_KayitTableAdapter
        Me.Edinim_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Edinim_KayitTableAdapter
        Me.Ozlu_SozlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ozlu_SozlerTableAdapter = New Logon.DataDataSetTableAdapters.Ozlu_SozlerTableAdapter
        Me.drsil = New System.Windows.Forms.Button
        Me.yardim = New System.Windows.Forms.ToolTip(Me.components)
        Me.kkyazari = New System.Windows.Forms.TextBox
        Me.kntobal = New System.Windows.Forms.CheckBox
        Me.OTO_BAR_NOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OTO_BAR_NOTableAdapter = New Logon.DataDataSetTableAdapters.Oto_Bar_NoTableAdapter
        Me.KAYIT_NOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KAYIT_NOTableAdapter = New Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
        Me.Silinen_KayitlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Silinen_KayitlarTableAdapter = New Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BARKOD_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KITABIN_ADI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KITABIN_YAZARI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.B_YERI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EMANET = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.EdinimKayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TurKayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rkitap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kitap_KayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstliste.SuspendLayout()
        CType(Me.Kitap_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ozlu_SozlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OTO_BAR_NOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ekno
        '
        Me.ekno.AutoSize = True
        Me.ekno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekno.ForeColor = System.Drawing.Color.Black
        Me.ekno.Location = New System.Drawing.Point(7, 27)
        Me.ekno.Name = "ekno"
        Me.ekno.Size = New System.Drawing.Size(59, 13)
        Me.ekno.TabIndex = 24
        Me.ekno.Text = "KAYIT NO"
        '
        'ekadi
        '
        Me.ekadi.AutoSize = True
        Me.ekadi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekadi.ForeColor = System.Drawing.Color.Black
        Me.ekadi.Location = New System.Drawing.Point(7, 81)
        Me.ekadi.Name = "ekadi"
        Me.ekadi.Size = New System.Drawing.Size(77, 13)
        Me.ekadi.TabIndex = 26
        Me.ekadi.Text = "KİTABIN ADI"
        '
        'ekyazari
        '
        Me.ekyazari.AutoSize = True
        Me.ekyazari.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekyazari.ForeColor = System.Drawing.Color.Black
        Me.ekyazari.Location = New System.Drawing.Point(7, 108)
        Me.ekyazari.Name = "ekyazari"
        Me.ekyazari.Size = New System.Drawing.Size(99, 13)
        Me.ekyazari.TabIndex = 27
        Me.ekyazari.Text = "KİTABIN YAZARI"
        '
        'ecsadelestirme
        '
        Me.ecsadelestirme.AutoSize = True
        Me.ecsadelestirme.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ecsadelestirme.ForeColor = System.Drawing.Color.Black
        Me.ecsadelestirme.Location = New System.Drawing.Point(7, 135)
        Me.ecsadelestirme.Name = "ecsadelestirme"
        Me.ecsadelestirme.Size = New System.Drawing.Size(134, 13)
        Me.ecsadelestirme.TabIndex = 28
        Me.ecsadelestirme.Text = "ÇEVİRİ-SADELEŞTİRME"
        '
        'eturu
        '
        Me.eturu.AutoSize = True
        Me.eturu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eturu.ForeColor = System.Drawing.Color.Black
        Me.eturu.Location = New System.Drawing.Point(7, 160)
        Me.eturu.Name = "eturu"
        Me.eturu.Size = New System.Drawing.Size(38, 13)
        Me.eturu.TabIndex = 29
        Me.eturu.Text = "TÜRÜ"
        '
        'eyayinevi
        '
        Me.eyayinevi.AutoSize = True
        Me.eyayinevi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eyayinevi.ForeColor = System.Drawing.Color.Black
        Me.eyayinevi.Location = New System.Drawing.Point(7, 211)
        Me.eyayinevi.Name = "eyayinevi"
        Me.eyayinevi.Size = New System.Drawing.Size(59, 13)
        Me.eyayinevi.TabIndex = 31
        Me.eyayinevi.Text = "YAYINEVİ"
        '
        'ebyili
        '
        Me.ebyili.AutoSize = True
        Me.ebyili.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebyili.ForeColor = System.Drawing.Color.Black
        Me.ebyili.Location = New System.Drawing.Point(474, 27)
        Me.ebyili.Name = "ebyili"
        Me.ebyili.Size = New System.Drawing.Size(67, 13)
        Me.ebyili.TabIndex = 33
        Me.ebyili.Text = "BASKI YILI"
        '
        'ebsayisi
        '
        Me.ebsayisi.AutoSize = True
        Me.ebsayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebsayisi.ForeColor = System.Drawing.Color.Black
        Me.ebsayisi.Location = New System.Drawing.Point(474, 55)
        Me.ebsayisi.Name = "ebsayisi"
        Me.ebsayisi.Size = New System.Drawing.Size(83, 13)
        Me.ebsayisi.TabIndex = 34
        Me.ebsayisi.Text = "BASKI SAYISI"
        '
        'ecsayisi
        '
        Me.ecsayisi.AutoSize = True
        Me.ecsayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ecsayisi.ForeColor = System.Drawing.Color.Black
        Me.ecsayisi.Location = New System.Drawing.Point(474, 81)
        Me.ecsayisi.Name = "ecsayisi"
        Me.ecsayisi.Size = New System.Drawing.Size(74, 13)
        Me.ecsayisi.TabIndex = 35
        Me.ecsayisi.Text = "CİLT SAYISI"
        '
        'essayisi
        '
        Me.essayisi.AutoSize = True
        Me.essayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.essayisi.ForeColor = System.Drawing.Color.Black
        Me.essayisi.Location = New System.Drawing.Point(474, 108)
        Me.essayisi.Name = "essayisi"
        Me.essayisi.Size = New System.Drawing.Size(85, 13)
        Me.essayisi.TabIndex = 36
        Me.essayisi.Text = "SAYFA SAYISI"
        '
        'eedinim
        '
        Me.eedinim.AutoSize = True
        Me.eedinim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eedinim.ForeColor = System.Drawing.Color.Black
        Me.eedinim.Location = New System.Drawing.Point(7, 185)
        Me.eedinim.Name = "eedinim"
        Me.eedinim.Size = New System.Drawing.Size(48, 13)
        Me.eedinim.TabIndex = 30
        Me.eedinim.Text = "EDİNİM"
        '
        'eaciklamalar
        '
        Me.eaciklamalar.AutoSize = True
        Me.eaciklamalar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eaciklamalar.ForeColor = System.Drawing.Color.Black
        Me.eaciklamalar.Location = New System.Drawing.Point(474, 160)
        Me.eaciklamalar.Name = "eaciklamalar"
        Me.eaciklamalar.Size = New System.Drawing.Size(88, 13)
        Me.eaciklamalar.TabIndex = 38
        Me.eaciklamalar.Text = "AÇIKLAMALAR"
        '
        'kkno
        '
        Me.kkno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkno.Enabled = False
        Me.kkno.ForeColor = System.Drawing.Color.Navy
        Me.kkno.Location = New System.Drawing.Point(148, 19)
        Me.kkno.Name = "kkno"
        Me.kkno.Size = New System.Drawing.Size(40, 21)
        Me.kkno.TabIndex = 0
        Me.kkno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.yardim.SetToolTip(Me.kkno, "Kitabın kayıt numarasını gösterir.")
        '
        'kkadi
        '
        Me.kkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkadi.ForeColor = System.Drawing.Color.Navy
        Me.kkadi.Location = New System.Drawing.Point(148, 73)
        Me.kkadi.MaxLength = 50
        Me.kkadi.Name = "kkadi"
        Me.kkadi.Size = New System.Drawing.Size(312, 21)
        Me.kkadi.TabIndex = 3
        Me.yardim.SetToolTip(Me.kkadi, "Kitabın adını ifade eder.")
        '
        'kcsadelestirme
        '
        Me.kcsadelestirme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsadelestirme.ForeColor = System.Drawing.Color.Navy
        Me.kcsadelestirme.Location = New System.Drawing.Point(148, 127)
        Me.kcsadelestirme.MaxLength = 40
        Me.kcsadelestirme.Name = "kcsadelestirme"
        Me.kcsadelestirme.Size = New System.Drawing.Size(219, 21)
        Me.kcsadelestirme.TabIndex = 5
        Me.yardim.SetToolTip(Me.kcsadelestirme, "Kitabın çevirmenini ifade eder.")
        '
        'kyayinevi
        '
        Me.kyayinevi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kyayinevi.ForeColor = System.Drawing.Color.Navy
        Me.kyayinevi.Location = New System.Drawing.Point(148, 203)
        Me.kyayinevi.MaxLength = 30
        Me.kyayinevi.Name = "kyayinevi"
        Me.kyayinevi.Size = New System.Drawing.Size(219, 21)
        Me.kyayinevi.TabIndex = 8
        Me.yardim.SetToolTip(Me.kyayinevi, "Kitabın basıldığı maatbayı ifade eder.")
        '
        'kaciklama
        '
        Me.kaciklama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kaciklama.ForeColor = System.Drawing.Color.Navy
        Me.kaciklama.Location = New System.Drawing.Point(563, 160)
        Me.kaciklama.MaxLength = 250
        Me.kaciklama.Multiline = True
        Me.kaciklama.Name = "kaciklama"
        Me.kaciklama.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.kaciklama.Size = New System.Drawing.Size(306, 64)
        Me.kaciklama.TabIndex = 15
        Me.yardim.SetToolTip(Me.kaciklama, "Kitaba ait ek bilgileri ifade eder.")
        '
        'akedinim
        '
        Me.akedinim.DataSource = Me.EdinimKayitBindingSource
        Me.akedinim.DisplayMember = "EDINIM"
        Me.akedinim.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akedinim.ForeColor = System.Drawing.Color.Navy
        Me.akedinim.FormattingEnabled = True
        Me.akedinim.Location = New System.Drawing.Point(148, 177)
        Me.akedinim.Name = "akedinim"
        Me.akedinim.Size = New System.Drawing.Size(115, 21)
        Me.akedinim.TabIndex = 7
        Me.yardim.SetToolTip(Me.akedinim, "Kitabın temin şeklini ifade eder.")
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
        Me.akturu.Location = New System.Drawing.Point(148, 152)
        Me.akturu.Name = "akturu"
        Me.akturu.Size = New System.Drawing.Size(115, 21)
        Me.akturu.TabIndex = 6
        Me.yardim.SetToolTip(Me.akturu, "Kitabın türünü ifade eder.")
        '
        'TurKayitBindingSource
        '
        Me.TurKayitBindingSource.DataMember = "Tur_Kayit"
        Me.TurKayitBindingSource.DataSource = Me.DataDataSet
        '
        'dkaydet
        '
        Me.dkaydet.BackColor = System.Drawing.Color.Transparent
        Me.dkaydet.Location = New System.Drawing.Point(686, 19)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(86, 50)
        Me.dkaydet.TabIndex = 16
        Me.dkaydet.Text = "KAYDET"
        Me.yardim.SetToolTip(Me.dkaydet, "Kitabı kayıt eder.")
        Me.dkaydet.UseVisualStyleBackColor = False
        '
        'dsil
        '
        Me.dsil.BackColor = System.Drawing.Color.Transparent
        Me.dsil.Location = New System.Drawing.Point(686, 79)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(86, 50)
        Me.dsil.TabIndex = 19
        Me.dsil.Text = "SİL"
        Me.yardim.SetToolTip(Me.dsil, "Listeden seçilin kitabı silmek için kullanılır.")
        Me.dsil.UseVisualStyleBackColor = False
        '
        'dduzenle
        '
        Me.dduzenle.BackColor = System.Drawing.Color.Transparent
        Me.dduzenle.Location = New System.Drawing.Point(788, 19)
        Me.dduzenle.Name = "dduzenle"
        Me.dduzenle.Size = New System.Drawing.Size(81, 50)
        Me.dduzenle.TabIndex = 18
        Me.dduzenle.Text = "DÜZENLE"
        Me.yardim.SetToolTip(Me.dduzenle, "Listeden çift tıklanarak forma alınan bilgilere güncellemek için kullanılır.")
        Me.dduzenle.UseVisualStyleBackColor = False
        '
        'dkapat
        '
        Me.dkapat.BackColor = System.Drawing.Color.Transparent
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(788, 79)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(81, 50)
        Me.dkapat.TabIndex = 20
        Me.dkapat.Text = "KAPAT"
        Me.yardim.SetToolTip(Me.dkapat, "Sayfayı kapatır.")
        Me.dkapat.UseVisualStyleBackColor = False
        '
        'rkitap
        '
        Me.rkitap.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.rkitap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rkitap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rkitap.ErrorImage = Nothing
        Me.rkitap.Image = Global.Logon.My.Resources.Resources.hataresim
        Me.rkitap.InitialImage = Nothing
        Me.rkitap.Location = New System.Drawing.Point(895, 19)
        Me.rkitap.Name = "rkitap"
        Me.rkitap.Size = New System.Drawing.Size(116, 113)
        Me.rkitap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.rkitap.TabIndex = 253
        Me.rkitap.TabStop = False
        Me.rkitap.Tag = ""
        Me.yardim.SetToolTip(Me.rkitap, "Seçili kitabın varsa resmini gösterir.")
        '
        'drekle
        '
        Me.drekle.Location = New System.Drawing.Point(895, 135)
        Me.drekle.Name = "drekle"
        Me.drekle.Size = New System.Drawing.Size(116, 23)
        Me.drekle.TabIndex = 21
        Me.drekle.Text = "RESİM EKLE"
        Me.yardim.SetToolTip(Me.drekle, "Resim kutusundaki resmi seçili kitaba atar.")
        Me.drekle.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Resminizi seçiniz."
        '
        'ebyeri
        '
        Me.ebyeri.AutoSize = True
        Me.ebyeri.Location = New System.Drawing.Point(474, 135)
        Me.ebyeri.Name = "ebyeri"
        Me.ebyeri.Size = New System.Drawing.Size(70, 13)
        Me.ebyeri.TabIndex = 37
        Me.ebyeri.Text = "BASKI YERİ"
        '
        'Kitap_KayitDataGridView
        '
        Me.Kitap_KayitDataGridView.AllowUserToAddRows = False
        Me.Kitap_KayitDataGridView.AllowUserToDeleteRows = False
        Me.Kitap_KayitDataGridView.AllowUserToResizeRows = False
        Me.Kitap_KayitDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Kitap_KayitDataGridView.AutoGenerateColumns = False
        Me.Kitap_KayitDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Kitap_KayitDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.Kitap_KayitDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.Kitap_KayitDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.Kitap_KayitDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Kitap_KayitDataGridView.ColumnHeadersHeight = 22
        Me.Kitap_KayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Kitap_KayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.BARKOD_NO, Me.KITABIN_ADI, Me.KITABIN_YAZARI, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.B_YERI, Me.DataGridViewTextBoxColumn12, Me.EMANET})
        Me.Kitap_KayitDataGridView.ContextMenuStrip = Me.mstliste
        Me.Kitap_KayitDataGridView.DataSource = Me.Kitap_KayitBindingSource
        Me.Kitap_KayitDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.Kitap_KayitDataGridView.Location = New System.Drawing.Point(10, 244)
        Me.Kitap_KayitDataGridView.MultiSelect = False
        Me.Kitap_KayitDataGridView.Name = "Kitap_KayitDataGridView"
        Me.Kitap_KayitDataGridView.ReadOnly = True
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Snow
        Me.Kitap_KayitDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Kitap_KayitDataGridView.RowHeadersWidth = 23
        Me.Kitap_KayitDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Snow
        Me.Kitap_KayitDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.Kitap_KayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Kitap_KayitDataGridView.Size = New System.Drawing.Size(1007, 510)
        Me.Kitap_KayitDataGridView.TabIndex = 39
        Me.yardim.SetToolTip(Me.Kitap_KayitDataGridView, "Tüm kayıtlı kitaplarınızı gösterir.")
        '
        'mstliste
        '
        Me.mstliste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mstsil, Me.ToolStripSeparator1, Me.mstdetay, Me.mstykayit})
        Me.mstliste.Name = "mstliste"
        Me.mstliste.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mstliste.Size = New System.Drawing.Size(133, 76)
        '
        'mstsil
        '
        Me.mstsil.Image = Global.Logon.My.Resources.Resources.Delete
        Me.mstsil.Name = "mstsil"
        Me.mstsil.Size = New System.Drawing.Size(132, 22)
        Me.mstsil.Text = "Sil"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(129, 6)
        '
        'mstdetay
        '
        Me.mstdetay.Image = Global.Logon.My.Resources.Resources.Finder_Toolbar_Add_Folder
        Me.mstdetay.Name = "mstdetay"
        Me.mstdetay.Size = New System.Drawing.Size(132, 22)
        Me.mstdetay.Text = "Detay"
        '
        'mstykayit
        '
        Me.mstykayit.Name = "mstykayit"
        Me.mstykayit.Size = New System.Drawing.Size(132, 22)
        Me.mstykayit.Text = "Yeni Kayıt"
        '
        'Kitap_KayitBindingSource
        '
        Me.Kitap_KayitBindingSource.DataMember = "Kitap_Kayit"
        Me.Kitap_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'ebno
        '
        Me.ebno.AutoSize = True
        Me.ebno.Location = New System.Drawing.Point(7, 55)
        Me.ebno.Name = "ebno"
        Me.ebno.Size = New System.Drawing.Size(71, 13)
        Me.ebno.TabIndex = 25
        Me.ebno.Text = "BARKOD NO"
        '
        'kbyeri
        '
        Me.kbyeri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbyeri.ForeColor = System.Drawing.Color.Navy
        Me.kbyeri.Location = New System.Drawing.Point(563, 127)
        Me.kbyeri.MaxLength = 13
        Me.kbyeri.Name = "kbyeri"
        Me.kbyeri.Size = New System.Drawing.Size(117, 21)
        Me.kbyeri.TabIndex = 14
        Me.yardim.SetToolTip(Me.kbyeri, "Kitabın basılma ilini ifade eder.")
        '
        'kcsayisi
        '
        Me.kcsayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsayisi.ForeColor = System.Drawing.Color.Navy
        Me.kcsayisi.Location = New System.Drawing.Point(563, 73)
        Me.kcsayisi.MaxLength = 2
        Me.kcsayisi.Name = "kcsayisi"
        Me.kcsayisi.Size = New System.Drawing.Size(24, 21)
        Me.kcsayisi.TabIndex = 11
        Me.kcsayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.yardim.SetToolTip(Me.kcsayisi, "Kitabın kaç ciltten olduğunu ifade eder.")
        '
        'kbno
        '
        Me.kbno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbno.ForeColor = System.Drawing.Color.Navy
        Me.kbno.Location = New System.Drawing.Point(148, 46)
        Me.kbno.MaxLength = 13
        Me.kbno.Name = "kbno"
        Me.kbno.Size = New System.Drawing.Size(115, 21)
        Me.kbno.TabIndex = 1
        Me.kbno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.yardim.SetToolTip(Me.kbno, "Kitabın Barkdo No'sunun ifade eder.")
        '
        'kbyili
        '
        Me.kbyili.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbyili.ForeColor = System.Drawing.Color.Navy
        Me.kbyili.Location = New System.Drawing.Point(563, 19)
        Me.kbyili.MaxLength = 4
        Me.kbyili.Name = "kbyili"
        Me.kbyili.Size = New System.Drawing.Size(61, 21)
        Me.kbyili.TabIndex = 9
        Me.kbyili.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.yardim.SetToolTip(Me.kbyili, "Kitabın basın yılını ifade eder.")
        '
        'kbsayisi
        '
        Me.kbsayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbsayisi.ForeColor = System.Drawing.Color.Navy
        Me.kbsayisi.Location = New System.Drawing.Point(563, 46)
        Me.kbsayisi.MaxLength = 4
        Me.kbsayisi.Name = "kbsayisi"
        Me.kbsayisi.Size = New System.Drawing.Size(61, 21)
        Me.kbsayisi.TabIndex = 10
        Me.kbsayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.yardim.SetToolTip(Me.kbsayisi, "Kitabın kaçıncı baskı olduğunu ifade eder.")
        '
        'kssayisi
        '
        Me.kssayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kssayisi.ForeColor = System.Drawing.Color.Navy
        Me.kssayisi.Location = New System.Drawing.Point(563, 100)
        Me.kssayisi.MaxLength = 5
        Me.kssayisi.Name = "kssayisi"
        Me.kssayisi.Size = New System.Drawing.Size(61, 21)
        Me.kssayisi.TabIndex = 13
        Me.kssayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.yardim.SetToolTip(Me.kssayisi, "Kitabın sayfa sayısını ifade eder.")
        '
        'kcsayisi2
        '
        Me.kcsayisi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsayisi2.ForeColor = System.Drawing.Color.Navy
        Me.kcsayisi2.Location = New System.Drawing.Point(600, 73)
        Me.kcsayisi2.MaxLength = 2
        Me.kcsayisi2.Name = "kcsayisi2"
        Me.kcsayisi2.Size = New System.Drawing.Size(24, 21)
        Me.kcsayisi2.TabIndex = 12
        Me.kcsayisi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.yardim.SetToolTip(Me.kcsayisi2, "Kitabın kaç ciltten olduğunu ifade eder.")
        '
        'ebol
        '
        Me.ebol.AutoSize = True
        Me.ebol.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebol.Location = New System.Drawing.Point(587, 77)
        Me.ebol.Name = "ebol"
        Me.ebol.Size = New System.Drawing.Size(13, 13)
        Me.ebol.TabIndex = 23
        Me.ebol.Text = "/"
        '
        'dykayit
        '
        Me.dykayit.Location = New System.Drawing.Point(686, 19)
        Me.dykayit.Name = "dykayit"
        Me.dykayit.Size = New System.Drawing.Size(86, 50)
        Me.dykayit.TabIndex = 17
        Me.dykayit.Text = "YENİ KAYIT"
        Me.yardim.SetToolTip(Me.dykayit, "Yeni bir kayıt oluşturmanın başlangıcını oluşturur.")
        Me.dykayit.UseVisualStyleBackColor = True
        '
        'Kitap_KayitTableAdapter
        '
        Me.Kitap_KayitTableAdapter.ClearBeforeFill = True
        '
        'Tur_KayitTableAdapter
        '
        Me.Tur_KayitTableAdapter.ClearBeforeFill = True
        '
        'Edinim_KayitTableAdapter
        '
        Me.Edinim_KayitTableAdapter.ClearBeforeFill = True
        '
        'Ozlu_SozlerBindingSource
        '
        Me.Ozlu_SozlerBindingSource.DataMember = "Ozlu_Sozler"
        Me.Ozlu_SozlerBindingSource.DataSource = Me.DataDataSet
        '
        'Ozlu_SozlerTableAdapter
        '
        Me.Ozlu_SozlerTableAdapter.ClearBeforeFill = True
        '
        'drsil
        '
        Me.drsil.Location = New System.Drawing.Point(895, 160)
        Me.drsil.Name = "drsil"
        Me.drsil.Size = New System.Drawing.Size(116, 23)
        Me.drsil.TabIndex = 22
        Me.drsil.Text = "RESMİ SİL"
        Me.yardim.SetToolTip(Me.drsil, "Seçili olan kayıtın resmini siler.")
        Me.drsil.UseVisualStyleBackColor = True
        '
        'kkyazari
        '
        Me.kkyazari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkyazari.ForeColor = System.Drawing.Color.Navy
        Me.kkyazari.Location = New System.Drawing.Point(148, 100)
        Me.kkyazari.MaxLength = 40
        Me.kkyazari.Name = "kkyazari"
        Me.kkyazari.Size = New System.Drawing.Size(219, 21)
        Me.kkyazari.TabIndex = 4
        Me.yardim.SetToolTip(Me.kkyazari, "Kitabın yazarını ifade eder.")
        '
        'kntobal
        '
        Me.kntobal.AutoSize = True
        Me.kntobal.Location = New System.Drawing.Point(269, 51)
        Me.kntobal.Name = "kntobal"
        Me.kntobal.Size = New System.Drawing.Size(80, 17)
        Me.kntobal.TabIndex = 2
        Me.kntobal.Text = "Barkod Al"
        Me.kntobal.UseVisualStyleBackColor = True
        '
        'OTO_BAR_NOBindingSource
        '
        Me.OTO_BAR_NOBindingSource.DataMember = "OTO_BAR_NO"
        Me.OTO_BAR_NOBindingSource.DataSource = Me.DataDataSet
        '
        'OTO_BAR_NOTableAdapter
        '
        Me.OTO_BAR_NOTableAdapter.ClearBeforeFill = True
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn1.HeaderText = "K.NO"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 36
        '
        'BARKOD_NO
        '
        Me.BARKOD_NO.DataPropertyName = "BARKOD_NO"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        Me.BARKOD_NO.DefaultCellStyle = DataGridViewCellStyle12
        Me.BARKOD_NO.HeaderText = "BARKOD NO"
        Me.BARKOD_NO.MaxInputLength = 13
        Me.BARKOD_NO.MinimumWidth = 100
        Me.BARKOD_NO.Name = "BARKOD_NO"
        Me.BARKOD_NO.ReadOnly = True
        '
        'KITABIN_ADI
        '
        Me.KITABIN_ADI.DataPropertyName = "KITABIN_ADI"
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        Me.KITABIN_ADI.DefaultCellStyle = DataGridViewCellStyle13
        Me.KITABIN_ADI.HeaderText = "KİTABIN   ADI"
        Me.KITABIN_ADI.MaxInputLength = 75
        Me.KITABIN_ADI.MinimumWidth = 195
        Me.KITABIN_ADI.Name = "KITABIN_ADI"
        Me.KITABIN_ADI.ReadOnly = True
        Me.KITABIN_ADI.Width = 195
        '
        'KITABIN_YAZARI
        '
        Me.KITABIN_YAZARI.DataPropertyName = "KITABIN_YAZARI"
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        Me.KITABIN_YAZARI.DefaultCellStyle = DataGridViewCellStyle14
        Me.KITABIN_YAZARI.HeaderText = "KİTABIN YAZARI"
        Me.KITABIN_YAZARI.MaxInputLength = 40
        Me.KITABIN_YAZARI.MinimumWidth = 140
        Me.KITABIN_YAZARI.Name = "KITABIN_YAZARI"
        Me.KITABIN_YAZARI.ReadOnly = True
        Me.KITABIN_YAZARI.Width = 140
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CEVIRI_SADELESTIRME"
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn4.HeaderText = "ÇEVİRİ-SADELEŞTİRME"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 140
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "TURU"
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn5.HeaderText = "TÜRÜ"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 85
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 85
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "EDINIM"
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn11.HeaderText = "EDİNİM"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "YAYINEVI"
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn6.HeaderText = "YAYINEVİ"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 125
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "B_YILI"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn7.FillWeight = 4.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "B.Y"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 40
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "B_SAYISI"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn8.HeaderText = "B.S"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 35
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 35
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "C_SAYISI"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn9.HeaderText = "C.S"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 45
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 45
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "S_SAYISI"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn10.HeaderText = "S.S"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 40
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'B_YERI
        '
        Me.B_YERI.DataPropertyName = "B_YERI"
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        Me.B_YERI.DefaultCellStyle = DataGridViewCellStyle6
        Me.B_YERI.HeaderText = "B.YERİ"
        Me.B_YERI.MaxInputLength = 15
        Me.B_YERI.MinimumWidth = 65
        Me.B_YERI.Name = "B_YERI"
        Me.B_YERI.ReadOnly = True
        Me.B_YERI.Width = 65
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ACIKLAMALAR"
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn12.HeaderText = "AÇIKLAMALAR"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 150
        '
        'EMANET
        '
        Me.EMANET.DataPropertyName = "EMANET"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EMANET.DefaultCellStyle = DataGridViewCellStyle8
        Me.EMANET.HeaderText = "EMANET"
        Me.EMANET.MinimumWidth = 60
        Me.EMANET.Name = "EMANET"
        Me.EMANET.ReadOnly = True
        Me.EMANET.Width = 60
        '
        'skkayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(1028, 754)
        Me.ControlBox = False
        Me.Controls.Add(Me.kntobal)
        Me.Controls.Add(Me.kbno)
        Me.Controls.Add(Me.ebol)
        Me.Controls.Add(Me.ebno)
        Me.Controls.Add(Me.kcsayisi2)
        Me.Controls.Add(Me.kssayisi)
        Me.Controls.Add(Me.dykayit)
        Me.Controls.Add(Me.drsil)
        Me.Controls.Add(Me.kbsayisi)
        Me.Controls.Add(Me.kbyili)
        Me.Controls.Add(Me.kbyeri)
        Me.Controls.Add(Me.ebyeri)
        Me.Controls.Add(Me.akedinim)
        Me.Controls.Add(Me.akturu)
        Me.Controls.Add(Me.Kitap_KayitDataGridView)
        Me.Controls.Add(Me.kyayinevi)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.drekle)
        Me.Controls.Add(Me.rkitap)
        Me.Controls.Add(Me.dduzenle)
        Me.Controls.Add(Me.kcsadelestirme)
        Me.Controls.Add(Me.dsil)
        Me.Controls.Add(Me.kcsayisi)
        Me.Controls.Add(Me.kaciklama)
        Me.Controls.Add(Me.dkaydet)
        Me.Controls.Add(Me.kkyazari)
        Me.Controls.Add(Me.kkadi)
        Me.Controls.Add(Me.kkno)
        Me.Controls.Add(Me.eedinim)
        Me.Controls.Add(Me.eyayinevi)
        Me.Controls.Add(Me.eaciklamalar)
        Me.Controls.Add(Me.eturu)
        Me.Controls.Add(Me.essayisi)
        Me.Controls.Add(Me.ecsayisi)
        Me.Controls.Add(Me.ebsayisi)
        Me.Controls.Add(Me.ebyili)
        Me.Controls.Add(Me.ecsadelestirme)
        Me.Controls.Add(Me.ekyazari)
        Me.Controls.Add(Me.ekadi)
        Me.Controls.Add(Me.ekno)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "skkayit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Kitap Listesi"
        CType(Me.EdinimKayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TurKayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rkitap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kitap_KayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstliste.ResumeLayout(False)
        CType(Me.Kitap_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ozlu_SozlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OTO_BAR_NOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Kitap_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ekno As System.Windows.Forms.Label
    Friend WithEvents ekadi As System.Windows.Forms.Label
    Friend WithEvents ekyazari As System.Windows.Forms.Label
    Friend WithEvents ecsadelestirme As System.Windows.Forms.Label
    Friend WithEvents eturu As System.Windows.Forms.Label
    Friend WithEvents eyayinevi As System.Windows.Forms.Label
    Friend WithEvents ebyili As System.Windows.Forms.Label
    Friend WithEvents ebsayisi As System.Windows.Forms.Label
    Friend WithEvents ecsayisi As System.Windows.Forms.Label
    Friend WithEvents essayisi As System.Windows.Forms.Label
    Friend WithEvents eedinim As System.Windows.Forms.Label
    Friend WithEvents eaciklamalar As System.Windows.Forms.Label
    Friend WithEvents kkno As System.Windows.Forms.TextBox
    Friend WithEvents kkadi As System.Windows.Forms.TextBox
    Friend WithEvents kcsadelestirme As System.Windows.Forms.TextBox
    Friend WithEvents kyayinevi As System.Windows.Forms.TextBox
    Friend WithEvents kaciklama As System.Windows.Forms.TextBox
    Friend WithEvents akedinim As System.Windows.Forms.ComboBox
    Friend WithEvents akturu As System.Windows.Forms.ComboBox
    Friend WithEvents TurKayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tur_KayitTableAdapter As Logon.DataDataSetTableAdapters.Tur_KayitTableAdapter
    Friend WithEvents EdinimKayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Edinim_KayitTableAdapter As Logon.DataDataSetTableAdapters.Edinim_KayitTableAdapter
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents dduzenle As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents rkitap As System.Windows.Forms.PictureBox
    Friend WithEvents drekle As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Ozlu_SozlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ozlu_SozlerTableAdapter As Logon.DataDataSetTableAdapters.Ozlu_SozlerTableAdapter
    Friend WithEvents ebyeri As System.Windows.Forms.Label
    Friend WithEvents Kitap_KayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ebno As System.Windows.Forms.Label
    Friend WithEvents kbyeri As System.Windows.Forms.TextBox
    Friend WithEvents kcsayisi As System.Windows.Forms.TextBox
    Friend WithEvents kbno As System.Windows.Forms.TextBox
    Friend WithEvents kbyili As System.Windows.Forms.TextBox
    Friend WithEvents kbsayisi As System.Windows.Forms.TextBox
    Friend WithEvents kssayisi As System.Windows.Forms.TextBox
    Friend WithEvents kcsayisi2 As System.Windows.Forms.TextBox
    Friend WithEvents ebol As System.Windows.Forms.Label
    Friend WithEvents dykayit As System.Windows.Forms.Button
    Friend WithEvents drsil As System.Windows.Forms.Button
    Friend WithEvents yardim As System.Windows.Forms.ToolTip
    Friend WithEvents kkyazari As System.Windows.Forms.TextBox
    Friend WithEvents mstliste As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mstsil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mstykayit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mstdetay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kntobal As System.Windows.Forms.CheckBox
    Friend WithEvents OTO_BAR_NOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OTO_BAR_NOTableAdapter As Logon.DataDataSetTableAdapters.Oto_Bar_NoTableAdapter
    Friend WithEvents Kitap_KayitTableAdapter As Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KAYIT_NOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KAYIT_NOTableAdapter As Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
    Friend WithEvents Silinen_KayitlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Silinen_KayitlarTableAdapter As Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BARKOD_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KITABIN_ADI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KITABIN_YAZARI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_YERI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMANET As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
