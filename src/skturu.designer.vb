<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class skturu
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ekturu = New System.Windows.Forms.Label()
        Me.kkturu = New System.Windows.Forms.TextBox()
        Me.dkaydet = New System.Windows.Forms.Button()
        Me.dsil = New System.Windows.Forms.Button()
        Me.dkapat = New System.Windows.Forms.Button()
        Me.Tur_KayitDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mstliste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mstsil = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tur_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New Logon.DataDataSet()
        Me.Tur_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Tur_KayitTableAdapter()
        CType(Me.Tur_KayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstliste.SuspendLayout()
        CType(Me.Tur_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ekturu
        '
        Me.ekturu.AutoSize = True
        Me.ekturu.Location = New System.Drawing.Point(2, 18)
        Me.ekturu.Name = "ekturu"
        Me.ekturu.Size = New System.Drawing.Size(75, 13)
        Me.ekturu.TabIndex = 5
        Me.ekturu.Text = "KİTAP TÜRÜ"
        '
        'kkturu
        '
        Me.kkturu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kkturu.ForeColor = System.Drawing.Color.Navy
        Me.kkturu.Location = New System.Drawing.Point(83, 10)
        Me.kkturu.MaxLength = 15
        Me.kkturu.Name = "kkturu"
        Me.kkturu.Size = New System.Drawing.Size(112, 21)
        Me.kkturu.TabIndex = 0
        '
        'dkaydet
        '
        Me.dkaydet.Location = New System.Drawing.Point(6, 37)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(59, 23)
        Me.dkaydet.TabIndex = 1
        Me.dkaydet.Text = "KAYDET"
        Me.dkaydet.UseVisualStyleBackColor = True
        '
        'dsil
        '
        Me.dsil.Location = New System.Drawing.Point(70, 37)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(59, 23)
        Me.dsil.TabIndex = 2
        Me.dsil.Text = "SİL"
        Me.dsil.UseVisualStyleBackColor = True
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Location = New System.Drawing.Point(136, 37)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(59, 23)
        Me.dkapat.TabIndex = 3
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'Tur_KayitDataGridView
        '
        Me.Tur_KayitDataGridView.AllowUserToAddRows = False
        Me.Tur_KayitDataGridView.AllowUserToDeleteRows = False
        Me.Tur_KayitDataGridView.AllowUserToResizeColumns = False
        Me.Tur_KayitDataGridView.AllowUserToResizeRows = False
        Me.Tur_KayitDataGridView.AutoGenerateColumns = False
        Me.Tur_KayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Tur_KayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.Tur_KayitDataGridView.ContextMenuStrip = Me.mstliste
        Me.Tur_KayitDataGridView.DataSource = Me.Tur_KayitBindingSource
        Me.Tur_KayitDataGridView.Location = New System.Drawing.Point(6, 66)
        Me.Tur_KayitDataGridView.MultiSelect = False
        Me.Tur_KayitDataGridView.Name = "Tur_KayitDataGridView"
        Me.Tur_KayitDataGridView.ReadOnly = True
        Me.Tur_KayitDataGridView.RowHeadersWidth = 23
        Me.Tur_KayitDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Snow
        Me.Tur_KayitDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Tur_KayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Tur_KayitDataGridView.Size = New System.Drawing.Size(189, 153)
        Me.Tur_KayitDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TURU"
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 164
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 164
        '
        'mstliste
        '
        Me.mstliste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mstsil})
        Me.mstliste.Name = "mstliste"
        Me.mstliste.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mstliste.Size = New System.Drawing.Size(96, 26)
        '
        'mstsil
        '
        Me.mstsil.Image = My.Resources.Resources.Delete
        Me.mstsil.Name = "mstsil"
        Me.mstsil.Size = New System.Drawing.Size(95, 22)
        Me.mstsil.Text = "Sil"
        '
        'Tur_KayitBindingSource
        '
        Me.Tur_KayitBindingSource.DataMember = "Tur_Kayit"
        Me.Tur_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tur_KayitTableAdapter
        '
        Me.Tur_KayitTableAdapter.ClearBeforeFill = True
        '
        'skturu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(201, 225)
        Me.Controls.Add(Me.Tur_KayitDataGridView)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.dsil)
        Me.Controls.Add(Me.dkaydet)
        Me.Controls.Add(Me.kkturu)
        Me.Controls.Add(Me.ekturu)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "skturu"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kitap Türü"
        CType(Me.Tur_KayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstliste.ResumeLayout(False)
        CType(Me.Tur_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ekturu As System.Windows.Forms.Label
    Friend WithEvents kkturu As System.Windows.Forms.TextBox
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Tur_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tur_KayitTableAdapter As Logon.DataDataSetTableAdapters.Tur_KayitTableAdapter
    Friend WithEvents Tur_KayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents mstliste As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mstsil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
