<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class syardim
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Kayıt Ekleme")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Düzeltme")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Silme")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Genel Yardım", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Raporlama")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Güvenlik")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bilinmesi Gerekenler")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("KÜTÜPHANEM", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HAKKINDA")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("İLETİŞİM")
        Me.ayardim = New System.Windows.Forms.TreeView()
        Me.eyardim = New System.Windows.Forms.Label()
        Me.dkapat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ayardim
        '
        Me.ayardim.BackColor = System.Drawing.Color.Azure
        Me.ayardim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ayardim.Dock = System.Windows.Forms.DockStyle.Left
        Me.ayardim.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ayardim.ForeColor = System.Drawing.Color.Navy
        Me.ayardim.Indent = 25
        Me.ayardim.ItemHeight = 25
        Me.ayardim.LineColor = System.Drawing.Color.Navy
        Me.ayardim.Location = New System.Drawing.Point(0, 0)
        Me.ayardim.Name = "ayardim"
        TreeNode1.Name = "kgyke"
        TreeNode1.Text = "Kayıt Ekleme"
        TreeNode2.Name = "kgyd"
        TreeNode2.Text = "Düzeltme"
        TreeNode3.Name = "kgys"
        TreeNode3.Text = "Silme"
        TreeNode4.Name = "kgy"
        TreeNode4.Text = "Genel Yardım"
        TreeNode5.Name = "kr"
        TreeNode5.Text = "Raporlama"
        TreeNode6.Name = "kg"
        TreeNode6.Text = "Güvenlik"
        TreeNode7.Name = "kdg"
        TreeNode7.Text = "Bilinmesi Gerekenler"
        TreeNode8.Name = "k"
        TreeNode8.Text = "KÜTÜPHANEM"
        TreeNode9.Name = "h"
        TreeNode9.Text = "HAKKINDA"
        TreeNode10.Name = "i"
        TreeNode10.Text = "İLETİŞİM"
        Me.ayardim.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9, TreeNode10})
        Me.ayardim.Size = New System.Drawing.Size(181, 433)
        Me.ayardim.TabIndex = 0
        '
        'eyardim
        '
        Me.eyardim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eyardim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.eyardim.Location = New System.Drawing.Point(187, 0)
        Me.eyardim.Name = "eyardim"
        Me.eyardim.Size = New System.Drawing.Size(332, 432)
        Me.eyardim.TabIndex = 1
        Me.eyardim.Text = "HOŞGELDİNİZ..."
        Me.eyardim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dkapat
        '
        Me.dkapat.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.dkapat.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dkapat.Location = New System.Drawing.Point(181, 410)
        Me.dkapat.Name = "dkapat"
        Me.dkapat.Size = New System.Drawing.Size(342, 23)
        Me.dkapat.TabIndex = 2
        Me.dkapat.Text = "Kapat"
        Me.dkapat.UseVisualStyleBackColor = True
        '
        'syardim
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.dkapat
        Me.ClientSize = New System.Drawing.Size(523, 433)
        Me.Controls.Add(Me.dkapat)
        Me.Controls.Add(Me.eyardim)
        Me.Controls.Add(Me.ayardim)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "syardim"
        Me.ShowIcon = False
        Me.Text = "Yardım"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ayardim As System.Windows.Forms.TreeView
    Friend WithEvents eyardim As System.Windows.Forms.Label
    Friend WithEvents dkapat As System.Windows.Forms.Button
End Class
