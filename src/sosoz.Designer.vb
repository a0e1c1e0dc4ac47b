<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sosoz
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
        Me.eosozunuz = New System.Windows.Forms.Label()
        Me.essahibi = New System.Windows.Forms.Label()
        Me.kososunuz = New System.Windows.Forms.TextBox()
        Me.kssahibi = New System.Windows.Forms.TextBox()
        Me.dkaydet = New System.Windows.Forms.Button()
        Me.dkapat = New System.Windows.Forms.Button()
        Me.dduzenle = New System.Windows.Forms.Button()
        Me.dsil = New System.Windows.Forms.Button()
        Me.dbosoz = New System.Windows.Forms.Button()
        Me.dbssoz = New System.Windows.Forms.Button()
        Me.DataDataSet = New Logon.DataDataSet()
        Me.Ozlu_SozlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ozlu_SozlerTableAdapter = New Logon.DataDataSetTableAdapters.Ozlu_SozlerTableAdapter()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ozlu_SozlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eosozunuz
        '
        Me.eosozunuz.AutoSize = True
        Me.eosozunuz.Location = New System.Drawing.Point(8, 37)
        Me.eosozunuz.Name = "eosozunuz"
        Me.eosozunuz.Size = New System.Drawing.Size(61, 13)
        Me.eosozunuz.TabIndex = 0
        Me.eosozunuz.Text = "ÖZLÜ SÖZ"
        '
        'essahibi
        '
        Me.essahibi.AutoSize = True
        Me.essahibi.Location = New System.Drawing.Point(8, 114)
        Me.essahibi.Name = "essahibi"
        Me.essahibi.Size = New System.Drawing.Size(72, 13)
        Me.essahibi.TabIndex = 1
        Me.essahibi.Text = "SÖZ SAHİBİ"
        '
        'kososunuz
        '
        Me.kososunuz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kososunuz.ForeColor = System.Drawing.Color.Navy
        Me.kososunuz.Location = New System.Drawing.Point(86, 37)
        Me.kososunuz.MaxLength = 200
        Me.kososunuz.Multiline = True
        Me.kososunuz.Name = "kososunuz"
        Me.kososunuz.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.kososunuz.Size = New System.Drawing.Size(393, 67)
        Me.kososunuz.TabIndex = 3
        '
        'kssahibi
        '
        Me.kssahibi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kssahibi.ForeColor = System.Drawing.Color.Navy
        Me.kssahibi.Location = New System.Drawing.Point(86, 108)
        Me.kssahibi.MaxLength = 40
        Me.kssahibi.Name = "kssahibi"
        Me.kssahibi.Size = New System.Drawing.Size(194, 21)
        Me.kssahibi.TabIndex = 4
        '
        'dkaydet
        '
        Me.dkaydet.Location = New System.Drawing.Point(86, 135)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(93, 23)
        Me.dkaydet.TabIndex = 5
        Me.dkaydet.Text = "KAYDET"
        Me.dkaydet.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(386, 135)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(93, 23)
        Me.dkapat.TabIndex = 6
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'dduzenle
        '
        Me.dduzenle.Location = New System.Drawing.Point(187, 135)
        Me.dduzenle.Name = "dduzenle"
        Me.dduzenle.Size = New System.Drawing.Size(93, 23)
        Me.dduzenle.TabIndex = 7
        Me.dduzenle.Text = "DÜZENLE"
        Me.dduzenle.UseVisualStyleBackColor = True
        '
        'dsil
        '
        Me.dsil.Location = New System.Drawing.Point(287, 135)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(93, 23)
        Me.dsil.TabIndex = 8
        Me.dsil.Text = "SİL"
        Me.dsil.UseVisualStyleBackColor = True
        '
        'dbosoz
        '
        Me.dbosoz.Location = New System.Drawing.Point(86, 11)
        Me.dbosoz.Name = "dbosoz"
        Me.dbosoz.Size = New System.Drawing.Size(194, 23)
        Me.dbosoz.TabIndex = 9
        Me.dbosoz.Text = "<<"
        Me.dbosoz.UseVisualStyleBackColor = True
        '
        'dbssoz
        '
        Me.dbssoz.Location = New System.Drawing.Point(285, 11)
        Me.dbssoz.Name = "dbssoz"
        Me.dbssoz.Size = New System.Drawing.Size(194, 23)
        Me.dbssoz.TabIndex = 10
        Me.dbssoz.Text = ">>"
        Me.dbssoz.UseVisualStyleBackColor = True
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'sosoz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(494, 171)
        Me.Controls.Add(Me.dbssoz)
        Me.Controls.Add(Me.dbosoz)
        Me.Controls.Add(Me.dsil)
        Me.Controls.Add(Me.dduzenle)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.dkaydet)
        Me.Controls.Add(Me.kssahibi)
        Me.Controls.Add(Me.kososunuz)
        Me.Controls.Add(Me.essahibi)
        Me.Controls.Add(Me.eosozunuz)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "sosoz"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Özlü Sözler"
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ozlu_SozlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents eosozunuz As System.Windows.Forms.Label
    Friend WithEvents essahibi As System.Windows.Forms.Label
    Friend WithEvents kososunuz As System.Windows.Forms.TextBox
    Friend WithEvents kssahibi As System.Windows.Forms.TextBox
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Ozlu_SozlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ozlu_SozlerTableAdapter As Logon.DataDataSetTableAdapters.Ozlu_SozlerTableAdapter
    Friend WithEvents dduzenle As System.Windows.Forms.Button
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents dbosoz As System.Windows.Forms.Button
    Friend WithEvents dbssoz As System.Windows.Forms.Button
End Class
