<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sokitap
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        Me.kssayisi = New System.Windows.Forms.TextBox
        Me.kbsayisi = New System.Windows.Forms.TextBox
        Me.kbyili = New System.Windows.Forms.TextBox
        Me.kbno = New System.Windows.Forms.TextBox
        Me.kbyeri = New System.Windows.Forms.TextBox
        Me.kcsayisi = New System.Windows.Forms.TextBox
        Me.kaciklama = New System.Windows.Forms.TextBox
        Me.kyayinevi = New System.Windows.Forms.TextBox
        Me.kcsadelestirme = New System.Windows.Forms.TextBox
        Me.kkyazari = New System.Windows.Forms.TextBox
        Me.kkadi = New System.Windows.Forms.TextBox
        Me.kkno = New System.Windows.Forms.TextBox
        Me.ebno = New System.Windows.Forms.Label
        Me.ebyeri = New System.Windows.Forms.Label
        Me.eaciklamalar = New System.Windows.Forms.Label
        Me.eedinim = New System.Windows.Forms.Label
        Me.essayisi = New System.Windows.Forms.Label
        Me.ecsayisi = New System.Windows.Forms.Label
        Me.ebsayisi = New System.Windows.Forms.Label
        Me.ebyili = New System.Windows.Forms.Label
        Me.eyayinevi = New System.Windows.Forms.Label
        Me.eturu = New System.Windows.Forms.Label
        Me.ecsadelestirme = New System.Windows.Forms.Label
        Me.ekyazari = New System.Windows.Forms.Label
        Me.ekadi = New System.Windows.Forms.Label
        Me.ekno = New System.Windows.Forms.Label
        Me.gckbilgileri = New System.Windows.Forms.GroupBox
        Me.akedinim = New System.Windows.Forms.TextBox
        Me.akturu = New System.Windows.Forms.TextBox
        Me.eokno = New System.Windows.Forms.Label
        Me.eodonemi = New System.Windows.Forms.Label
        Me.eoadi = New System.Windows.Forms.Label
        Me.edusunceler = New System.Windows.Forms.Label
        Me.kokno = New System.Windows.Forms.TextBox
        Me.koadi = New System.Windows.Forms.TextBox
        Me.kdusunceler = New System.Windows.Forms.TextBox
        Me.dkcagir = New System.Windows.Forms.Button
        Me.dkaydet = New System.Windows.Forms.Button
        Me.dduzenle = New System.Windows.Forms.Button
        Me.dsil = New System.Windows.Forms.Button
        Me.dkapat = New System.Windows.Forms.Button
        Me.mstliste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mstsil = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mstdetay = New System.Windows.Forms.ToolStripMenuItem
        Me.mstkcagir = New System.Windows.Forms.ToolStripMenuItem
        Me.Okunan_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New Logon.DataDataSet
        Me.Okunan_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Okunan_KayitTableAdapter
        Me.akoadi = New System.Windows.Forms.ComboBox
        Me.UyeKayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Uye_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter
        Me.tbitis = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.KAYIT_NOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KAYIT_NOTableAdapter = New Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
        Me.Silinen_KayitlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Silinen_KayitlarTableAdapter = New Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
        Me.tbaslangic = New System.Windows.Forms.DateTimePicker
        Me.Okunan_KayitDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_SAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BASLANGIC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BITIS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.gpkdetayi = New System.Windows.Forms.GroupBox
        Me.gckbilgileri.SuspendLayout()
        Me.mstliste.SuspendLayout()
        CType(Me.Okunan_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UyeKayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Okunan_KayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpkdetayi.SuspendLayout()
        Me.SuspendLayout()
        '
        'kssayisi
        '
        Me.kssayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kssayisi.ForeColor = System.Drawing.Color.Navy
        Me.kssayisi.Location = New System.Drawing.Point(147, 295)
        Me.kssayisi.MaxLength = 4
        Me.kssayisi.Name = "kssayisi"
        Me.kssayisi.Size = New System.Drawing.Size(61, 21)
        Me.kssayisi.TabIndex = 11
        Me.kssayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kbsayisi
        '
        Me.kbsayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbsayisi.ForeColor = System.Drawing.Color.Navy
        Me.kbsayisi.Location = New System.Drawing.Point(147, 245)
        Me.kbsayisi.MaxLength = 4
        Me.kbsayisi.Name = "kbsayisi"
        Me.kbsayisi.Size = New System.Drawing.Size(61, 21)
        Me.kbsayisi.TabIndex = 9
        Me.kbsayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kbyili
        '
        Me.kbyili.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbyili.ForeColor = System.Drawing.Color.Navy
        Me.kbyili.Location = New System.Drawing.Point(147, 220)
        Me.kbyili.MaxLength = 4
        Me.kbyili.Name = "kbyili"
        Me.kbyili.Size = New System.Drawing.Size(61, 21)
        Me.kbyili.TabIndex = 8
        Me.kbyili.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kbno
        '
        Me.kbno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbno.ForeColor = System.Drawing.Color.Navy
        Me.kbno.Location = New System.Drawing.Point(147, 46)
        Me.kbno.MaxLength = 13
        Me.kbno.Name = "kbno"
        Me.kbno.Size = New System.Drawing.Size(115, 21)
        Me.kbno.TabIndex = 1
        Me.kbno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kbyeri
        '
        Me.kbyeri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kbyeri.ForeColor = System.Drawing.Color.Navy
        Me.kbyeri.Location = New System.Drawing.Point(147, 320)
        Me.kbyeri.MaxLength = 13
        Me.kbyeri.Name = "kbyeri"
        Me.kbyeri.Size = New System.Drawing.Size(113, 21)
        Me.kbyeri.TabIndex = 12
        '
        'kcsayisi
        '
        Me.kcsayisi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsayisi.ForeColor = System.Drawing.Color.Navy
        Me.kcsayisi.Location = New System.Drawing.Point(147, 270)
        Me.kcsayisi.MaxLength = 2
        Me.kcsayisi.Name = "kcsayisi"
        Me.kcsayisi.Size = New System.Drawing.Size(61, 21)
        Me.kcsayisi.TabIndex = 10
        Me.kcsayisi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'kaciklama
        '
        Me.kaciklama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kaciklama.ForeColor = System.Drawing.Color.Navy
        Me.kaciklama.Location = New System.Drawing.Point(147, 345)
        Me.kaciklama.MaxLength = 250
        Me.kaciklama.Multiline = True
        Me.kaciklama.Name = "kaciklama"
        Me.kaciklama.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.kaciklama.Size = New System.Drawing.Size(317, 64)
        Me.kaciklama.TabIndex = 13
        '
        'kyayinevi
        '
        Me.kyayinevi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kyayinevi.ForeColor = System.Drawing.Color.Navy
        Me.kyayinevi.Location = New System.Drawing.Point(147, 195)
        Me.kyayinevi.MaxLength = 30
        Me.kyayinevi.Name = "kyayinevi"
        Me.kyayinevi.Size = New System.Drawing.Size(219, 21)
        Me.kyayinevi.TabIndex = 7
        '
        'kcsadelestirme
        '
        Me.kcsadelestirme.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kcsadelestirme.ForeColor = System.Drawing.Color.Navy
        Me.kcsadelestirme.Location = New System.Drawing.Point(146, 120)
        Me.kcsadelestirme.MaxLength = 40
        Me.kcsadelestirme.Name = "kcsadelestirme"
        Me.kcsadelestirme.Size = New System.Drawing.Size(219, 21)
        Me.kcsadelestirme.TabIndex = 4
        '
        'kkyazari
        '
        Me.kkyazari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkyazari.ForeColor = System.Drawing.Color.Navy
        Me.kkyazari.Location = New System.Drawing.Point(146, 95)
        Me.kkyazari.MaxLength = 40
        Me.kkyazari.Name = "kkyazari"
        Me.kkyazari.Size = New System.Drawing.Size(219, 21)
        Me.kkyazari.TabIndex = 3
        '
        'kkadi
        '
        Me.kkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkadi.ForeColor = System.Drawing.Color.Navy
        Me.kkadi.Location = New System.Drawing.Point(146, 70)
        Me.kkadi.MaxLength = 50
        Me.kkadi.Name = "kkadi"
        Me.kkadi.Size = New System.Drawing.Size(318, 21)
        Me.kkadi.TabIndex = 2
        '
        'kkno
        '
        Me.kkno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkno.Enabled = False
        Me.kkno.ForeColor = System.Drawing.Color.Navy
        Me.kkno.Location = New System.Drawing.Point(147, 22)
        Me.kkno.Name = "kkno"
        Me.kkno.Size = New System.Drawing.Size(40, 21)
        Me.kkno.TabIndex = 0
        Me.kkno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ebno
        '
        Me.ebno.AutoSize = True
        Me.ebno.Location = New System.Drawing.Point(11, 54)
        Me.ebno.Name = "ebno"
        Me.ebno.Size = New System.Drawing.Size(71, 13)
        Me.ebno.TabIndex = 26
        Me.ebno.Text = "BARKOD NO"
        '
        'ebyeri
        '
        Me.ebyeri.AutoSize = True
        Me.ebyeri.Location = New System.Drawing.Point(11, 328)
        Me.ebyeri.Name = "ebyeri"
        Me.ebyeri.Size = New System.Drawing.Size(70, 13)
        Me.ebyeri.TabIndex = 15
        Me.ebyeri.Text = "BASKI YERİ"
        '
        'eaciklamalar
        '
        Me.eaciklamalar.AutoSize = True
        Me.eaciklamalar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eaciklamalar.ForeColor = System.Drawing.Color.Black
        Me.eaciklamalar.Location = New System.Drawing.Point(10, 351)
        Me.eaciklamalar.Name = "eaciklamalar"
        Me.eaciklamalar.Size = New System.Drawing.Size(88, 13)
        Me.eaciklamalar.TabIndex = 14
        Me.eaciklamalar.Text = "AÇIKLAMALAR"
        '
        'eedinim
        '
        Me.eedinim.AutoSize = True
        Me.eedinim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eedinim.ForeColor = System.Drawing.Color.Black
        Me.eedinim.Location = New System.Drawing.Point(11, 178)
        Me.eedinim.Name = "eedinim"
        Me.eedinim.Size = New System.Drawing.Size(48, 13)
        Me.eedinim.TabIndex = 21
        Me.eedinim.Text = "EDİNİM"
        '
        'essayisi
        '
        Me.essayisi.AutoSize = True
        Me.essayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.essayisi.ForeColor = System.Drawing.Color.Black
        Me.essayisi.Location = New System.Drawing.Point(11, 303)
        Me.essayisi.Name = "essayisi"
        Me.essayisi.Size = New System.Drawing.Size(85, 13)
        Me.essayisi.TabIndex = 16
        Me.essayisi.Text = "SAYFA SAYISI"
        '
        'ecsayisi
        '
        Me.ecsayisi.AutoSize = True
        Me.ecsayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ecsayisi.ForeColor = System.Drawing.Color.Black
        Me.ecsayisi.Location = New System.Drawing.Point(11, 278)
        Me.ecsayisi.Name = "ecsayisi"
        Me.ecsayisi.Size = New System.Drawing.Size(74, 13)
        Me.ecsayisi.TabIndex = 17
        Me.ecsayisi.Text = "CİLT SAYISI"
        '
        'ebsayisi
        '
        Me.ebsayisi.AutoSize = True
        Me.ebsayisi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebsayisi.ForeColor = System.Drawing.Color.Black
        Me.ebsayisi.Location = New System.Drawing.Point(11, 253)
        Me.ebsayisi.Name = "ebsayisi"
        Me.ebsayisi.Size = New System.Drawing.Size(83, 13)
        Me.ebsayisi.TabIndex = 18
        Me.ebsayisi.Text = "BASKI SAYISI"
        '
        'ebyili
        '
        Me.ebyili.AutoSize = True
        Me.ebyili.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ebyili.ForeColor = System.Drawing.Color.Black
        Me.ebyili.Location = New System.Drawing.Point(11, 228)
        Me.ebyili.Name = "ebyili"
        Me.ebyili.Size = New System.Drawing.Size(67, 13)
        Me.ebyili.TabIndex = 19
        Me.ebyili.Text = "BASKI YILI"
        '
        'eyayinevi
        '
        Me.eyayinevi.AutoSize = True
        Me.eyayinevi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eyayinevi.ForeColor = System.Drawing.Color.Black
        Me.eyayinevi.Location = New System.Drawing.Point(11, 203)
        Me.eyayinevi.Name = "eyayinevi"
        Me.eyayinevi.Size = New System.Drawing.Size(59, 13)
        Me.eyayinevi.TabIndex = 20
        Me.eyayinevi.Text = "YAYINEVİ"
        '
        'eturu
        '
        Me.eturu.AutoSize = True
        Me.eturu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eturu.ForeColor = System.Drawing.Color.Black
        Me.eturu.Location = New System.Drawing.Point(11, 153)
        Me.eturu.Name = "eturu"
        Me.eturu.Size = New System.Drawing.Size(38, 13)
        Me.eturu.TabIndex = 22
        Me.eturu.Text = "TÜRÜ"
        '
        'ecsadelestirme
        '
        Me.ecsadelestirme.AutoSize = True
        Me.ecsadelestirme.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ecsadelestirme.ForeColor = System.Drawing.Color.Black
        Me.ecsadelestirme.Location = New System.Drawing.Point(11, 128)
        Me.ecsadelestirme.Name = "ecsadelestirme"
        Me.ecsadelestirme.Size = New System.Drawing.Size(134, 13)
        Me.ecsadelestirme.TabIndex = 23
        Me.ecsadelestirme.Text = "ÇEVİRİ-SADELEŞTİRME"
        '
        'ekyazari
        '
        Me.ekyazari.AutoSize = True
        Me.ekyazari.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekyazari.ForeColor = System.Drawing.Color.Black
        Me.ekyazari.Location = New System.Drawing.Point(11, 103)
        Me.ekyazari.Name = "ekyazari"
        Me.ekyazari.Size = New System.Drawing.Size(99, 13)
        Me.ekyazari.TabIndex = 24
        Me.ekyazari.Text = "KİTABIN YAZARI"
        '
        'ekadi
        '
        Me.ekadi.AutoSize = True
        Me.ekadi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekadi.ForeColor = System.Drawing.Color.Black
        Me.ekadi.Location = New System.Drawing.Point(11, 78)
        Me.ekadi.Name = "ekadi"
        Me.ekadi.Size = New System.Drawing.Size(77, 13)
        Me.ekadi.TabIndex = 25
        Me.ekadi.Text = "KİTABIN ADI"
        '
        'ekno
        '
        Me.ekno.AutoSize = True
        Me.ekno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekno.ForeColor = System.Drawing.Color.Black
        Me.ekno.Location = New System.Drawing.Point(11, 30)
        Me.ekno.Name = "ekno"
        Me.ekno.Size = New System.Drawing.Size(59, 13)
        Me.ekno.TabIndex = 27
        Me.ekno.Text = "KAYIT NO"
        '
        'gckbilgileri
        '
        Me.gckbilgileri.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.gckbilgileri.Controls.Add(Me.akedinim)
        Me.gckbilgileri.Controls.Add(Me.akturu)
        Me.gckbilgileri.Controls.Add(Me.ekno)
        Me.gckbilgileri.Controls.Add(Me.ebno)
        Me.gckbilgileri.Controls.Add(Me.kkno)
        Me.gckbilgileri.Controls.Add(Me.ebyeri)
        Me.gckbilgileri.Controls.Add(Me.kkadi)
        Me.gckbilgileri.Controls.Add(Me.eaciklamalar)
        Me.gckbilgileri.Controls.Add(Me.kkyazari)
        Me.gckbilgileri.Controls.Add(Me.eedinim)
        Me.gckbilgileri.Controls.Add(Me.kcsadelestirme)
        Me.gckbilgileri.Controls.Add(Me.essayisi)
        Me.gckbilgileri.Controls.Add(Me.kyayinevi)
        Me.gckbilgileri.Controls.Add(Me.ecsayisi)
        Me.gckbilgileri.Controls.Add(Me.kaciklama)
        Me.gckbilgileri.Controls.Add(Me.ebsayisi)
        Me.gckbilgileri.Controls.Add(Me.kcsayisi)
        Me.gckbilgileri.Controls.Add(Me.ebyili)
        Me.gckbilgileri.Controls.Add(Me.eyayinevi)
        Me.gckbilgileri.Controls.Add(Me.eturu)
        Me.gckbilgileri.Controls.Add(Me.kbyeri)
        Me.gckbilgileri.Controls.Add(Me.ecsadelestirme)
        Me.gckbilgileri.Controls.Add(Me.kbno)
        Me.gckbilgileri.Controls.Add(Me.ekyazari)
        Me.gckbilgileri.Controls.Add(Me.kbyili)
        Me.gckbilgileri.Controls.Add(Me.ekadi)
        Me.gckbilgileri.Controls.Add(Me.kbsayisi)
        Me.gckbilgileri.Controls.Add(Me.kssayisi)
        Me.gckbilgileri.Enabled = False
        Me.gckbilgileri.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.gckbilgileri.Location = New System.Drawing.Point(2, 7)
        Me.gckbilgileri.Name = "gckbilgileri"
        Me.gckbilgileri.Size = New System.Drawing.Size(470, 417)
        Me.gckbilgileri.TabIndex = 1
        Me.gckbilgileri.TabStop = False
        Me.gckbilgileri.Text = "ÇAĞRILAN KİTAP DETAYI"
        '
        'akedinim
        '
        Me.akedinim.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.akedinim.Location = New System.Drawing.Point(147, 170)
        Me.akedinim.Name = "akedinim"
        Me.akedinim.Size = New System.Drawing.Size(115, 21)
        Me.akedinim.TabIndex = 6
        '
        'akturu
        '
        Me.akturu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.akturu.Location = New System.Drawing.Point(147, 145)
        Me.akturu.Name = "akturu"
        Me.akturu.Size = New System.Drawing.Size(115, 21)
        Me.akturu.TabIndex = 5
        '
        'eokno
        '
        Me.eokno.AutoSize = True
        Me.eokno.ForeColor = System.Drawing.Color.Black
        Me.eokno.Location = New System.Drawing.Point(11, 21)
        Me.eokno.Name = "eokno"
        Me.eokno.Size = New System.Drawing.Size(59, 13)
        Me.eokno.TabIndex = 13
        Me.eokno.Text = "KAYIT NO"
        '
        'eodonemi
        '
        Me.eodonemi.AutoSize = True
        Me.eodonemi.ForeColor = System.Drawing.Color.Black
        Me.eodonemi.Location = New System.Drawing.Point(11, 72)
        Me.eodonemi.Name = "eodonemi"
        Me.eodonemi.Size = New System.Drawing.Size(95, 13)
        Me.eodonemi.TabIndex = 15
        Me.eodonemi.Text = "OKUMA DÖNEMİ"
        '
        'eoadi
        '
        Me.eoadi.AutoSize = True
        Me.eoadi.ForeColor = System.Drawing.Color.Black
        Me.eoadi.Location = New System.Drawing.Point(10, 46)
        Me.eoadi.Name = "eoadi"
        Me.eoadi.Size = New System.Drawing.Size(84, 13)
        Me.eoadi.TabIndex = 14
        Me.eoadi.Text = "OKUYUCU ADI"
        '
        'edusunceler
        '
        Me.edusunceler.AutoSize = True
        Me.edusunceler.ForeColor = System.Drawing.Color.Black
        Me.edusunceler.Location = New System.Drawing.Point(11, 98)
        Me.edusunceler.Name = "edusunceler"
        Me.edusunceler.Size = New System.Drawing.Size(78, 13)
        Me.edusunceler.TabIndex = 16
        Me.edusunceler.Text = "DÜŞÜNCELER"
        '
        'kokno
        '
        Me.kokno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kokno.Enabled = False
        Me.kokno.Location = New System.Drawing.Point(147, 13)
        Me.kokno.Name = "kokno"
        Me.kokno.Size = New System.Drawing.Size(40, 21)
        Me.kokno.TabIndex = 10
        '
        'koadi
        '
        Me.koadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.koadi.ForeColor = System.Drawing.Color.Navy
        Me.koadi.Location = New System.Drawing.Point(147, 38)
        Me.koadi.MaxLength = 30
        Me.koadi.Name = "koadi"
        Me.koadi.Size = New System.Drawing.Size(138, 21)
        Me.koadi.TabIndex = 1
        '
        'kdusunceler
        '
        Me.kdusunceler.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kdusunceler.ForeColor = System.Drawing.Color.Navy
        Me.kdusunceler.Location = New System.Drawing.Point(146, 91)
        Me.kdusunceler.MaxLength = 250
        Me.kdusunceler.Multiline = True
        Me.kdusunceler.Name = "kdusunceler"
        Me.kdusunceler.Size = New System.Drawing.Size(317, 50)
        Me.kdusunceler.TabIndex = 5
        '
        'dkcagir
        '
        Me.dkcagir.ForeColor = System.Drawing.Color.Black
        Me.dkcagir.Location = New System.Drawing.Point(14, 146)
        Me.dkcagir.Name = "dkcagir"
        Me.dkcagir.Size = New System.Drawing.Size(94, 23)
        Me.dkcagir.TabIndex = 0
        Me.dkcagir.Text = "KİTAP ÇAĞIR"
        Me.dkcagir.UseVisualStyleBackColor = True
        '
        'dkaydet
        '
        Me.dkaydet.ForeColor = System.Drawing.Color.Black
        Me.dkaydet.Location = New System.Drawing.Point(114, 146)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(83, 23)
        Me.dkaydet.TabIndex = 6
        Me.dkaydet.Text = "KAYDET"
        Me.dkaydet.UseVisualStyleBackColor = True
        '
        'dduzenle
        '
        Me.dduzenle.ForeColor = System.Drawing.Color.Black
        Me.dduzenle.Location = New System.Drawing.Point(201, 146)
        Me.dduzenle.Name = "dduzenle"
        Me.dduzenle.Size = New System.Drawing.Size(83, 23)
        Me.dduzenle.TabIndex = 7
        Me.dduzenle.Text = "DÜZENLE"
        Me.dduzenle.UseVisualStyleBackColor = True
        '
        'dsil
        '
        Me.dsil.ForeColor = System.Drawing.Color.Black
        Me.dsil.Location = New System.Drawing.Point(290, 146)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(83, 23)
        Me.dsil.TabIndex = 8
        Me.dsil.Text = "SİL"
        Me.dsil.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.ForeColor = System.Drawing.Color.Black
        Me.dkapat.Location = New System.Drawing.Point(380, 146)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(83, 23)
        Me.dkapat.TabIndex = 9
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'mstliste
        '
        Me.mstliste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mstsil, Me.ToolStripSeparator1, Me.mstdetay, Me.mstkcagir})
        Me.mstliste.Name = "mstliste"
        Me.mstliste.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mstliste.Size = New System.Drawing.Size(138, 76)
        '
        'mstsil
        '
        Me.mstsil.Image = My.Resources.Resources.Delete
        Me.mstsil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mstsil.Name = "mstsil"
        Me.mstsil.Size = New System.Drawing.Size(137, 22)
        Me.mstsil.Text = "Sil"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(134, 6)
        '
        'mstdetay
        '
        Me.mstdetay.Image = My.Resources.Resources.Finder_Toolbar_Add_Folder
        Me.mstdetay.Name = "mstdetay"
        Me.mstdetay.Size = New System.Drawing.Size(137, 22)
        Me.mstdetay.Text = "Detay"
        '
        'mstkcagir
        '
        Me.mstkcagir.Name = "mstkcagir"
        Me.mstkcagir.Size = New System.Drawing.Size(137, 22)
        Me.mstkcagir.Text = "Kitap Çağır"
        '
        'Okunan_KayitBindingSource
        '
        Me.Okunan_KayitBindingSource.DataMember = "Okunan_Kayit"
        Me.Okunan_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Okunan_KayitTableAdapter
        '
        Me.Okunan_KayitTableAdapter.ClearBeforeFill = True
        '
        'akoadi
        '
        Me.akoadi.DataSource = Me.UyeKayitBindingSource
        Me.akoadi.DisplayMember = "ADI_SOYADI"
        Me.akoadi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akoadi.ForeColor = System.Drawing.Color.Navy
        Me.akoadi.FormattingEnabled = True
        Me.akoadi.Location = New System.Drawing.Point(291, 38)
        Me.akoadi.Name = "akoadi"
        Me.akoadi.Size = New System.Drawing.Size(173, 21)
        Me.akoadi.TabIndex = 2
        '
        'UyeKayitBindingSource
        '
        Me.UyeKayitBindingSource.DataMember = "Uye_Kayit"
        Me.UyeKayitBindingSource.DataSource = Me.DataDataSet
        '
        'Uye_KayitTableAdapter
        '
        Me.Uye_KayitTableAdapter.ClearBeforeFill = True
        '
        'tbitis
        '
        Me.tbitis.CalendarForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tbitis.CalendarMonthBackground = System.Drawing.SystemColors.InactiveCaption
        Me.tbitis.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.tbitis.CalendarTitleForeColor = System.Drawing.SystemColors.Desktop
        Me.tbitis.CalendarTrailingForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tbitis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tbitis.Location = New System.Drawing.Point(362, 64)
        Me.tbitis.Name = "tbitis"
        Me.tbitis.ShowCheckBox = True
        Me.tbitis.Size = New System.Drawing.Size(102, 21)
        Me.tbitis.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(313, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "BİTİŞ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(144, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "BAŞLANGIÇ"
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
        'tbaslangic
        '
        Me.tbaslangic.CalendarForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tbaslangic.CalendarMonthBackground = System.Drawing.SystemColors.InactiveCaption
        Me.tbaslangic.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.tbaslangic.CalendarTitleForeColor = System.Drawing.SystemColors.Desktop
        Me.tbaslangic.CalendarTrailingForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.tbaslangic.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tbaslangic.Location = New System.Drawing.Point(219, 64)
        Me.tbaslangic.Name = "tbaslangic"
        Me.tbaslangic.Size = New System.Drawing.Size(88, 21)
        Me.tbaslangic.TabIndex = 3
        '
        'Okunan_KayitDataGridView
        '
        Me.Okunan_KayitDataGridView.AllowUserToAddRows = False
        Me.Okunan_KayitDataGridView.AllowUserToDeleteRows = False
        Me.Okunan_KayitDataGridView.AllowUserToResizeRows = False
        Me.Okunan_KayitDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Okunan_KayitDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Okunan_KayitDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Okunan_KayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Okunan_KayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.C_SAY, Me.BASLANGIC, Me.BITIS, Me.DataGridViewTextBoxColumn8})
        Me.Okunan_KayitDataGridView.ContextMenuStrip = Me.mstliste
        Me.Okunan_KayitDataGridView.DataSource = Me.Okunan_KayitBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Okunan_KayitDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.Okunan_KayitDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnF2
        Me.Okunan_KayitDataGridView.Location = New System.Drawing.Point(478, 7)
        Me.Okunan_KayitDataGridView.MultiSelect = False
        Me.Okunan_KayitDataGridView.Name = "Okunan_KayitDataGridView"
        Me.Okunan_KayitDataGridView.ReadOnly = True
        Me.Okunan_KayitDataGridView.RowHeadersWidth = 23
        Me.Okunan_KayitDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Snow
        Me.Okunan_KayitDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Okunan_KayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Okunan_KayitDataGridView.Size = New System.Drawing.Size(555, 735)
        Me.Okunan_KayitDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 5
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 43
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ADI_SOYADI"
        Me.DataGridViewTextBoxColumn2.HeaderText = "OKUYUCU ADI"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "KITABIN_ADI"
        Me.DataGridViewTextBoxColumn4.HeaderText = "KİTABIN ADI"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 40
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 160
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 160
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "KITABIN_YAZARI"
        Me.DataGridViewTextBoxColumn5.HeaderText = "KİTABIN YAZARI"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 130
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TURU"
        Me.DataGridViewTextBoxColumn6.HeaderText = "TÜRÜ"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "S_SAYISI"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn7.HeaderText = "S.S"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 4
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 47
        '
        'C_SAY
        '
        Me.C_SAY.DataPropertyName = "C_SAY"
        Me.C_SAY.HeaderText = "C.S"
        Me.C_SAY.MaxInputLength = 6
        Me.C_SAY.Name = "C_SAY"
        Me.C_SAY.ReadOnly = True
        Me.C_SAY.Width = 60
        '
        'BASLANGIC
        '
        Me.BASLANGIC.DataPropertyName = "BASLANGIC"
        Me.BASLANGIC.HeaderText = "BAŞLANGIÇ"
        Me.BASLANGIC.MinimumWidth = 90
        Me.BASLANGIC.Name = "BASLANGIC"
        Me.BASLANGIC.ReadOnly = True
        Me.BASLANGIC.Width = 90
        '
        'BITIS
        '
        Me.BITIS.DataPropertyName = "BITIS"
        Me.BITIS.HeaderText = "BİTİŞ"
        Me.BITIS.MinimumWidth = 90
        Me.BITIS.Name = "BITIS"
        Me.BITIS.ReadOnly = True
        Me.BITIS.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DUSUNCELER"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DÜŞÜNCELER"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 101
        '
        'gpkdetayi
        '
        Me.gpkdetayi.Controls.Add(Me.koadi)
        Me.gpkdetayi.Controls.Add(Me.eoadi)
        Me.gpkdetayi.Controls.Add(Me.akoadi)
        Me.gpkdetayi.Controls.Add(Me.kokno)
        Me.gpkdetayi.Controls.Add(Me.dsil)
        Me.gpkdetayi.Controls.Add(Me.eokno)
        Me.gpkdetayi.Controls.Add(Me.dkapat)
        Me.gpkdetayi.Controls.Add(Me.eodonemi)
        Me.gpkdetayi.Controls.Add(Me.kdusunceler)
        Me.gpkdetayi.Controls.Add(Me.edusunceler)
        Me.gpkdetayi.Controls.Add(Me.Label2)
        Me.gpkdetayi.Controls.Add(Me.dkaydet)
        Me.gpkdetayi.Controls.Add(Me.tbaslangic)
        Me.gpkdetayi.Controls.Add(Me.dduzenle)
        Me.gpkdetayi.Controls.Add(Me.tbitis)
        Me.gpkdetayi.Controls.Add(Me.dkcagir)
        Me.gpkdetayi.Controls.Add(Me.Label1)
        Me.gpkdetayi.ForeColor = System.Drawing.Color.Black
        Me.gpkdetayi.Location = New System.Drawing.Point(2, 427)
        Me.gpkdetayi.Name = "gpkdetayi"
        Me.gpkdetayi.Size = New System.Drawing.Size(470, 176)
        Me.gpkdetayi.TabIndex = 0
        Me.gpkdetayi.TabStop = False
        Me.gpkdetayi.Text = "KAYIT DETAYI"
        '
        'sokitap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(1028, 754)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpkdetayi)
        Me.Controls.Add(Me.gckbilgileri)
        Me.Controls.Add(Me.Okunan_KayitDataGridView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "sokitap"
        Me.ShowInTaskbar = False
        Me.Text = "Okunan Kitap"
        Me.gckbilgileri.ResumeLayout(False)
        Me.gckbilgileri.PerformLayout()
        Me.mstliste.ResumeLayout(False)
        CType(Me.Okunan_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UyeKayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Okunan_KayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpkdetayi.ResumeLayout(False)
        Me.gpkdetayi.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents kssayisi As System.Windows.Forms.TextBox
    Friend WithEvents kbsayisi As System.Windows.Forms.TextBox
    Friend WithEvents kbyili As System.Windows.Forms.TextBox
    Friend WithEvents kbno As System.Windows.Forms.TextBox
    Friend WithEvents kbyeri As System.Windows.Forms.TextBox
    Friend WithEvents kcsayisi As System.Windows.Forms.TextBox
    Friend WithEvents kaciklama As System.Windows.Forms.TextBox
    Friend WithEvents kyayinevi As System.Windows.Forms.TextBox
    Friend WithEvents kcsadelestirme As System.Windows.Forms.TextBox
    Friend WithEvents kkyazari As System.Windows.Forms.TextBox
    Friend WithEvents kkadi As System.Windows.Forms.TextBox
    Friend WithEvents kkno As System.Windows.Forms.TextBox
    Friend WithEvents ebno As System.Windows.Forms.Label
    Friend WithEvents ebyeri As System.Windows.Forms.Label
    Friend WithEvents eaciklamalar As System.Windows.Forms.Label
    Friend WithEvents eedinim As System.Windows.Forms.Label
    Friend WithEvents essayisi As System.Windows.Forms.Label
    Friend WithEvents ecsayisi As System.Windows.Forms.Label
    Friend WithEvents ebsayisi As System.Windows.Forms.Label
    Friend WithEvents ebyili As System.Windows.Forms.Label
    Friend WithEvents eyayinevi As System.Windows.Forms.Label
    Friend WithEvents eturu As System.Windows.Forms.Label
    Friend WithEvents ecsadelestirme As System.Windows.Forms.Label
    Friend WithEvents ekyazari As System.Windows.Forms.Label
    Friend WithEvents ekadi As System.Windows.Forms.Label
    Friend WithEvents ekno As System.Windows.Forms.Label
    Friend WithEvents eokno As System.Windows.Forms.Label
    Friend WithEvents eodonemi As System.Windows.Forms.Label
    Friend WithEvents eoadi As System.Windows.Forms.Label
    Friend WithEvents edusunceler As System.Windows.Forms.Label
    Friend WithEvents kokno As System.Windows.Forms.TextBox
    Friend WithEvents koadi As System.Windows.Forms.TextBox
    Friend WithEvents kdusunceler As System.Windows.Forms.TextBox
    Friend WithEvents dkcagir As System.Windows.Forms.Button
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents dduzenle As System.Windows.Forms.Button
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents gckbilgileri As System.Windows.Forms.GroupBox
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Okunan_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Okunan_KayitTableAdapter As Logon.DataDataSetTableAdapters.Okunan_KayitTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents akedinim As System.Windows.Forms.TextBox
    Friend WithEvents akturu As System.Windows.Forms.TextBox
    Friend WithEvents mstliste As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mstsil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents mstdetay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mstkcagir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents akoadi As System.Windows.Forms.ComboBox
    Friend WithEvents UyeKayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Uye_KayitTableAdapter As Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter
    Friend WithEvents tbitis As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents KAYIT_NOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KAYIT_NOTableAdapter As Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
    Friend WithEvents Silinen_KayitlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Silinen_KayitlarTableAdapter As Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
    Friend WithEvents tbaslangic As System.Windows.Forms.DateTimePicker
    Friend WithEvents Okunan_KayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents gpkdetayi As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_SAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BASLANGIC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BITIS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
