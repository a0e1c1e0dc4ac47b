<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sgiris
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
        Me.dtamam = New System.Windows.Forms.Button
        Me.diptal = New System.Windows.Forms.Button
        Me.ekadi = New System.Windows.Forms.Label
        Me.eparola = New System.Windows.Forms.Label
        Me.kkadi = New System.Windows.Forms.TextBox
        Me.kparola = New System.Windows.Forms.TextBox
        Me.DataDataSet = New Logon.DataDataSet
        Me.Kullanici_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kullanici_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Kullanici_KayitTableAdapter
        Me.eykullaniciyim = New System.Windows.Forms.Label
        Me.yardim = New System.Windows.Forms.ToolTip(Me.components)
        Me.epunuttum = New System.Windows.Forms.Label
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kullanici_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtamam
        '
        Me.dtamam.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtamam.Location = New System.Drawing.Point(151, 63)
        Me.dtamam.Name = "dtamam"
        Me.dtamam.Size = New System.Drawing.Size(58, 27)
        Me.dtamam.TabIndex = 2
        Me.dtamam.Text = "Tamam"
        Me.yardim.SetToolTip(Me.dtamam, "Giriş yaptırır.")
        Me.dtamam.UseVisualStyleBackColor = True
        '
        'diptal
        '
        Me.diptal.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.diptal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.diptal.Location = New System.Drawing.Point(93, 63)
        Me.diptal.Name = "diptal"
        Me.diptal.Size = New System.Drawing.Size(58, 27)
        Me.diptal.TabIndex = 3
        Me.diptal.Text = "İptal"
        Me.yardim.SetToolTip(Me.diptal, "Proğramı kapatır.")
        Me.diptal.UseVisualStyleBackColor = True
        '
        'ekadi
        '
        Me.ekadi.AutoSize = True
        Me.ekadi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ekadi.Location = New System.Drawing.Point(6, 16)
        Me.ekadi.Name = "ekadi"
        Me.ekadi.Size = New System.Drawing.Size(90, 13)
        Me.ekadi.TabIndex = 6
        Me.ekadi.Text = "KULLANICI ADI"
        '
        'eparola
        '
        Me.eparola.AutoSize = True
        Me.eparola.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eparola.Location = New System.Drawing.Point(6, 42)
        Me.eparola.Name = "eparola"
        Me.eparola.Size = New System.Drawing.Size(52, 13)
        Me.eparola.TabIndex = 7
        Me.eparola.Text = "PAROLA"
        '
        'kkadi
        '
        Me.kkadi.AccessibleDescription = ""
        Me.kkadi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkadi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kkadi.ForeColor = System.Drawing.Color.Navy
        Me.kkadi.Location = New System.Drawing.Point(95, 8)
        Me.kkadi.MaxLength = 12
        Me.kkadi.Name = "kkadi"
        Me.kkadi.Size = New System.Drawing.Size(114, 21)
        Me.kkadi.TabIndex = 0
        Me.yardim.SetToolTip(Me.kkadi, "Kullanıcı adınızı buraya yazınız.")
        '
        'kparola
        '
        Me.kparola.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kparola.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kparola.ForeColor = System.Drawing.Color.Navy
        Me.kparola.Location = New System.Drawing.Point(95, 34)
        Me.kparola.MaxLength = 12
        Me.kparola.Name = "kparola"
        Me.kparola.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.kparola.Size = New System.Drawing.Size(114, 21)
        Me.kparola.TabIndex = 1
        Me.kparola.Tag = ""
        Me.yardim.SetToolTip(Me.kparola, "Parolanızı buraya yazınız.")
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Kullanici_KayitBindingSource
        '
        Me.Kullanici_KayitBindingSource.DataMember = "Kullanici_Kayit"
        Me.Kullanici_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Kullanici_KayitTableAdapter
        '
        Me.Kullanici_KayitTableAdapter.ClearBeforeFill = True
        '
        'eykullaniciyim
        '
        Me.eykullaniciyim.AutoSize = True
        Me.eykullaniciyim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.eykullaniciyim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eykullaniciyim.ForeColor = System.Drawing.Color.Navy
        Me.eykullaniciyim.Location = New System.Drawing.Point(6, 117)
        Me.eykullaniciyim.Name = "eykullaniciyim"
        Me.eykullaniciyim.Size = New System.Drawing.Size(119, 13)
        Me.eykullaniciyim.TabIndex = 4
        Me.eykullaniciyim.Text = "YENİ KULLANICIYIM."
        Me.yardim.SetToolTip(Me.eykullaniciyim, "İlk defa hesap almak için kullanılır.")
        '
        'epunuttum
        '
        Me.epunuttum.AutoSize = True
        Me.epunuttum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.epunuttum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.epunuttum.ForeColor = System.Drawing.Color.Navy
        Me.epunuttum.Location = New System.Drawing.Point(6, 99)
        Me.epunuttum.Name = "epunuttum"
        Me.epunuttum.Size = New System.Drawing.Size(128, 13)
        Me.epunuttum.TabIndex = 5
        Me.epunuttum.Text = "PAROLAMI UNUTTUM."
        Me.yardim.SetToolTip(Me.epunuttum, "Parolanızı unuttuysanız Parola hatırlatma sorunuzu yanıtlayın parolanızı öğrenin" & _
                ".")
        '
        'sgiris
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSalmon
        Me.CancelButton = Me.diptal
        Me.ClientSize = New System.Drawing.Size(222, 137)
        Me.ControlBox = False
        Me.Controls.Add(Me.epunuttum)
        Me.Controls.Add(Me.eykullaniciyim)
        Me.Controls.Add(Me.kparola)
        Me.Controls.Add(Me.kkadi)
        Me.Controls.Add(Me.eparola)
        Me.Controls.Add(Me.ekadi)
        Me.Controls.Add(Me.diptal)
        Me.Controls.Add(Me.dtamam)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "sgiris"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kütüphanem [Giriş]"
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kullanici_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtamam As System.Windows.Forms.Button
    Friend WithEvents diptal As System.Windows.Forms.Button
    Friend WithEvents ekadi As System.Windows.Forms.Label
    Friend WithEvents eparola As System.Windows.Forms.Label
    Friend WithEvents kkadi As System.Windows.Forms.TextBox
    Friend WithEvents kparola As System.Windows.Forms.TextBox
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Kullanici_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kullanici_KayitTableAdapter As Logon.DataDataSetTableAdapters.Kullanici_KayitTableAdapter
    Friend WithEvents eykullaniciyim As System.Windows.Forms.Label
    Friend WithEvents yardim As System.Windows.Forms.ToolTip
    Friend WithEvents epunuttum As System.Windows.Forms.Label
End Class
