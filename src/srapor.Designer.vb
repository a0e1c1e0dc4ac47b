<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class srapor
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
        Me.yazici = New System.Windows.Forms.PrintDialog()
        Me.dkapat = New System.Windows.Forms.Button()
        Me.etoplam = New System.Windows.Forms.Label()
        Me.esayfa = New System.Windows.Forms.Label()
        Me.esayfa_ = New System.Windows.Forms.Label()
        Me.dtsgor = New System.Windows.Forms.Button()
        Me.nsayfa = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dyazici = New System.Windows.Forms.Button()
        Me.dbuyut = New System.Windows.Forms.Button()
        Me.dkucult = New System.Windows.Forms.Button()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.raporsayfasi = New System.Windows.Forms.PrintPreviewControl()
        CType(Me.nsayfa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'yazici
        '
        Me.yazici.UseEXDialog = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dkapat.Image = Global.Logon.My.Resources.Resources.Finder_Toolbar_Delete
        Me.dkapat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dkapat.Location = New System.Drawing.Point(924, 275)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(102, 34)
        Me.dkapat.TabIndex = 5
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'etoplam
        '
        Me.etoplam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.etoplam.AutoSize = True
        Me.etoplam.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.etoplam.Location = New System.Drawing.Point(957, 714)
        Me.etoplam.Name = "etoplam"
        Me.etoplam.Size = New System.Drawing.Size(38, 10)
        Me.etoplam.TabIndex = 8
        Me.etoplam.Text = "TOPLAM"
        '
        'esayfa
        '
        Me.esayfa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.esayfa.AutoSize = True
        Me.esayfa.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.esayfa.ForeColor = System.Drawing.Color.Navy
        Me.esayfa.Location = New System.Drawing.Point(971, 725)
        Me.esayfa.Name = "esayfa"
        Me.esayfa.Size = New System.Drawing.Size(10, 10)
        Me.esayfa.TabIndex = 9
        Me.esayfa.Text = "0"
        '
        'esayfa_
        '
        Me.esayfa_.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.esayfa_.AutoSize = True
        Me.esayfa_.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.esayfa_.Location = New System.Drawing.Point(961, 737)
        Me.esayfa_.Name = "esayfa_"
        Me.esayfa_.Size = New System.Drawing.Size(30, 10)
        Me.esayfa_.TabIndex = 10
        Me.esayfa_.Text = "SAYFA"
        '
        'dtsgor
        '
        Me.dtsgor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dtsgor.Location = New System.Drawing.Point(924, 135)
        Me.dtsgor.Name = "dtsgor"
        Me.dtsgor.Size = New System.Drawing.Size(102, 34)
        Me.dtsgor.TabIndex = 3
        Me.dtsgor.Text = "TÜM SAYFALAR"
        Me.dtsgor.UseVisualStyleBackColor = True
        '
        'nsayfa
        '
        Me.nsayfa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.nsayfa.Location = New System.Drawing.Point(980, 232)
        Me.nsayfa.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nsayfa.Name = "nsayfa"
        Me.nsayfa.Size = New System.Drawing.Size(41, 21)
        Me.nsayfa.TabIndex = 6
        Me.nsayfa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nsayfa.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(924, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Sayfa"
        '
        'dyazici
        '
        Me.dyazici.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dyazici.Image = Global.Logon.My.Resources.Resources.printer
        Me.dyazici.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.dyazici.Location = New System.Drawing.Point(924, 175)
        Me.dyazici.Name = "dyazici"
        Me.dyazici.Size = New System.Drawing.Size(102, 34)
        Me.dyazici.TabIndex = 4
        Me.dyazici.Text = "YAZDIR"
        Me.dyazici.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.dyazici.UseVisualStyleBackColor = True
        '
        'dbuyut
        '
        Me.dbuyut.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dbuyut.Image = Global.Logon.My.Resources.Resources.zoom_in
        Me.dbuyut.Location = New System.Drawing.Point(924, 80)
        Me.dbuyut.Name = "dbuyut"
        Me.dbuyut.Size = New System.Drawing.Size(102, 34)
        Me.dbuyut.TabIndex = 2
        Me.dbuyut.UseVisualStyleBackColor = True
        '
        'dkucult
        '
        Me.dkucult.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dkucult.Image = Global.Logon.My.Resources.Resources.zoom_out
        Me.dkucult.Location = New System.Drawing.Point(924, 40)
        Me.dkucult.Name = "dkucult"
        Me.dkucult.Size = New System.Drawing.Size(102, 34)
        Me.dkucult.TabIndex = 1
        Me.dkucult.UseVisualStyleBackColor = True
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 756)
        Me.Splitter1.TabIndex = 11
        Me.Splitter1.TabStop = False
        '
        'raporsayfasi
        '
        Me.raporsayfasi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.raporsayfasi.AutoZoom = False
        Me.raporsayfasi.BackColor = System.Drawing.SystemColors.Control
        Me.raporsayfasi.Location = New System.Drawing.Point(0, 0)
        Me.raporsayfasi.Name = "raporsayfasi"
        Me.raporsayfasi.Size = New System.Drawing.Size(919, 756)
        Me.raporsayfasi.TabIndex = 0
        Me.raporsayfasi.Zoom = 0.6
        '
        'srapor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(1030, 756)
        Me.ControlBox = False
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nsayfa)
        Me.Controls.Add(Me.dtsgor)
        Me.Controls.Add(Me.esayfa_)
        Me.Controls.Add(Me.esayfa)
        Me.Controls.Add(Me.etoplam)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.dyazici)
        Me.Controls.Add(Me.dbuyut)
        Me.Controls.Add(Me.dkucult)
        Me.Controls.Add(Me.raporsayfasi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "srapor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "RAPOR"
        CType(Me.nsayfa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dkucult As System.Windows.Forms.Button
    Friend WithEvents dbuyut As System.Windows.Forms.Button
    Friend WithEvents dyazici As System.Windows.Forms.Button
    Friend WithEvents yazici As System.Windows.Forms.PrintDialog
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents etoplam As System.Windows.Forms.Label
    Friend WithEvents esayfa As System.Windows.Forms.Label
    Friend WithEvents esayfa_ As System.Windows.Forms.Label
    Friend WithEvents dtsgor As System.Windows.Forms.Button
    Friend WithEvents nsayfa As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents raporsayfasi As System.Windows.Forms.PrintPreviewControl
End Class
