<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sremkayit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sremkayit))
        Me.kadeger = New System.Windows.Forms.TextBox
        Me.eadeger = New System.Windows.Forms.Label
        Me.dbvlistele = New System.Windows.Forms.Button
        Me.dtlistele = New System.Windows.Forms.Button
        Me.dkapat = New System.Windows.Forms.Button
        Me.akadeger = New System.Windows.Forms.ComboBox
        Me.byzcemkayit = New System.Drawing.Printing.PrintDocument
        Me.byzcemkayitttgara = New System.Drawing.Printing.PrintDocument
        Me.byzcemkayittsgara = New System.Drawing.Printing.PrintDocument
        Me.byzcemkayitkagara = New System.Drawing.Printing.PrintDocument
        Me.knttegosterme = New System.Windows.Forms.CheckBox
        Me.gpgraporlama = New System.Windows.Forms.GroupBox
        Me.gpitaraporlama = New System.Windows.Forms.GroupBox
        Me.eitarih = New System.Windows.Forms.Label
        Me.estarih = New System.Windows.Forms.Label
        Me.dlistele = New System.Windows.Forms.Button
        Me.titarih = New System.Windows.Forms.DateTimePicker
        Me.tstarih = New System.Windows.Forms.DateTimePicker
        Me.byzcemkayititaraporlama = New System.Drawing.Printing.PrintDocument
        Me.eyardim = New System.Windows.Forms.Label
        Me.DataDataSet = New Logon.DataDataSet
        Me.Emanet_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Emanet_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Emanet_KayitTableAdapter
        Me.gpgraporlama.SuspendLayout()
        Me.gpitaraporlama.SuspendLayout()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Emanet_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'kadeger
        '
        Me.kadeger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kadeger.ForeColor = System.Drawing.Color.Navy
        Me.kadeger.Location = New System.Drawing.Point(137, 23)
        Me.kadeger.MaxLength = 40
        Me.kadeger.Name = "kadeger"
        Me.kadeger.Size = New System.Drawing.Size(237, 21)
        Me.kadeger.TabIndex = 0
        '
        'eadeger
        '
        Me.eadeger.AutoSize = True
        Me.eadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eadeger.ForeColor = System.Drawing.Color.Black
        Me.eadeger.Location = New System.Drawing.Point(24, 31)
        Me.eadeger.Name = "eadeger"
        Me.eadeger.Size = New System.Drawing.Size(107, 13)
        Me.eadeger.TabIndex = 5
        Me.eadeger.Text = "ARANACAK DEĞER"
        '
        'dbvlistele
        '
        Me.dbvlistele.ForeColor = System.Drawing.Color.Black
        Me.dbvlistele.Location = New System.Drawing.Point(137, 50)
        Me.dbvlistele.Name = "dbvlistele"
        Me.dbvlistele.Size = New System.Drawing.Size(237, 23)
        Me.dbvlistele.TabIndex = 2
        Me.dbvlistele.Text = "LİSTELE"
        Me.dbvlistele.UseVisualStyleBackColor = True
        '
        'dtlistele
        '
        Me.dtlistele.ForeColor = System.Drawing.Color.Black
        Me.dtlistele.Location = New System.Drawing.Point(380, 50)
        Me.dtlistele.Name = "dtlistele"
        Me.dtlistele.Size = New System.Drawing.Size(121, 23)
        Me.dtlistele.TabIndex = 3
        Me.dtlistele.Text = "TÜMÜNÜ LİSTELE"
        Me.dtlistele.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.ForeColor = System.Drawing.Color.Black
        Me.dkapat.Location = New System.Drawing.Point(382, 190)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(112, 23)
        Me.dkapat.TabIndex = 3
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'akadeger
        '
        Me.akadeger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akadeger.ForeColor = System.Drawing.Color.Navy
        Me.akadeger.FormattingEnabled = True
        Me.akadeger.Location = New System.Drawing.Point(380, 23)
        Me.akadeger.Name = "akadeger"
        Me.akadeger.Size = New System.Drawing.Size(121, 21)
        Me.akadeger.Sorted = True
        Me.akadeger.TabIndex = 1
        '
        'byzcemkayit
        '
        '
        'byzcemkayitttgara
        '
        '
        'byzcemkayittsgara
        '
        '
        'byzcemkayitkagara
        '
        '
        'knttegosterme
        '
        Me.knttegosterme.AutoSize = True
        Me.knttegosterme.ForeColor = System.Drawing.Color.Black
        Me.knttegosterme.Location = New System.Drawing.Point(139, 196)
        Me.knttegosterme.Name = "knttegosterme"
        Me.knttegosterme.Size = New System.Drawing.Size(196, 17)
        Me.knttegosterme.TabIndex = 2
        Me.knttegosterme.Text = "TESLİM EDİLENLERİ GÖSTERME"
        Me.knttegosterme.UseVisualStyleBackColor = True
        '
        'gpgraporlama
        '
        Me.gpgraporlama.Controls.Add(Me.eadeger)
        Me.gpgraporlama.Controls.Add(Me.kadeger)
        Me.gpgraporlama.Controls.Add(Me.dbvlistele)
        Me.gpgraporlama.Controls.Add(Me.akadeger)
        Me.gpgraporlama.Controls.Add(Me.dtlistele)
        Me.gpgraporlama.Location = New System.Drawing.Point(2, 12)
        Me.gpgraporlama.Name = "gpgraporlama"
        Me.gpgraporlama.Size = New System.Drawing.Size(514, 90)
        Me.gpgraporlama.TabIndex = 0
        Me.gpgraporlama.TabStop = False
        Me.gpgraporlama.Text = "Genel Rapoırlama"
        '
        'gpitaraporlama
        '
        Me.gpitaraporlama.Controls.Add(Me.eitarih)
        Me.gpitaraporlama.Controls.Add(Me.estarih)
        Me.gpitaraporlama.Controls.Add(Me.dlistele)
        Me.gpitaraporlama.Controls.Add(Me.titarih)
        Me.gpitaraporlama.Controls.Add(Me.tstarih)
        Me.gpitaraporlama.Location = New System.Drawing.Point(2, 108)
        Me.gpitaraporlama.Name = "gpitaraporlama"
        Me.gpitaraporlama.Size = New System.Drawing.Size(514, 76)
        Me.gpitaraporlama.TabIndex = 1
        Me.gpitaraporlama.TabStop = False
        Me.gpitaraporlama.Text = "İki Tarih Arası Raporlama"
        '
        'eitarih
        '
        Me.eitarih.AutoSize = True
        Me.eitarih.ForeColor = System.Drawing.Color.Black
        Me.eitarih.Location = New System.Drawing.Point(24, 38)
        Me.eitarih.Name = "eitarih"
        Me.eitarih.Size = New System.Drawing.Size(64, 13)
        Me.eitarih.TabIndex = 9
        Me.eitarih.Text = "İLK TARİH"
        '
        'estarih
        '
        Me.estarih.AutoSize = True
        Me.estarih.ForeColor = System.Drawing.Color.Black
        Me.estarih.Location = New System.Drawing.Point(212, 38)
        Me.estarih.Name = "estarih"
        Me.estarih.Size = New System.Drawing.Size(68, 13)
        Me.estarih.TabIndex = 10
        Me.estarih.Text = "SON TARİH"
        '
        'dlistele
        '
        Me.dlistele.ForeColor = System.Drawing.Color.Black
        Me.dlistele.Location = New System.Drawing.Point(380, 29)
        Me.dlistele.Name = "dlistele"
        Me.dlistele.Size = New System.Drawing.Size(112, 23)
        Me.dlistele.TabIndex = 2
        Me.dlistele.Text = "LİSTELE"
        Me.dlistele.UseVisualStyleBackColor = True
        '
        'titarih
        '
        Me.titarih.CalendarForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.titarih.CalendarMonthBackground = System.Drawing.SystemColors.InactiveCaption
        Me.titarih.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.titarih.CalendarTitleForeColor = System.Drawing.SystemColors.Desktop
        Me.titarih.CalendarTrailingForeColor = System.Drawing.SystemColors.ControlLight
        Me.titarih.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.titarih.Location = New System.Drawing.Point(104, 30)
        Me.titarih.Name = "titarih"
        Me.titarih.Size = New System.Drawing.Size(88, 21)
        Me.titarih.TabIndex = 0
        '
        'tstarih
        '
        Me.tstarih.CalendarForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tstarih.CalendarMonthBackground = System.Drawing.SystemColors.InactiveCaption
        Me.tstarih.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.tstarih.CalendarTitleForeColor = System.Drawing.SystemColors.Desktop
        Me.tstarih.CalendarTrailingForeColor = System.Drawing.SystemColors.ControlLight
        Me.tstarih.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tstarih.Location = New System.Drawing.Point(286, 30)
        Me.tstarih.Name = "tstarih"
        Me.tstarih.Size = New System.Drawing.Size(88, 21)
        Me.tstarih.TabIndex = 1
        '
        'byzcemkayititaraporlama
        '
        '
        'eyardim
        '
        Me.eyardim.Cursor = System.Windows.Forms.Cursors.Default
        Me.eyardim.ForeColor = System.Drawing.Color.DarkRed
        Me.eyardim.Location = New System.Drawing.Point(2, 230)
        Me.eyardim.Name = "eyardim"
        Me.eyardim.Size = New System.Drawing.Size(507, 79)
        Me.eyardim.TabIndex = 4
        Me.eyardim.Text = resources.GetString("eyardim.Text")
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Emanet_KayitBindingSource
        '
        Me.Emanet_KayitBindingSource.DataMember = "Emanet_Kayit"
        Me.Emanet_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Emanet_KayitTableAdapter
        '
        Me.Emanet_KayitTableAdapter.ClearBeforeFill = True
        '
        'sremkayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(521, 318)
        Me.Controls.Add(Me.eyardim)
        Me.Controls.Add(Me.gpitaraporlama)
        Me.Controls.Add(Me.gpgraporlama)
        Me.Controls.Add(Me.knttegosterme)
        Me.Controls.Add(Me.dkapat)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "sremkayit"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rapor - Emanet"
        Me.gpgraporlama.ResumeLayout(False)
        Me.gpgraporlama.PerformLayout()
        Me.gpitaraporlama.ResumeLayout(False)
        Me.gpitaraporlama.PerformLayout()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Emanet_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents kadeger As System.Windows.Forms.TextBox
    Friend WithEvents eadeger As System.Windows.Forms.Label
    Friend WithEvents dbvlistele As System.Windows.Forms.Button
    Friend WithEvents dtlistele As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents akadeger As System.Windows.Forms.ComboBox
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Emanet_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Emanet_KayitTableAdapter As Logon.DataDataSetTableAdapters.Emanet_KayitTableAdapter
    Friend WithEvents byzcemkayit As System.Drawing.Printing.PrintDocument
    Friend WithEvents byzcemkayitttgara As System.Drawing.Printing.PrintDocument
    Friend WithEvents byzcemkayittsgara As System.Drawing.Printing.PrintDocument
    Friend WithEvents byzcemkayitkagara As System.Drawing.Printing.PrintDocument
    Friend WithEvents knttegosterme As System.Windows.Forms.CheckBox
    Friend WithEvents gpgraporlama As System.Windows.Forms.GroupBox
    Friend WithEvents gpitaraporlama As System.Windows.Forms.GroupBox
    Friend WithEvents eitarih As System.Windows.Forms.Label
    Friend WithEvents estarih As System.Windows.Forms.Label
    Friend WithEvents dlistele As System.Windows.Forms.Button
    Friend WithEvents titarih As System.Windows.Forms.DateTimePicker
    Friend WithEvents tstarih As System.Windows.Forms.DateTimePicker
    Friend WithEvents byzcemkayititaraporlama As System.Drawing.Printing.PrintDocument
    Friend WithEvents eyardim As System.Windows.Forms.Label
End Class
