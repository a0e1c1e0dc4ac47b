<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sukayit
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.easoyadi = New System.Windows.Forms.Label()
        Me.etno = New System.Windows.Forms.Label()
        Me.eadresi = New System.Windows.Forms.Label()
        Me.eeposta = New System.Windows.Forms.Label()
        Me.kasoyadi = New System.Windows.Forms.TextBox()
        Me.keposta = New System.Windows.Forms.TextBox()
        Me.kadresi = New System.Windows.Forms.TextBox()
        Me.dkaydet = New System.Windows.Forms.Button()
        Me.dduzenle = New System.Windows.Forms.Button()
        Me.dsil = New System.Windows.Forms.Button()
        Me.dkapat = New System.Windows.Forms.Button()
        Me.Uye_KayitDataGridView = New System.Windows.Forms.DataGridView()
        Me.UYE_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAYDEDEN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DEGISTIREN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mst = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mstsil = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mstdetay = New System.Windows.Forms.ToolStripMenuItem()
        Me.mstepgonder = New System.Windows.Forms.ToolStripMenuItem()
        Me.Uye_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New Logon.DataDataSet()
        Me.ktno = New System.Windows.Forms.MaskedTextBox()
        Me.euno = New System.Windows.Forms.Label()
        Me.kuno = New System.Windows.Forms.TextBox()
        Me.drekle = New System.Windows.Forms.Button()
        Me.drsil = New System.Windows.Forms.Button()
        Me.depgonder = New System.Windows.Forms.Button()
        Me.ryukle = New System.Windows.Forms.OpenFileDialog()
        Me.ruye = New System.Windows.Forms.PictureBox()
        Me.Uye_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter()
        Me.dykayit = New System.Windows.Forms.Button()
        Me.KAYIT_NOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KAYIT_NOTableAdapter = New Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter()
        CType(Me.Uye_KayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mst.SuspendLayout()
        CType(Me.Uye_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ruye, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'easoyadi
        '
        Me.easoyadi.AutoSize = True
        Me.easoyadi.Location = New System.Drawing.Point(7, 50)
        Me.easoyadi.Name = "easoyadi"
        Me.easoyadi.Size = New System.Drawing.Size(74, 13)
        Me.easoyadi.TabIndex = 14
        Me.easoyadi.Text = "ADI SOYADI"
        '
        'etno
        '
        Me.etno.AutoSize = True
        Me.etno.Location = New System.Drawing.Point(7, 77)
        Me.etno.Name = "etno"
        Me.etno.Size = New System.Drawing.Size(71, 13)
        Me.etno.TabIndex = 15
        Me.etno.Text = "TELEFON NO"
        '
        'eadresi
        '
        Me.eadresi.AutoSize = True
        Me.eadresi.Location = New System.Drawing.Point(7, 128)
        Me.eadresi.Name = "eadresi"
        Me.eadresi.Size = New System.Drawing.Size(49, 13)
        Me.eadresi.TabIndex = 17
        Me.eadresi.Text = "ADRESİ"
        '
        'eeposta
        '
        Me.eeposta.AutoSize = True
        Me.eeposta.Location = New System.Drawing.Point(7, 105)
        Me.eeposta.Name = "eeposta"
        Me.eeposta.Size = New System.Drawing.Size(55, 13)
        Me.eeposta.TabIndex = 16
        Me.eeposta.Text = "E-POSTA"
        '
        'kasoyadi
        '
        Me.kasoyadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kasoyadi.Enabled = False
        Me.kasoyadi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kasoyadi.ForeColor = System.Drawing.Color.Navy
        Me.kasoyadi.Location = New System.Drawing.Point(85, 42)
        Me.kasoyadi.MaxLength = 30
        Me.kasoyadi.Name = "kasoyadi"
        Me.kasoyadi.Size = New System.Drawing.Size(229, 21)
        Me.kasoyadi.TabIndex = 2
        '
        'keposta
        '
        Me.keposta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.keposta.Enabled = False
        Me.keposta.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.keposta.ForeColor = System.Drawing.Color.Navy
        Me.keposta.Location = New System.Drawing.Point(85, 97)
        Me.keposta.MaxLength = 40
        Me.keposta.Name = "keposta"
        Me.keposta.Size = New System.Drawing.Size(230, 21)
        Me.keposta.TabIndex = 4
        '
        'kadresi
        '
        Me.kadresi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kadresi.Enabled = False
        Me.kadresi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kadresi.ForeColor = System.Drawing.Color.Navy
        Me.kadresi.Location = New System.Drawing.Point(85, 128)
        Me.kadresi.MaxLength = 90
        Me.kadresi.Multiline = True
        Me.kadresi.Name = "kadresi"
        Me.kadresi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.kadresi.Size = New System.Drawing.Size(229, 49)
        Me.kadresi.TabIndex = 5
        '
        'dkaydet
        '
        Me.dkaydet.Enabled = False
        Me.dkaydet.Location = New System.Drawing.Point(340, 42)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(160, 23)
        Me.dkaydet.TabIndex = 6
        Me.dkaydet.Text = "KAYDET"
        Me.dkaydet.UseVisualStyleBackColor = True
        '
        'dduzenle
        '
        Me.dduzenle.Location = New System.Drawing.Point(340, 69)
        Me.dduzenle.Name = "dduzenle"
        Me.dduzenle.Size = New System.Drawing.Size(160, 23)
        Me.dduzenle.TabIndex = 7
        Me.dduzenle.Text = "DÜZENLE"
        Me.dduzenle.UseVisualStyleBackColor = True
        '
        'dsil
        '
        Me.dsil.Location = New System.Drawing.Point(340, 97)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(160, 23)
        Me.dsil.TabIndex = 8
        Me.dsil.Text = "SİL"
        Me.dsil.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(340, 154)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(160, 23)
        Me.dkapat.TabIndex = 10
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'Uye_KayitDataGridView
        '
        Me.Uye_KayitDataGridView.AllowUserToAddRows = False
        Me.Uye_KayitDataGridView.AllowUserToDeleteRows = False
        Me.Uye_KayitDataGridView.AllowUserToResizeRows = False
        Me.Uye_KayitDataGridView.AutoGenerateColumns = False
        Me.Uye_KayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Uye_KayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UYE_NO, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.KAYDEDEN, Me.DEGISTIREN})
        Me.Uye_KayitDataGridView.ContextMenuStrip = Me.mst
        Me.Uye_KayitDataGridView.DataSource = Me.Uye_KayitBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Uye_KayitDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.Uye_KayitDataGridView.Location = New System.Drawing.Point(5, 183)
        Me.Uye_KayitDataGridView.MultiSelect = False
        Me.Uye_KayitDataGridView.Name = "Uye_KayitDataGridView"
        Me.Uye_KayitDataGridView.ReadOnly = True
        Me.Uye_KayitDataGridView.RowHeadersWidth = 23
        Me.Uye_KayitDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Snow
        Me.Uye_KayitDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Uye_KayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Uye_KayitDataGridView.Size = New System.Drawing.Size(630, 267)
        Me.Uye_KayitDataGridView.TabIndex = 17
        '
        'UYE_NO
        '
        Me.UYE_NO.DataPropertyName = "UYE_NO"
        Me.UYE_NO.HeaderText = "Ü.NO"
        Me.UYE_NO.MaxInputLength = 5
        Me.UYE_NO.MinimumWidth = 50
        Me.UYE_NO.Name = "UYE_NO"
        Me.UYE_NO.ReadOnly = True
        Me.UYE_NO.Width = 50
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ADI_SOYADI"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ADI SOYADI"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 145
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 145
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TEL_NO"
        Me.DataGridViewTextBoxColumn2.HeaderText = "TELEFON NO"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ADRESI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ADRESİ"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 50
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 100
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EPOSTA"
        Me.DataGridViewTextBoxColumn4.HeaderText = "E-POSTA"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 160
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 160
        '
        'KAYDEDEN
        '
        Me.KAYDEDEN.DataPropertyName = "KAYDEDEN"
        Me.KAYDEDEN.HeaderText = "KAYDEDEN"
        Me.KAYDEDEN.Name = "KAYDEDEN"
        Me.KAYDEDEN.ReadOnly = True
        Me.KAYDEDEN.Visible = False
        '
        'DEGISTIREN
        '
        Me.DEGISTIREN.DataPropertyName = "DEGISTIREN"
        Me.DEGISTIREN.HeaderText = "DEGISTIREN"
        Me.DEGISTIREN.Name = "DEGISTIREN"
        Me.DEGISTIREN.ReadOnly = True
        Me.DEGISTIREN.Visible = False
        '
        'mst
        '
        Me.mst.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mstsil, Me.ToolStripSeparator1, Me.mstdetay, Me.mstepgonder})
        Me.mst.Name = "mst"
        Me.mst.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mst.Size = New System.Drawing.Size(161, 76)
        '
        'mstsil
        '
        Me.mstsil.Image = My.Resources.Resources.Delete
        Me.mstsil.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mstsil.Name = "mstsil"
        Me.mstsil.Size = New System.Drawing.Size(160, 22)
        Me.mstsil.Text = "Sil"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'mstdetay
        '
        Me.mstdetay.Image = My.Resources.Resources.Finder_Toolbar_Add_Folder
        Me.mstdetay.Name = "mstdetay"
        Me.mstdetay.Size = New System.Drawing.Size(160, 22)
        Me.mstdetay.Text = "Detay"
        '
        'mstepgonder
        '
        Me.mstepgonder.Image = My.Resources.Resources.Folder_Home
        Me.mstepgonder.Name = "mstepgonder"
        Me.mstepgonder.Size = New System.Drawing.Size(160, 22)
        Me.mstepgonder.Text = "E-Posta Gönder"
        '
        'Uye_KayitBindingSource
        '
        Me.Uye_KayitBindingSource.DataMember = "Uye_Kayit"
        Me.Uye_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ktno
        '
        Me.ktno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ktno.Enabled = False
        Me.ktno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ktno.ForeColor = System.Drawing.Color.Navy
        Me.ktno.HidePromptOnLeave = True
        Me.ktno.Location = New System.Drawing.Point(85, 69)
        Me.ktno.Mask = "000 000 00 00 "
        Me.ktno.Name = "ktno"
        Me.ktno.Size = New System.Drawing.Size(84, 21)
        Me.ktno.TabIndex = 3
        '
        'euno
        '
        Me.euno.AutoSize = True
        Me.euno.Location = New System.Drawing.Point(7, 23)
        Me.euno.Name = "euno"
        Me.euno.Size = New System.Drawing.Size(46, 13)
        Me.euno.TabIndex = 13
        Me.euno.Text = "ÜYE NO"
        '
        'kuno
        '
        Me.kuno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kuno.Enabled = False
        Me.kuno.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kuno.Location = New System.Drawing.Point(85, 15)
        Me.kuno.MaxLength = 6
        Me.kuno.Name = "kuno"
        Me.kuno.Size = New System.Drawing.Size(47, 21)
        Me.kuno.TabIndex = 1
        Me.kuno.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'drekle
        '
        Me.drekle.Location = New System.Drawing.Point(530, 128)
        Me.drekle.Name = "drekle"
        Me.drekle.Size = New System.Drawing.Size(105, 23)
        Me.drekle.TabIndex = 11
        Me.drekle.Text = "RESİM EKLE"
        Me.drekle.UseVisualStyleBackColor = True
        '
        'drsil
        '
        Me.drsil.Location = New System.Drawing.Point(530, 154)
        Me.drsil.Name = "drsil"
        Me.drsil.Size = New System.Drawing.Size(105, 23)
        Me.drsil.TabIndex = 12
        Me.drsil.Text = "RESMİ SİL"
        Me.drsil.UseVisualStyleBackColor = True
        '
        'depgonder
        '
        Me.depgonder.Location = New System.Drawing.Point(340, 128)
        Me.depgonder.Name = "depgonder"
        Me.depgonder.Size = New System.Drawing.Size(160, 23)
        Me.depgonder.TabIndex = 9
        Me.depgonder.Text = "E-POSTA GÖNDER"
        Me.depgonder.UseVisualStyleBackColor = True
        '
        'ryukle
        '
        Me.ryukle.FileName = "Resim Seçiniz..."
        '
        'ruye
        '
        Me.ruye.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ruye.Image = My.Resources.Resources.hataresim
        Me.ruye.Location = New System.Drawing.Point(529, 15)
        Me.ruye.Name = "ruye"
        Me.ruye.Size = New System.Drawing.Size(106, 103)
        Me.ruye.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ruye.TabIndex = 15
        Me.ruye.TabStop = False
        '
        'Uye_KayitTableAdapter
        '
        Me.Uye_KayitTableAdapter.ClearBeforeFill = True
        '
        'dykayit
        '
        Me.dykayit.Location = New System.Drawing.Point(340, 15)
        Me.dykayit.Name = "dykayit"
        Me.dykayit.Size = New System.Drawing.Size(160, 23)
        Me.dykayit.TabIndex = 0
        Me.dykayit.Text = "YENİ KAYIT"
        Me.dykayit.UseVisualStyleBackColor = True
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
        'sukayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(643, 457)
        Me.Controls.Add(Me.kuno)
        Me.Controls.Add(Me.dykayit)
        Me.Controls.Add(Me.euno)
        Me.Controls.Add(Me.kadresi)
        Me.Controls.Add(Me.keposta)
        Me.Controls.Add(Me.depgonder)
        Me.Controls.Add(Me.kasoyadi)
        Me.Controls.Add(Me.Uye_KayitDataGridView)
        Me.Controls.Add(Me.ktno)
        Me.Controls.Add(Me.eeposta)
        Me.Controls.Add(Me.etno)
        Me.Controls.Add(Me.easoyadi)
        Me.Controls.Add(Me.drsil)
        Me.Controls.Add(Me.drekle)
        Me.Controls.Add(Me.ruye)
        Me.Controls.Add(Me.eadresi)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.dsil)
        Me.Controls.Add(Me.dduzenle)
        Me.Controls.Add(Me.dkaydet)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "sukayit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Üye Kayıt"
        CType(Me.Uye_KayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mst.ResumeLayout(False)
        CType(Me.Uye_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ruye, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents easoyadi As System.Windows.Forms.Label
    Friend WithEvents etno As System.Windows.Forms.Label
    Friend WithEvents eadresi As System.Windows.Forms.Label
    Friend WithEvents eeposta As System.Windows.Forms.Label
    Friend WithEvents kasoyadi As System.Windows.Forms.TextBox
    Friend WithEvents keposta As System.Windows.Forms.TextBox
    Friend WithEvents kadresi As System.Windows.Forms.TextBox
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents dduzenle As System.Windows.Forms.Button
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Uye_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Uye_KayitTableAdapter As Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter
    Friend WithEvents Uye_KayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ktno As System.Windows.Forms.MaskedTextBox
    Friend WithEvents euno As System.Windows.Forms.Label
    Friend WithEvents kuno As System.Windows.Forms.TextBox
    Friend WithEvents mst As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mstsil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mstepgonder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ruye As System.Windows.Forms.PictureBox
    Friend WithEvents drekle As System.Windows.Forms.Button
    Friend WithEvents drsil As System.Windows.Forms.Button
    Friend WithEvents depgonder As System.Windows.Forms.Button
    Friend WithEvents ryukle As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mstdetay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dykayit As System.Windows.Forms.Button
    Friend WithEvents KAYIT_NOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KAYIT_NOTableAdapter As Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
    Friend WithEvents UYE_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KAYDEDEN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DEGISTIREN As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
