<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sekayit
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.eeturu = New System.Windows.Forms.Label
        Me.dkaydet = New System.Windows.Forms.Button
        Me.keturu = New System.Windows.Forms.TextBox
        Me.dsil = New System.Windows.Forms.Button
        Me.DataDataSet = New Logon.DataDataSet
        Me.Edinim_KayitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Edinim_KayitTableAdapter = New Logon.DataDataSetTableAdapters.Edinim_KayitTableAdapter
        Me.Edinim_KayitDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.mst = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mstsil = New System.Windows.Forms.ToolStripMenuItem
        Me.dkapat = New System.Windows.Forms.Button
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edinim_KayitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Edinim_KayitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mst.SuspendLayout()
        Me.SuspendLayout()
        '
        'eeturu
        '
        Me.eeturu.AutoSize = True
        Me.eeturu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eeturu.Location = New System.Drawing.Point(3, 19)
        Me.eeturu.Name = "eeturu"
        Me.eeturu.Size = New System.Drawing.Size(82, 13)
        Me.eeturu.TabIndex = 5
        Me.eeturu.Text = "EDİNİM TÜRÜ"
        '
        'dkaydet
        '
        Me.dkaydet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dkaydet.Location = New System.Drawing.Point(6, 38)
        Me.dkaydet.Name = "dkaydet"
        Me.dkaydet.Size = New System.Drawing.Size(59, 23)
        Me.dkaydet.TabIndex = 1
        Me.dkaydet.Text = "KAYDET"
        Me.dkaydet.UseVisualStyleBackColor = True
        '
        'keturu
        '
        Me.keturu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.keturu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.keturu.ForeColor = System.Drawing.Color.Navy
        Me.keturu.Location = New System.Drawing.Point(91, 11)
        Me.keturu.MaxLength = 12
        Me.keturu.Name = "keturu"
        Me.keturu.Size = New System.Drawing.Size(105, 21)
        Me.keturu.TabIndex = 0
        '
        'dsil
        '
        Me.dsil.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dsil.Location = New System.Drawing.Point(71, 38)
        Me.dsil.Name = "dsil"
        Me.dsil.Size = New System.Drawing.Size(59, 23)
        Me.dsil.TabIndex = 2
        Me.dsil.Text = "SİL"
        Me.dsil.UseVisualStyleBackColor = True
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "DataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Edinim_KayitBindingSource
        '
        Me.Edinim_KayitBindingSource.DataMember = "Edinim_Kayit"
        Me.Edinim_KayitBindingSource.DataSource = Me.DataDataSet
        '
        'Edinim_KayitTableAdapter
        '
        Me.Edinim_KayitTableAdapter.ClearBeforeFill = True
        '
        'Edinim_KayitDataGridView
        '
        Me.Edinim_KayitDataGridView.AllowUserToAddRows = False
        Me.Edinim_KayitDataGridView.AllowUserToDeleteRows = False
        Me.Edinim_KayitDataGridView.AllowUserToResizeColumns = False
        Me.Edinim_KayitDataGridView.AllowUserToResizeRows = False
        Me.Edinim_KayitDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Edinim_KayitDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Edinim_KayitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Edinim_KayitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.Edinim_KayitDataGridView.ContextMenuStrip = Me.mst
        Me.Edinim_KayitDataGridView.DataSource = Me.Edinim_KayitBindingSource
        Me.Edinim_KayitDataGridView.Location = New System.Drawing.Point(6, 67)
        Me.Edinim_KayitDataGridView.MultiSelect = False
        Me.Edinim_KayitDataGridView.Name = "Edinim_KayitDataGridView"
        Me.Edinim_KayitDataGridView.ReadOnly = True
        Me.Edinim_KayitDataGridView.RowHeadersWidth = 23
        Me.Edinim_KayitDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Snow
        Me.Edinim_KayitDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Edinim_KayitDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Edinim_KayitDataGridView.Size = New System.Drawing.Size(190, 141)
        Me.Edinim_KayitDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "EDINIM"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 165
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 165
        '
        'mst
        '
        Me.mst.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mstsil})
        Me.mst.Name = "mst"
        Me.mst.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mst.Size = New System.Drawing.Size(96, 26)
        '
        'mstsil
        '
        Me.mstsil.Image = My.Resources.Resources.Delete
        Me.mstsil.Name = "mstsil"
        Me.mstsil.Size = New System.Drawing.Size(95, 22)
        Me.mstsil.Text = "Sil"
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.dkapat.Location = New System.Drawing.Point(136, 38)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(59, 23)
        Me.dkapat.TabIndex = 3
        Me.dkapat.Text = "KAPAT"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'sekayit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(202, 213)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.Edinim_KayitDataGridView)
        Me.Controls.Add(Me.dsil)
        Me.Controls.Add(Me.keturu)
        Me.Controls.Add(Me.dkaydet)
        Me.Controls.Add(Me.eeturu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "sekayit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edinim Kayıt"
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edinim_KayitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Edinim_KayitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mst.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents eeturu As System.Windows.Forms.Label
    Friend WithEvents dkaydet As System.Windows.Forms.Button
    Friend WithEvents keturu As System.Windows.Forms.TextBox
    Friend WithEvents dsil As System.Windows.Forms.Button
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Edinim_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Edinim_KayitTableAdapter As Logon.DataDataSetTableAdapters.Edinim_KayitTableAdapter
    Friend WithEvents Edinim_KayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents dkapat As System.Windows.Forms.Button
    Friend WithEvents mst As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mstsil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
