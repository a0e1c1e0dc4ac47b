<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class srukayit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(srukayit))
        Me.dtulistele = New System.Windows.Forms.Button
        Me.byzcukayit = New System.Drawing.Printing.PrintDocument
        Me.dbvlistele = New System.Windows.Forms.Button
        Me.eadeger = New System.Windows.Forms.Label
        Me.akaturu = New System.Windows.Forms.ComboBox
        Me.kadeger = New System.Windows.Forms.TextBox
        Me.dkapat = New System.Windows.Forms.Button
        Me.yardim = New System.Windows.Forms.ToolTip(Me.components)
        Me.byzcukayit1 = New System.Drawing.Printing.PrintDocument
        Me.DataDataSet = New Logon.DataDataSet
        Me.Uye_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Uye_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter
        Me.eaciklama = New System.Windows.Forms.Label
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Uye_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtulistele
        '
        resources.ApplyResources(Me.dtulistele, "dtulistele")
        Me.dtulistele.Name = "dtulistele"
        Me.dtulistele.UseVisualStyleBackColor = True
        '
        'dbvlistele
        '
        resources.ApplyResources(Me.dbvlistele, "dbvlistele")
        Me.dbvlistele.Name = "dbvlistele"
        Me.dbvlistele.UseVisualStyleBackColor = True
        '
        'eadeger
        '
        resources.ApplyResources(Me.eadeger, "eadeger")
        Me.eadeger.Name = "eadeger"
        '
        'akaturu
        '
        Me.akaturu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.akaturu.ForeColor = System.Drawing.Color.Navy
        Me.akaturu.FormattingEnabled = True
        resources.ApplyResources(Me.akaturu, "akaturu")
        Me.akaturu.Name = "akaturu"
        Me.yardim.SetToolTip(Me.akaturu, resources.GetString("akaturu.ToolTip"))
        '
        'kadeger
        '
        Me.kadeger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kadeger.ForeColor = System.Drawing.Color.Navy
        resources.ApplyResources(Me.kadeger, "kadeger")
        Me.kadeger.Name = "kadeger"
        Me.yardim.SetToolTip(Me.kadeger, resources.GetString("kadeger.ToolTip"))
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.dkapat, "dkapat")
        Me.dkapat.Name = "dkapat"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Uye_KayitBindingSource
        '
        Me.Uye_KayitBindingSource.DataMember = "Uye_Kayit"
        Me.Uye_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Uye_KayitTableAdapter
        '
        Me.Uye_KayitTableAdapter.ClearBeforeFill = True
        '
        'eaciklama
        '
        Me.eaciklama.ForeColor = System.Drawing.Color.DarkRed
        resources.ApplyResources(Me.eaciklama, "eaciklama")
        Me.eaciklama.Name = "eaciklama"
        '
        'srukayit
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.Controls.Add(Me.eaciklama)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.kadeger)
        Me.Controls.Add(Me.akaturu)
        Me.Controls.Add(Me.eadeger)
        Me.Controls.Add(Me.dbvlistele)
        Me.Controls.Add(Me.dtulistele)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "srukayit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Uye_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Uye_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Uye_KayitTableAdapter As Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter
    Friend WithEvents dtulistele As System.Windows.Forms.Button
    Friend WithEvents dbvlistele As System.Windows.Forms.Button
    Friend WithEvents eadeger As System.Windows.Forms.Label
    Friend WithEvents akaturu As System.Windows.Forms.ComboBox
    Friend WithEvents kadeger As System.Windows.Forms.TextBox
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents yardim As System.Windows.Forms.ToolTip
    Friend WithEvents byzcukayit1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents byzcukayit As System.Drawing.Printing.PrintDocument
    Friend WithEvents eaciklama As System.Windows.Forms.Label
End Class
