<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sskayit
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
        Me.eskgimusunuz = New System.Windows.Forms.Label
        Me.devet = New System.Windows.Forms.Button
        Me.dhayir = New System.Windows.Forms.Button
        Me.DataDataSet = New DataDataSet
        Me.Silinen_KayitlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Silinen_KayitlarTableAdapter = New Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
        Me.byzcskayit = New System.Drawing.Printing.PrintDocument
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'eskgimusunuz
        '
        Me.eskgimusunuz.AutoSize = True
        Me.eskgimusunuz.Location = New System.Drawing.Point(12, 20)
        Me.eskgimusunuz.Name = "eskgimusunuz"
        Me.eskgimusunuz.Size = New System.Drawing.Size(259, 13)
        Me.eskgimusunuz.TabIndex = 0
        Me.eskgimusunuz.Text = "Silinen kayıtlarınızı görmek istiyor musunuz?"
        '
        'devet
        '
        Me.devet.Location = New System.Drawing.Point(15, 48)
        Me.devet.Name = "devet"
        Me.devet.Size = New System.Drawing.Size(75, 23)
        Me.devet.TabIndex = 1
        Me.devet.Text = "Evet"
        Me.devet.UseVisualStyleBackColor = True
        '
        'dhayir
        '
        Me.dhayir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dhayir.Location = New System.Drawing.Point(185, 48)
        Me.dhayir.Name = "dhayir"
        Me.dhayir.Size = New System.Drawing.Size(75, 23)
        Me.dhayir.TabIndex = 2
        Me.dhayir.Text = "Hayır"
        Me.dhayir.UseVisualStyleBackColor = True
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Silinen_KayitlarBindingSource
        '
        Me.Silinen_KayitlarBindingSource.DataMember = "Silinen_Kayitlar"
        Me.Silinen_KayitlarBindingSource.DataSource = Me.DataDataSet
        '
        'Silinen_KayitlarTableAdapter
        '
        Me.Silinen_KayitlarTableAdapter.ClearBeforeFill = True
        '
        'byzcskayit
        '
        '
        'sskayit
        '
        Me.AcceptButton = Me.devet
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dhayir
        Me.ClientSize = New System.Drawing.Size(281, 87)
        Me.Controls.Add(Me.dhayir)
        Me.Controls.Add(Me.devet)
        Me.Controls.Add(Me.eskgimusunuz)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "sskayit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Silinen Kayıtlar"
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Silinen_KayitlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents eskgimusunuz As System.Windows.Forms.Label
    Friend WithEvents devet As System.Windows.Forms.Button
    Friend WithEvents dhayir As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Silinen_KayitlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Silinen_KayitlarTableAdapter As Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
    Friend WithEvents byzcskayit As System.Drawing.Printing.PrintDocument
End Class
