<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class srtkayit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(srtkayit))
        Me.dtlistele = New System.Windows.Forms.Button
        Me.dkapat = New System.Windows.Forms.Button
        Me.byzctkayit = New System.Drawing.Printing.PrintDocument
        Me.eaciklama = New System.Windows.Forms.Label
        Me.gpgraporlama = New System.Windows.Forms.GroupBox
        Me.dktlistele = New System.Windows.Forms.Button
        Me.dkatlistele = New System.Windows.Forms.Button
        Me.dbvlistele = New System.Windows.Forms.Button
        Me.akadeger = New System.Windows.Forms.ComboBox
        Me.eadeger = New System.Windows.Forms.Label
        Me.kadeger = New System.Windows.Forms.TextBox
        Me.gptiraporlama = New System.Windows.Forms.GroupBox
        Me.etaksim1 = New System.Windows.Forms.Label
        Me.etaksim = New System.Windows.Forms.Label
        Me.esdonem = New System.Windows.Forms.Label
        Me.aksdyil = New System.Windows.Forms.ComboBox
        Me.aksday = New System.Windows.Forms.ComboBox
        Me.dlistele = New System.Windows.Forms.Button
        Me.akidyil = New System.Windows.Forms.ComboBox
        Me.akiday = New System.Windows.Forms.ComboBox
        Me.eidonem = New System.Windows.Forms.Label
        Me.DataDataSet = New Logon.DataDataSet
        Me.Talep_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Talep_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Talep_KayitTableAdapter
        Me.gpgraporlama.SuspendLayout()
        Me.gptiraporlama.SuspendLayout()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Talep_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtlistele
        '
        Me.dtlistele.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtlistele.ForeColor = System.Drawing.Color.Black
        Me.dtlistele.Location = New System.Drawing.Point(269, 76)
        Me.dtlistele.Name = "dtlistele"
        Me.dtlistele.Size = New System.Drawing.Size(121, 23)
        Me.dtlistele.TabIndex = 3
        Me.dtlistele.Text = "TÜMÜNÜ LİSTELE"
        Me.dtlistele.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dkapat.ForeColor = System.Drawing.Color.Black
        Me.dkapat.Location = New System.Drawing.Point(281, 286)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(121, 23)
        Me.dkapat.TabIndex = 2
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'byzctkayit
        '
        '
        'eaciklama
        '
        Me.eaciklama.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eaciklama.ForeColor = System.Drawing.Color.DarkRed
        Me.eaciklama.Location = New System.Drawing.Point(9, 207)
        Me.eaciklama.Name = "eaciklama"
        Me.eaciklama.Size = New System.Drawing.Size(405, 65)
        Me.eaciklama.TabIndex = 2
        Me.eaciklama.Text = resources.GetString("eaciklama.Text")
        '
        'gpgraporlama
        '
        Me.gpgraporlama.Controls.Add(Me.dktlistele)
        Me.gpgraporlama.Controls.Add(Me.dkatlistele)
        Me.gpgraporlama.Controls.Add(Me.dbvlistele)
        Me.gpgraporlama.Controls.Add(Me.akadeger)
        Me.gpgraporlama.Controls.Add(Me.eadeger)
        Me.gpgraporlama.Controls.Add(Me.kadeger)
        Me.gpgraporlama.Controls.Add(Me.dtlistele)
        Me.gpgraporlama.Location = New System.Drawing.Point(12, 12)
        Me.gpgraporlama.Name = "gpgraporlama"
        Me.gpgraporlama.Size = New System.Drawing.Size(402, 102)
        Me.gpgraporlama.TabIndex = 0
        Me.gpgraporlama.TabStop = False
        Me.gpgraporlama.Text = "Genel Raporlama"
        '
        'dktlistele
        '
        Me.dktlistele.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dktlistele.ForeColor = System.Drawing.Color.Black
        Me.dktlistele.Location = New System.Drawing.Point(10, 47)
        Me.dktlistele.Name = "dktlistele"
        Me.dktlistele.Size = New System.Drawing.Size(243, 23)
        Me.dktlistele.TabIndex = 4
        Me.dktlistele.Text = "KARŞILANAN TALEPLERİ LİSTELE"
        Me.dktlistele.UseVisualStyleBackColor = True
        '
        'dkatlistele
        '
        Me.dkatlistele.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dkatlistele.ForeColor = System.Drawing.Color.Black
        Me.dkatlistele.Location = New System.Drawing.Point(9, 76)
        Me.dkatlistele.Name = "dkatlistele"
        Me.dkatlistele.Size = New System.Drawing.Size(244, 23)
        Me.dkatlistele.TabIndex = 5
        Me.dkatlistele.Text = "KARŞILANMAYAN TALEPLERİ LİSTELE"
        Me.dkatlistele.UseVisualStyleBackColor = True
        '
        'dbvlistele
        '
        Me.dbvlistele.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dbvlistele.ForeColor = System.Drawing.Color.Black
        Me.dbvlistele.Location = New System.Drawing.Point(269, 47)
        Me.dbvlistele.Name = "dbvlistele"
        Me.dbvlistele.Size = New System.Drawing.Size(121, 23)
        Me.dbvlistele.TabIndex = 2
        Me.dbvlistele.Text = "LİSTELE"
        Me.dbvlistele.UseVisualStyleBackColor = True
        '
        'akadeger
        '
        Me.akadeger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.akadeger.ForeColor = System.Drawing.Color.Navy
        Me.akadeger.FormattingEnabled = True
        Me.akadeger.Location = New System.Drawing.Point(269, 20)
        Me.akadeger.Name = "akadeger"
        Me.akadeger.Size = New System.Drawing.Size(121, 21)
        Me.akadeger.TabIndex = 1
        '
        'eadeger
        '
        Me.eadeger.AutoSize = True
        Me.eadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eadeger.ForeColor = System.Drawing.Color.Black
        Me.eadeger.Location = New System.Drawing.Point(6, 28)
        Me.eadeger.Name = "eadeger"
        Me.eadeger.Size = New System.Drawing.Size(107, 13)
        Me.eadeger.TabIndex = 4
        Me.eadeger.Text = "ARANACAK DEĞER"
        '
        'kadeger
        '
        Me.kadeger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kadeger.ForeColor = System.Drawing.Color.Navy
        Me.kadeger.Location = New System.Drawing.Point(115, 20)
        Me.kadeger.MaxLength = 40
        Me.kadeger.Name = "kadeger"
        Me.kadeger.Size = New System.Drawing.Size(138, 21)
        Me.kadeger.TabIndex = 0
        '
        'gptiraporlama
        '
        Me.gptiraporlama.Controls.Add(Me.etaksim1)
        Me.gptiraporlama.Controls.Add(Me.etaksim)
        Me.gptiraporlama.Controls.Add(Me.esdonem)
        Me.gptiraporlama.Controls.Add(Me.aksdyil)
        Me.gptiraporlama.Controls.Add(Me.aksday)
        Me.gptiraporlama.Controls.Add(Me.dlistele)
        Me.gptiraporlama.Controls.Add(Me.akidyil)
        Me.gptiraporlama.Controls.Add(Me.akiday)
        Me.gptiraporlama.Controls.Add(Me.eidonem)
        Me.gptiraporlama.Location = New System.Drawing.Point(12, 120)
        Me.gptiraporlama.Name = "gptiraporlama"
        Me.gptiraporlama.Size = New System.Drawing.Size(402, 76)
        Me.gptiraporlama.TabIndex = 1
        Me.gptiraporlama.TabStop = False
        Me.gptiraporlama.Text = "Tarih ile Raporlama"
        '
        'etaksim1
        '
        Me.etaksim1.AutoSize = True
        Me.etaksim1.Location = New System.Drawing.Point(164, 50)
        Me.etaksim1.Name = "etaksim1"
        Me.etaksim1.Size = New System.Drawing.Size(11, 13)
        Me.etaksim1.TabIndex = 4
        Me.etaksim1.Text = "/"
        '
        'etaksim
        '
        Me.etaksim.AutoSize = True
        Me.etaksim.Location = New System.Drawing.Point(165, 23)
        Me.etaksim.Name = "etaksim"
        Me.etaksim.Size = New System.Drawing.Size(11, 13)
        Me.etaksim.TabIndex = 1
        Me.etaksim.Text = "/"
        '
        'esdonem
        '
        Me.esdonem.AutoSize = True
        Me.esdonem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.esdonem.ForeColor = System.Drawing.Color.Black
        Me.esdonem.Location = New System.Drawing.Point(7, 55)
        Me.esdonem.Name = "esdonem"
        Me.esdonem.Size = New System.Drawing.Size(71, 13)
        Me.esdonem.TabIndex = 6
        Me.esdonem.Text = "SON DÖNEM"
        '
        'aksdyil
        '
        Me.aksdyil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.aksdyil.ForeColor = System.Drawing.Color.Navy
        Me.aksdyil.FormattingEnabled = True
        Me.aksdyil.Location = New System.Drawing.Point(181, 47)
        Me.aksdyil.Name = "aksdyil"
        Me.aksdyil.Size = New System.Drawing.Size(56, 21)
        Me.aksdyil.TabIndex = 3
        '
        'aksday
        '
        Me.aksday.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.aksday.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.aksday.ForeColor = System.Drawing.Color.Navy
        Me.aksday.FormattingEnabled = True
        Me.aksday.Location = New System.Drawing.Point(115, 47)
        Me.aksday.Name = "aksday"
        Me.aksday.Size = New System.Drawing.Size(46, 21)
        Me.aksday.TabIndex = 2
        '
        'dlistele
        '
        Me.dlistele.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dlistele.ForeColor = System.Drawing.Color.Black
        Me.dlistele.Location = New System.Drawing.Point(269, 18)
        Me.dlistele.Name = "dlistele"
        Me.dlistele.Size = New System.Drawing.Size(121, 50)
        Me.dlistele.TabIndex = 4
        Me.dlistele.Text = "LİSTELE"
        Me.dlistele.UseVisualStyleBackColor = True
        '
        'akidyil
        '
        Me.akidyil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.akidyil.ForeColor = System.Drawing.Color.Navy
        Me.akidyil.FormattingEnabled = True
        Me.akidyil.Location = New System.Drawing.Point(181, 20)
        Me.akidyil.Name = "akidyil"
        Me.akidyil.Size = New System.Drawing.Size(56, 21)
        Me.akidyil.TabIndex = 1
        '
        'akiday
        '
        Me.akiday.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akiday.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.akiday.ForeColor = System.Drawing.Color.Navy
        Me.akiday.FormattingEnabled = True
        Me.akiday.Location = New System.Drawing.Point(115, 20)
        Me.akiday.Name = "akiday"
        Me.akiday.Size = New System.Drawing.Size(46, 21)
        Me.akiday.TabIndex = 0
        '
        'eidonem
        '
        Me.eidonem.AutoSize = True
        Me.eidonem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eidonem.ForeColor = System.Drawing.Color.Black
        Me.eidonem.Location = New System.Drawing.Point(7, 28)
        Me.eidonem.Name = "eidonem"
        Me.eidonem.Size = New System.Drawing.Size(67, 13)
        Me.eidonem.TabIndex = 5
        Me.eidonem.Text = "İLK DÖNEM"
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Talep_KayitBindingSource
        '
        Me.Talep_KayitBindingSource.DataMember = "Talep_Kayit"
        Me.Talep_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Talep_KayitTableAdapter
        '
        Me.Talep_KayitTableAdapter.ClearBeforeFill = True
        '
        'srtkayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(437, 316)
        Me.Controls.Add(Me.gptiraporlama)
        Me.Controls.Add(Me.gpgraporlama)
        Me.Controls.Add(Me.eaciklama)
        Me.Controls.Add(Me.dkapat)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "srtkayit"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rapor-Talepler"
        Me.gpgraporlama.ResumeLayout(False)
        Me.gpgraporlama.PerformLayout()
        Me.gptiraporlama.ResumeLayout(False)
        Me.gptiraporlama.PerformLayout()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Talep_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtlistele As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents byzctkayit As System.Drawing.Printing.PrintDocument
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Talep_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Talep_KayitTableAdapter As Logon.DataDataSetTableAdapters.Talep_KayitTableAdapter
    Friend WithEvents eaciklama As System.Windows.Forms.Label
    Friend WithEvents gpgraporlama As System.Windows.Forms.GroupBox
    Friend WithEvents eadeger As System.Windows.Forms.Label
    Friend WithEvents kadeger As System.Windows.Forms.TextBox
    Friend WithEvents dbvlistele As System.Windows.Forms.Button
    Friend WithEvents akadeger As System.Windows.Forms.ComboBox
    Friend WithEvents gptiraporlama As System.Windows.Forms.GroupBox
    Friend WithEvents dlistele As System.Windows.Forms.Button
    Friend WithEvents akidyil As System.Windows.Forms.ComboBox
    Friend WithEvents akiday As System.Windows.Forms.ComboBox
    Friend WithEvents eidonem As System.Windows.Forms.Label
    Friend WithEvents esdonem As System.Windows.Forms.Label
    Friend WithEvents aksdyil As System.Windows.Forms.ComboBox
    Friend WithEvents aksday As System.Windows.Forms.ComboBox
    Friend WithEvents etaksim As System.Windows.Forms.Label
    Friend WithEvents etaksim1 As System.Windows.Forms.Label
    Friend WithEvents dktlistele As System.Windows.Forms.Button
    Friend WithEvents dkatlistele As System.Windows.Forms.Button
End Class
