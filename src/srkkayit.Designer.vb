<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class srkkayit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(srkkayit))
        Me.dkapat = New System.Windows.Forms.Button
        Me.dtlistele = New System.Windows.Forms.Button
        Me.dbvlistele = New System.Windows.Forms.Button
        Me.akadeger = New System.Windows.Forms.ComboBox
        Me.eadeger = New System.Windows.Forms.Label
        Me.kadeger = New System.Windows.Forms.TextBox
        Me.byzckkayit = New System.Drawing.Printing.PrintDocument
        Me.DataDataSet = New Logon.DataDataSet
        Me.eaciklama = New System.Windows.Forms.Label
        Me.Kitap_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter
        Me.Kitap_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kitap_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.ForeColor = System.Drawing.Color.Black
        Me.dkapat.Location = New System.Drawing.Point(335, 100)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(115, 23)
        Me.dkapat.TabIndex = 4
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'dtlistele
        '
        Me.dtlistele.ForeColor = System.Drawing.Color.Black
        Me.dtlistele.Location = New System.Drawing.Point(335, 71)
        Me.dtlistele.Name = "dtlistele"
        Me.dtlistele.Size = New System.Drawing.Size(115, 23)
        Me.dtlistele.TabIndex = 3
        Me.dtlistele.Text = "TÜMÜNÜ LİSTELE"
        Me.dtlistele.UseVisualStyleBackColor = True
        '
        'dbvlistele
        '
        Me.dbvlistele.ForeColor = System.Drawing.Color.Black
        Me.dbvlistele.Location = New System.Drawing.Point(335, 42)
        Me.dbvlistele.Name = "dbvlistele"
        Me.dbvlistele.Size = New System.Drawing.Size(115, 23)
        Me.dbvlistele.TabIndex = 2
        Me.dbvlistele.Text = "LİSTELE"
        Me.dbvlistele.UseVisualStyleBackColor = True
        '
        'akadeger
        '
        Me.akadeger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akadeger.ForeColor = System.Drawing.Color.Navy
        Me.akadeger.FormattingEnabled = True
        Me.akadeger.Location = New System.Drawing.Point(335, 15)
        Me.akadeger.Name = "akadeger"
        Me.akadeger.Size = New System.Drawing.Size(115, 21)
        Me.akadeger.Sorted = True
        Me.akadeger.TabIndex = 1
        '
        'eadeger
        '
        Me.eadeger.AutoSize = True
        Me.eadeger.ForeColor = System.Drawing.Color.Black
        Me.eadeger.Location = New System.Drawing.Point(6, 23)
        Me.eadeger.Name = "eadeger"
        Me.eadeger.Size = New System.Drawing.Size(107, 13)
        Me.eadeger.TabIndex = 5
        Me.eadeger.Text = "ARANACAK DEĞER"
        '
        'kadeger
        '
        Me.kadeger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kadeger.ForeColor = System.Drawing.Color.Navy
        Me.kadeger.Location = New System.Drawing.Point(116, 15)
        Me.kadeger.MaxLength = 30
        Me.kadeger.Name = "kadeger"
        Me.kadeger.Size = New System.Drawing.Size(213, 21)
        Me.kadeger.TabIndex = 0
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'eaciklama
        '
        Me.eaciklama.ForeColor = System.Drawing.Color.DarkRed
        Me.eaciklama.Location = New System.Drawing.Point(6, 57)
        Me.eaciklama.Name = "eaciklama"
        Me.eaciklama.Size = New System.Drawing.Size(323, 66)
        Me.eaciklama.TabIndex = 6
        Me.eaciklama.Text = resources.GetString("eaciklama.Text")
        '
        'Kitap_KayitTableAdapter
        '
        Me.Kitap_KayitTableAdapter.ClearBeforeFill = True
        '
        'Kitap_KayitBindingSource
        '
        Me.Kitap_KayitBindingSource.DataMember = "Kitap_Kayit"
        Me.Kitap_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'srkkayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 135)
        Me.Controls.Add(Me.eaciklama)
        Me.Controls.Add(Me.kadeger)
        Me.Controls.Add(Me.eadeger)
        Me.Controls.Add(Me.akadeger)
        Me.Controls.Add(Me.dbvlistele)
        Me.Controls.Add(Me.dtlistele)
        Me.Controls.Add(Me.dkapat)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "srkkayit"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rapor - Kitap Listesi"
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kitap_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents dtlistele As System.Windows.Forms.Button
    Friend WithEvents dbvlistele As System.Windows.Forms.Button
    Friend WithEvents akadeger As System.Windows.Forms.ComboBox
    Friend WithEvents eadeger As System.Windows.Forms.Label
    Friend WithEvents kadeger As System.Windows.Forms.TextBox
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents byzckkayit As System.Drawing.Printing.PrintDocument
    Friend WithEvents eaciklama As System.Windows.Forms.Label
    Friend WithEvents Kitap_KayitTableAdapter As Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter
    Friend WithEvents Kitap_KayitBindingSource As System.Windows.Forms.BindingSource
End Class
