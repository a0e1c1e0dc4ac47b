<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class srokitap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(srokitap))
        Me.eadeger = New System.Windows.Forms.Label
        Me.kadeger = New System.Windows.Forms.TextBox
        Me.akadeger = New System.Windows.Forms.ComboBox
        Me.dbvlistele = New System.Windows.Forms.Button
        Me.dtlistele = New System.Windows.Forms.Button
        Me.dkapat = New System.Windows.Forms.Button
        Me.eaciklama = New System.Windows.Forms.Label
        Me.duokitaplar = New System.Windows.Forms.Button
        Me.byzcokkitap = New System.Drawing.Printing.PrintDocument
        Me.DataDataSet = New Logon.DataDataSet
        Me.Okunan_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Okunan_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Okunan_KayitTableAdapter
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Okunan_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eadeger
        '
        Me.eadeger.AutoSize = True
        Me.eadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eadeger.Location = New System.Drawing.Point(3, 26)
        Me.eadeger.Name = "eadeger"
        Me.eadeger.Size = New System.Drawing.Size(107, 13)
        Me.eadeger.TabIndex = 7
        Me.eadeger.Text = "ARANACAK DEĞER"
        '
        'kadeger
        '
        Me.kadeger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kadeger.ForeColor = System.Drawing.Color.Navy
        Me.kadeger.Location = New System.Drawing.Point(116, 18)
        Me.kadeger.MaxLength = 40
        Me.kadeger.Name = "kadeger"
        Me.kadeger.Size = New System.Drawing.Size(212, 21)
        Me.kadeger.TabIndex = 0
        '
        'akadeger
        '
        Me.akadeger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akadeger.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.akadeger.ForeColor = System.Drawing.Color.Navy
        Me.akadeger.FormattingEnabled = True
        Me.akadeger.Location = New System.Drawing.Point(334, 18)
        Me.akadeger.Name = "akadeger"
        Me.akadeger.Size = New System.Drawing.Size(110, 21)
        Me.akadeger.TabIndex = 1
        '
        'dbvlistele
        '
        Me.dbvlistele.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dbvlistele.Location = New System.Drawing.Point(334, 55)
        Me.dbvlistele.Name = "dbvlistele"
        Me.dbvlistele.Size = New System.Drawing.Size(110, 23)
        Me.dbvlistele.TabIndex = 2
        Me.dbvlistele.Text = "LİSTELE"
        Me.dbvlistele.UseVisualStyleBackColor = True
        '
        'dtlistele
        '
        Me.dtlistele.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtlistele.Location = New System.Drawing.Point(334, 84)
        Me.dtlistele.Name = "dtlistele"
        Me.dtlistele.Size = New System.Drawing.Size(110, 23)
        Me.dtlistele.TabIndex = 3
        Me.dtlistele.Text = "TÜMÜNÜ LİSTELE"
        Me.dtlistele.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dkapat.Location = New System.Drawing.Point(334, 128)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(110, 23)
        Me.dkapat.TabIndex = 5
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'eaciklama
        '
        Me.eaciklama.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eaciklama.ForeColor = System.Drawing.Color.DarkRed
        Me.eaciklama.Location = New System.Drawing.Point(3, 55)
        Me.eaciklama.Name = "eaciklama"
        Me.eaciklama.Size = New System.Drawing.Size(310, 70)
        Me.eaciklama.TabIndex = 6
        Me.eaciklama.Text = resources.GetString("eaciklama.Text")
        '
        'duokitaplar
        '
        Me.duokitaplar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.duokitaplar.Location = New System.Drawing.Point(6, 128)
        Me.duokitaplar.Name = "duokitaplar"
        Me.duokitaplar.Size = New System.Drawing.Size(322, 23)
        Me.duokitaplar.TabIndex = 4
        Me.duokitaplar.Text = "ÜYELERDE OLAN KİTAPLAR"
        Me.duokitaplar.UseVisualStyleBackColor = True
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Okunan_KayitBindingSource
        '
        Me.Okunan_KayitBindingSource.DataMember = "Okunan_Kayit"
        Me.Okunan_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Okunan_KayitTableAdapter
        '
        Me.Okunan_KayitTableAdapter.ClearBeforeFill = True
        '
        'srokitap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 163)
        Me.Controls.Add(Me.duokitaplar)
        Me.Controls.Add(Me.eaciklama)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.dtlistele)
        Me.Controls.Add(Me.dbvlistele)
        Me.Controls.Add(Me.akadeger)
        Me.Controls.Add(Me.kadeger)
        Me.Controls.Add(Me.eadeger)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "srokitap"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Rapor - Okunan Kitap"
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Okunan_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents eadeger As System.Windows.Forms.Label
    Friend WithEvents kadeger As System.Windows.Forms.TextBox
    Friend WithEvents akadeger As System.Windows.Forms.ComboBox
    Friend WithEvents dbvlistele As System.Windows.Forms.Button
    Friend WithEvents dtlistele As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents eaciklama As System.Windows.Forms.Label
    Friend WithEvents duokitaplar As System.Windows.Forms.Button
    Friend WithEvents Okunan_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Okunan_KayitTableAdapter As Logon.DataDataSetTableAdapters.Okunan_KayitTableAdapter
    Friend WithEvents byzcokkitap As System.Drawing.Printing.PrintDocument
End Class
