' Declares a Windows Forms form whose designer-managed half holds its controls, a tooltip, a
' context menu, typed table adapters, binding sources and grid columns. The constructor builds
' those controls, and Dispose tears them down through the shared components container. Every
' WithEvents field below stays Nothing until InitializeComponent has run, so no member may touch
' them earlier. Two public fields at the end let other code read or set plain values on an
' instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class semkayit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first because it creates and wires every WithEvents field; any
    ''' code placed before it would see Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, when
        ' managed objects must not be touched. components can be Nothing when the form has no
        ' component needing the container, so it is checked first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own controls are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets other code in the assembly reach these members, and assigning a new
    ''' object to a field moves its Handles-clause event handlers to that object.
    ''' </summary>
    Friend WithEvents Edinim_KayitTableAdapter As Logon.DataDataSetTableAdapters.Edinim_KayitTableAdapter
    Friend WithEvents akasoyadi As System.Windows.Forms.ComboBox
    Friend WithEvents UyeKayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Uye_KayitTableAdapter As Logon.DataDataSetTableAdapters.Uye_KayitTableAdapter
    Friend WithEvents ekno As System.Windows.Forms.Label
    Friend WithEvents kkno As System.Windows.Forms.TextBox
    Friend WithEvents yardim As System.Windows.Forms.ToolTip
    Friend WithEvents kasoyadi As System.Windows.Forms.TextBox
    Friend WithEvents knttedildi As System.Windows.Forms.CheckBox
    Friend WithEvents Emanet_KayitTableAdapter As Logon.DataDataSetTableAdapters.Emanet_KayitTableAdapter
    Friend WithEvents mstliste As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mstsil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mstkcagir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msttsuzgeci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mstdetay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KAYIT_NOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KAYIT_NOTableAdapter As Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
    Friend WithEvents Silinen_KayitlarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Silinen_KayitlarTableAdapter As Logon.DataDataSetTableAdapters.Silinen_KayitlarTableAdapter
    Friend WithEvents Emanet_KayitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Kitap_KayitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kitap_KayitTableAdapter As Logon.DataDataSetTableAdapters.Kitap_KayitTableAdapter
    ''' <summary>
    ''' These grid columns belong to Emanet_KayitDataGridView, and their order here does not set
    ''' their display order.
    ''' </summary>
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EDINIM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BASKI_YERI As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Being public fields without initializers, this starts at 0 and the next starts as Nothing
    ''' until a caller assigns them.
    ''' </summary>
    Public akknokitap As Integer
    Public akkadiarama As String

End Class
