<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sarama1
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
        Me.akkadi = New System.Windows.Forms.ComboBox()
        Me.KitapKayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New Logon.DataDataSet()
        Me.dkapat = New System.Windows.Forms.Button()
        Me.ekadi = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.kkadi = New System.Windows.Forms.TextBox()
        Me.dtamam = New System.Windows.Forms.Button()
        Me.Kitap_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter()
        Me.yardim = New System.Windows.Forms.ToolTip(Me.components)
        Me.YardimTimer = New System.Windows.Forms.Timer(Me.components)
        Me.eaklgeoeolunuz = New System.Windows.Forms.Label()
        CType(Me.KitapKayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'akkadi
        '
        Me.akkadi.DataSource = Me.KitapKayitBindingSource
        Me.akkadi.DisplayMember = "KITABIN_ADI"
        Me.akkadi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akkadi.ForeColor = System.Drawing.Color.Navy
        Me.akkadi.FormattingEnabled = True
        Me.akkadi.Location = New System.Drawing.Point(175, 20)
        Me.akkadi.MaxDropDownItems = 5
        Me.akkadi.Name = "akkadi"
        Me.akkadi.Size = New System.Drawing.Size(168, 21)
        Me.akkadi.TabIndex = 1
        '
        'KitapKayitBindingSource
        '
        Me.KitapKayitBindingSource.DataMember = "Kitap_Kayit"
        Me.KitapKayitBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(349, 47)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(70, 23)
        Me.dkapat.TabIndex = 3
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'ekadi
        '
        Me.ekadi.AutoSize = True
        Me.ekadi.Location = New System.Drawing.Point(-1, 28)
        Me.ekadi.Name = "ekadi"
        Me.ekadi.Size = New System.Drawing.Size(77, 13)
        Me.ekadi.TabIndex = 4
        Me.ekadi.Text = "KİTABIN ADI"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.kkadi)
        Me.GroupBox1.Controls.Add(Me.dtamam)
        Me.GroupBox1.Controls.Add(Me.akkadi)
        Me.GroupBox1.Controls.Add(Me.dkapat)
        Me.GroupBox1.Controls.Add(Me.ekadi)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(431, 75)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kitap Listesi'nde Ara"
        '
        'kkadi
        '
        Me.kkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkadi.ForeColor = System.Drawing.Color.Navy
        Me.kkadi.Location = New System.Drawing.Point(82, 20)
        Me.kkadi.MaxLength = 40
        Me.kkadi.Name = "kkadi"
        Me.kkadi.Size = New System.Drawing.Size(87, 21)
        Me.kkadi.TabIndex = 0
        '
        'dtamam
        '
        Me.dtamam.Location = New System.Drawing.Point(349, 18)
        Me.dtamam.Name = "dtamam"
        Me.dtamam.Size = New System.Drawing.Size(70, 23)
        Me.dtamam.TabIndex = 2
        Me.dtamam.Text = "TAMAM"
        Me.dtamam.UseVisualStyleBackColor = True
        '
        'Kitap_KayitTableAdapter
        '
        Me.Kitap_KayitTableAdapter.ClearBeforeFill = True
        '
        'eaklgeoeolunuz
        '
        Me.eaklgeoeolunuz.AutoSize = True
        Me.eaklgeoeolunuz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eaklgeoeolunuz.ForeColor = System.Drawing.Color.Maroon
        Me.eaklgeoeolunuz.Location = New System.Drawing.Point(9, 103)
        Me.eaklgeoeolunuz.Name = "eaklgeoeolunuz"
        Me.eaklgeoeolunuz.Size = New System.Drawing.Size(391, 13)
        Me.eaklgeoeolunuz.TabIndex = 1
        Me.eaklgeoeolunuz.Text = "Not : Açılır listede kitap ismini göremiyorsanız kitabınız emanettedir."
        '
        'sarama1
        '
        Me.AcceptButton = Me.dtamam
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(454, 130)
        Me.Controls.Add(Me.eaklgeoeolunuz)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "sarama1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Arama"
        CType(Me.KitapKayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents akkadi As System.Windows.Forms.ComboBox
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents ekadi As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtamam As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents KitapKayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kitap_KayitTableAdapter As Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter
    Friend WithEvents kkadi As System.Windows.Forms.TextBox
    Friend WithEvents yardim As System.Windows.Forms.ToolTip
    Friend WithEvents YardimTimer As System.Windows.Forms.Timer
    Friend WithEvents eaklgeoeolunuz As System.Windows.Forms.Label
End Class
