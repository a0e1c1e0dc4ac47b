<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stkayit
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.kkadi = New System.Windows.Forms.TextBox
        Me.kkyazari = New System.Windows.Forms.TextBox
        Me.kyayinevi = New System.Windows.Forms.TextBox
        Me.kfiyati = New System.Windows.Forms.TextBox
        Me.efiyati = New System.Windows.Forms.Label
        Me.ekyazari = New System.Windows.Forms.Label
        Me.eyayinevi = New System.Windows.Forms.Label
        Me.ekadi = New System.Windows.Forms.Label
        Me.dkaydet = New System.Windows.Forms.Button
        Me.dduzenle = New System.Windows.Forms.Button
        Me.dsil = New System.Windows.Forms.Button
        Me.dkapat = New System.Windows.Forms.Button
        Me.Talep_KayitDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AYLAR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YILLAR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ADONEMI = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mstliste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mstsil = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mstdetay = New System.Windows.Forms.ToolStripMenuItem
        Me.Talep_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New Logon.DataDataSet
        Me.etmaliyet = New System.Windows.Forms.Label
        Me.etmsonuc = New System.Windows.Forms.Label
        Me.akaylar = New System.Windows.Forms.ComboBox
        Me.akyillar = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.etaksim = New System.Windows.Forms.Label
        Me.oktkarsilandi = New System.Windows.Forms.CheckBox
        Me.ektmsonuc = New System.Windows.Forms.Label
        Me.ektmaliyeti = New System.Windows.Forms.Label
        Me.Talep_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Talep_KayitTableAdapter
        Me.Silinen_KayitlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Silinen_KayitlarTableAdapter = New Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
        Me.Kayit_NoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kayit_NoTableAdapter = New Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
        CType(Me.Talep_KayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstliste.SuspendLayout()
        CType(Me.Talep_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kayit_NoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'kkadi
        '
        Me.kkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkadi.ForeColor = System.Drawing.Color.Navy
        Me.kkadi.Location = New System.Drawing.Point(112, 12)
        Me.kkadi.MaxLength = 50
        Me.kkadi.Name = "kkadi"
        Me.kkadi.Size = New System.Drawing.Size(293, 21)
        Me.kkadi.TabIndex = 0
        '
        'kkyazari
        '
        Me.kkyazari.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkyazari.ForeColor = System.Drawing.Color.Navy
        Me.kkyazari.Location = New System.Drawing.Point(112, 39)
        Me.kkyazari.MaxLength = 40
        Me.kkyazari.Name = "kkyazari"
        Me.kkyazari.Size = New System.Drawing.Size(225, 21)
        Me.kkyazari.TabIndex = 1
        '
        'kyayinevi
        '
        Me.kyayinevi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kyayinevi.ForeColor = System.Drawing.Color.Navy
        Me.kyayinevi.Location = New System.Drawing.Point(112, 66)
        Me.kyayinevi.MaxLength = 30
        Me.kyayinevi.Name = "kyayinevi"
        Me.kyayinevi.Size = New System.Drawing.Size(225, 21)
        Me.kyayinevi.TabIndex = 2
        '
        'kfiyati
        '
        Me.kfiyati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kfiyati.ForeColor = System.Drawing.Color.Navy
        Me.kfiyati.Location = New System.Drawing.Point(112, 92)
        Me.kfiyati.MaxLength = 8
        Me.kfiyati.Name = "kfiyati"
        Me.kfiyati.Size = New System.Drawing.Size(106, 21)
        Me.kfiyati.TabIndex = 3
        Me.kfiyati.Text = "0,00 TL"
        Me.kfiyati.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'efiyati
        '
        Me.efiyati.AutoSize = True
        Me.efiyati.ForeColor = System.Drawing.Color.Black
        Me.efiyati.Location = New System.Drawing.Point(7, 100)
        Me.efiyati.Name = "efiyati"
        Me.efiyati.Size = New System.Drawing.Size(45, 13)
        Me.efiyati.TabIndex = 11
        Me.efiyati.Text = "FİYATI"
        '
        'ekyazari
        '
        Me.ekyazari.AutoSize = True
        Me.ekyazari.ForeColor = System.Drawing.Color.Black
        Me.ekyazari.Location = New System.Drawing.Point(7, 47)
        Me.ekyazari.Name = "ekyazari"
        Me.ekyazari.Size = New System.Drawing.Size(99, 13)
        Me.ekyazari.TabIndex = 9
        Me.ekyazari.Text = "KİTABIN YAZARI"
        '
        'eyayinevi
        '
        Me.eyayinevi.AutoSize = True
        Me.eyayinevi.ForeColor = System.Drawing.Color.Black
        Me.eyayinevi.Location = New System.Drawing.Point(7, 74)
        Me.eyayinevi.Name = "eyayinevi"
        Me.eyayinevi.Size = New System.Drawing.Size(59, 13)
        Me.eyayinevi.TabIndex = 10
        Me.eyayinevi.Text = "YAYINEVİ"
        '
        'ekadi
        '
        Me.ekadi.AutoSize = True
        Me.ekadi.ForeColor = System.Drawing.Color.Black
        Me.ekadi.Location = New System.Drawing.Point(7, 20)
        Me.ekadi.Name = "ekadi"
        Me.ekadi.Size = New System.Drawing.Size(77, 13)
        Me.ekadi.TabIndex = 8
        Me.ekadi.Text = "KİTABIN ADI"
        '
        'dkaydet
        '
        Me.dkaydet.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkaydet.ForeColor = System.Drawing.Color.Black
        Me.dkaydet.Location = New System.Drawing.Point(427, 12)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(92, 46)
        Me.dkaydet.TabIndex = 6
        Me.dkaydet.Text = "KAYDET"
        Me.dkaydet.UseVisualStyleBackColor = True
        '
        'dduzenle
        '
        Me.dduzenle.ForeColor = System.Drawing.Color.Black
        Me.dduzenle.Location = New System.Drawing.Point(525, 12)
        Me.dduzenle.Name = "dduzenle"
        Me.dduzenle.Size = New System.Drawing.Size(92, 46)
        Me.dduzenle.TabIndex = 7
        Me.dduzenle.Text = "DÜZENLE"
        Me.dduzenle.UseVisualStyleBackColor = True
        '
        'dsil
        '
        Me.dsil.ForeColor = System.Drawing.Color.Black
        Me.dsil.Location = New System.Drawing.Point(427, 74)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(92, 46)
        Me.dsil.TabIndex = 8
        Me.dsil.Text = "SİL"
        Me.dsil.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.ForeColor = System.Drawing.Color.Black
        Me.dkapat.Location = New System.Drawing.Point(525, 74)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(92, 46)
        Me.dkapat.TabIndex = 9
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'Talep_KayitDataGridView
        '
        Me.Talep_KayitDataGridView.AllowUserToAddRows = False
        Me.Talep_KayitDataGridView.AllowUserToDeleteRows = False
        Me.Talep_KayitDataGridView.AllowUserToResizeRows = False
        Me.Talep_KayitDataGridView.AutoGenerateColumns = False
        Me.Talep_KayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Talep_KayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.AYLAR, Me.YILLAR, Me.ADONEMI})
        Me.Talep_KayitDataGridView.ContextMenuStrip = Me.mstliste
        Me.Talep_KayitDataGridView.DataSource = Me.Talep_KayitBindingSource
        Me.Talep_KayitDataGridView.Location = New System.Drawing.Point(11, 150)
        Me.Talep_KayitDataGridView.MultiSelect = False
        Me.Talep_KayitDataGridView.Name = "Talep_KayitDataGridView"
        Me.Talep_KayitDataGridView.ReadOnly = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Talep_KayitDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Talep_KayitDataGridView.RowHeadersWidth = 23
        Me.Talep_KayitDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Snow
        Me.Talep_KayitDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Talep_KayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Talep_KayitDataGridView.Size = New System.Drawing.Size(606, 332)
        Me.Talep_KayitDataGridView.TabIndex = 10
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "KITABIN_ADI"
        Me.DataGridViewTextBoxColumn2.HeaderText = "KİTABIN ADI"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 150
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "KITABIN_YAZARI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "KİTABIN YAZARI"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 35
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "YAYINEVI"
        Me.DataGridViewTextBoxColumn4.HeaderText = "YAYINEVİ"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 130
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 130
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "FIYAT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "FİYATI"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 80
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'AYLAR
        '
        Me.AYLAR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.AYLAR.DataPropertyName = "AYLAR"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AYLAR.DefaultCellStyle = DataGridViewCellStyle4
        Me.AYLAR.HeaderText = "ALIM"
        Me.AYLAR.MinimumWidth = 40
        Me.AYLAR.Name = "AYLAR"
        Me.AYLAR.ReadOnly = True
        Me.AYLAR.Visible = False
        '
        'YILLAR
        '
        Me.YILLAR.DataPropertyName = "YILLAR"
        Me.YILLAR.HeaderText = "DÖNEMİ"
        Me.YILLAR.MinimumWidth = 50
        Me.YILLAR.Name = "YILLAR"
        Me.YILLAR.ReadOnly = True
        Me.YILLAR.Visible = False
        Me.YILLAR.Width = 50
        '
        'ADONEMI
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ADONEMI.DefaultCellStyle = DataGridViewCellStyle5
        Me.ADONEMI.HeaderText = "ALIM DÖNEMİ"
        Me.ADONEMI.MinimumWidth = 90
        Me.ADONEMI.Name = "ADONEMI"
        Me.ADONEMI.ReadOnly = True
        Me.ADONEMI.Width = 90
        '
        'mstliste
        '
        Me.mstliste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mstsil, Me.ToolStripSeparator1, Me.mstdetay})
        Me.mstliste.Name = "mstliste"
        Me.mstliste.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mstliste.Size = New System.Drawing.Size(115, 54)
        '
        'mstsil
        '
        Me.mstsil.Image = My.Resources.Resources.Delete
        Me.mstsil.Name = "mstsil"
        Me.mstsil.Size = New System.Drawing.Size(114, 22)
        Me.mstsil.Text = "Sil"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(111, 6)
        '
        'mstdetay
        '
        Me.mstdetay.Image = My.Resources.Resources.Finder_Toolbar_Add_Folder
        Me.mstdetay.Name = "mstdetay"
        Me.mstdetay.Size = New System.Drawing.Size(114, 22)
        Me.mstdetay.Text = "Detay"
        '
        'Talep_KayitBindingSource
        '
        Me.Talep_KayitBindingSource.DataMember = "Talep_Kayit"
        Me.Talep_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'etmaliyet
        '
        Me.etmaliyet.AutoSize = True
        Me.etmaliyet.Location = New System.Drawing.Point(455, 485)
        Me.etmaliyet.Name = "etmaliyet"
        Me.etmaliyet.Size = New System.Drawing.Size(104, 13)
        Me.etmaliyet.TabIndex = 13
        Me.etmaliyet.Text = "TALEP MALİYETİ :"
        '
        'etmsonuc
        '
        Me.etmsonuc.ForeColor = System.Drawing.Color.Maroon
        Me.etmsonuc.Location = New System.Drawing.Point(552, 485)
        Me.etmsonuc.Name = "etmsonuc"
        Me.etmsonuc.Size = New System.Drawing.Size(71, 13)
        Me.etmsonuc.TabIndex = 14
        Me.etmsonuc.Text = "..."
        Me.etmsonuc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'akaylar
        '
        Me.akaylar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akaylar.ForeColor = System.Drawing.Color.Navy
        Me.akaylar.FormattingEnabled = True
        Me.akaylar.Location = New System.Drawing.Point(112, 119)
        Me.akaylar.Name = "akaylar"
        Me.akaylar.Size = New System.Drawing.Size(44, 21)
        Me.akaylar.TabIndex = 4
        '
        'akyillar
        '
        Me.akyillar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akyillar.ForeColor = System.Drawing.Color.Navy
        Me.akyillar.FormattingEnabled = True
        Me.akyillar.Location = New System.Drawing.Point(176, 119)
        Me.akyillar.Name = "akyillar"
        Me.akyillar.Size = New System.Drawing.Size(56, 21)
        Me.akyillar.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "ALIM DÖNEMİ"
        '
        'etaksim
        '
        Me.etaksim.AutoSize = True
        Me.etaksim.Location = New System.Drawing.Point(160, 122)
        Me.etaksim.Name = "etaksim"
        Me.etaksim.Size = New System.Drawing.Size(13, 13)
        Me.etaksim.TabIndex = 18
        Me.etaksim.Text = "/"
        '
        'oktkarsilandi
        '
        Me.oktkarsilandi.AutoSize = True
        Me.oktkarsilandi.Location = New System.Drawing.Point(238, 123)
        Me.oktkarsilandi.Name = "oktkarsilandi"
        Me.oktkarsilandi.Size = New System.Drawing.Size(132, 17)
        Me.oktkarsilandi.TabIndex = 19
        Me.oktkarsilandi.Text = "TALEP KARŞILANDI"
        Me.oktkarsilandi.UseVisualStyleBackColor = True
        '
        'ektmsonuc
        '
        Me.ektmsonuc.AutoSize = True
        Me.ektmsonuc.ForeColor = System.Drawing.Color.Maroon
        Me.ektmsonuc.Location = New System.Drawing.Point(186, 485)
        Me.ektmsonuc.Name = "ektmsonuc"
        Me.ektmsonuc.Size = New System.Drawing.Size(16, 13)
        Me.ektmsonuc.TabIndex = 21
        Me.ektmsonuc.Text = "..."
        '
        'ektmaliyeti
        '
        Me.ektmaliyeti.AutoSize = True
        Me.ektmaliyeti.Location = New System.Drawing.Point(7, 485)
        Me.ektmaliyeti.Name = "ektmaliyeti"
        Me.ektmaliyeti.Size = New System.Drawing.Size(178, 13)
        Me.ektmaliyeti.TabIndex = 20
        Me.ektmaliyeti.Text = "KARŞILANAN TALEP MALİYETİ: "
        '
        'Talep_KayitTableAdapter
        '
        Me.Talep_KayitTableAdapter.ClearBeforeFill = True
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
        'Kayit_NoBindingSource
        '
        Me.Kayit_NoBindingSource.DataMember = "Kayit_No"
        Me.Kayit_NoBindingSource.DataSource = Me.DataDataSet
        '
        'Kayit_NoTableAdapter
        '
        Me.Kayit_NoTableAdapter.ClearBeforeFill = True
        '
        'stkayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(626, 499)
        Me.Controls.Add(Me.ektmsonuc)
        Me.Controls.Add(Me.ektmaliyeti)
        Me.Controls.Add(Me.oktkarsilandi)
        Me.Controls.Add(Me.etaksim)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.akaylar)
        Me.Controls.Add(Me.akyillar)
        Me.Controls.Add(Me.kfiyati)
        Me.Controls.Add(Me.kyayinevi)
        Me.Controls.Add(Me.Talep_KayitDataGridView)
        Me.Controls.Add(Me.kkyazari)
        Me.Controls.Add(Me.etmaliyet)
        Me.Controls.Add(Me.kkadi)
        Me.Controls.Add(Me.efiyati)
        Me.Controls.Add(Me.eyayinevi)
        Me.Controls.Add(Me.dsil)
        Me.Controls.Add(Me.dkaydet)
        Me.Controls.Add(Me.ekyazari)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.ekadi)
        Me.Controls.Add(Me.etmsonuc)
        Me.Controls.Add(Me.dduzenle)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "stkayit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Talep Kayıt"
        CType(Me.Talep_KayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstliste.ResumeLayout(False)
        CType(Me.Talep_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kayit_NoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents kkadi As System.Windows.Forms.TextBox
    Friend WithEvents kkyazari As System.Windows.Forms.TextBox
    Friend WithEvents kyayinevi As System.Windows.Forms.TextBox
    Friend WithEvents kfiyati As System.Windows.Forms.TextBox
    Friend WithEvents efiyati As System.Windows.Forms.Label
    Friend WithEvents ekyazari As System.Windows.Forms.Label
    Friend WithEvents eyayinevi As System.Windows.Forms.Label
    Friend WithEvents ekadi As System.Windows.Forms.Label
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents dduzenle As System.Windows.Forms.Button
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Talep_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Talep_KayitTableAdapter As Logon.DataDataSetTableAdapters.Talep_KayitTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Talep_KayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents mstliste As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mstsil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mstdetay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents etmaliyet As System.Windows.Forms.Label
    Friend WithEvents etmsonuc As System.Windows.Forms.Label
    Friend WithEvents akaylar As System.Windows.Forms.ComboBox
    Friend WithEvents akyillar As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents etaksim As System.Windows.Forms.Label
    Friend WithEvents oktkarsilandi As System.Windows.Forms.CheckBox
    Friend WithEvents ektmsonuc As System.Windows.Forms.Label
    Friend WithEvents ektmaliyeti As System.Windows.Forms.Label
    Friend WithEvents Silinen_KayitlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Silinen_KayitlarTableAdapter As Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AYLAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YILLAR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADONEMI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kayit_NoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kayit_NoTableAdapter As Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
End Class
