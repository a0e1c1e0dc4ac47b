<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sdetay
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
        Me.ekayit = New System.Windows.Forms.Label()
        Me.eduzeltme = New System.Windows.Forms.Label()
        Me.ekkadi = New System.Windows.Forms.Label()
        Me.eddkayit = New System.Windows.Forms.Label()
        Me.dkapat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ekayit
        '
        Me.ekayit.AutoSize = True
        Me.ekayit.Location = New System.Drawing.Point(12, 25)
        Me.ekayit.Name = "ekayit"
        Me.ekayit.Size = New System.Drawing.Size(71, 13)
        Me.ekayit.TabIndex = 0
        Me.ekayit.Text = "KAYIT         :"
        '
        'eduzeltme
        '
        Me.eduzeltme.AutoSize = True
        Me.eduzeltme.Location = New System.Drawing.Point(12, 53)
        Me.eduzeltme.Name = "eduzeltme"
        Me.eduzeltme.Size = New System.Drawing.Size(71, 13)
        Me.eduzeltme.TabIndex = 1
        Me.eduzeltme.Text = "DÜZELTME :"
        '
        'ekkadi
        '
        Me.ekkadi.AutoSize = True
        Me.ekkadi.ForeColor = System.Drawing.Color.Navy
        Me.ekkadi.Location = New System.Drawing.Point(86, 25)
        Me.ekkadi.Name = "ekkadi"
        Me.ekkadi.Size = New System.Drawing.Size(16, 13)
        Me.ekkadi.TabIndex = 2
        Me.ekkadi.Text = "..."
        '
        'eddkayit
        '
        Me.eddkayit.AutoSize = True
        Me.eddkayit.ForeColor = System.Drawing.Color.Navy
        Me.eddkayit.Location = New System.Drawing.Point(86, 53)
        Me.eddkayit.Name = "eddkayit"
        Me.eddkayit.Size = New System.Drawing.Size(16, 13)
        Me.eddkayit.TabIndex = 3
        Me.eddkayit.Text = "..."
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(121, 82)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(75, 23)
        Me.dkapat.TabIndex = 4
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'sdetay
        '
        Me.AcceptButton = Me.dkapat
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(329, 117)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.eddkayit)
        Me.Controls.Add(Me.ekkadi)
        Me.Controls.Add(Me.eduzeltme)
        Me.Controls.Add(Me.ekayit)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "sdetay"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detay"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ekayit As System.Windows.Forms.Label
    Friend WithEvents eduzeltme As System.Windows.Forms.Label
    Friend WithEvents ekkadi As System.Windows.Forms.Label
    Friend WithEvents eddkayit As System.Windows.Forms.Label
    Friend WithEvents dkapat As System.Windows.Forms.Button
End Class
