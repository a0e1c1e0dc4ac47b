<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class skutuphanem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(skutuphanem))
        Me.mana = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.YeniKitapGirişToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmanetKayıtGirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OkunmuşToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖzlüSözToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EdinimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TürToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TalepKayıtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÜyeKayıtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ÇıkışToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RaporlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KitapListesiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmanetRaporToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OkunanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÜyelerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TaleplerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SilinenKayıtlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AyarlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeğiştirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.YardımToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.amana = New System.Windows.Forms.StatusStrip
        Me.amanagun = New System.Windows.Forms.ToolStripStatusLabel
        Me.amanaay = New System.Windows.Forms.ToolStripStatusLabel
        Me.amanayil = New System.Windows.Forms.ToolStripStatusLabel
        Me.amanagunn = New System.Windows.Forms.ToolStripStatusLabel
        Me.amanaakullanici = New System.Windows.Forms.ToolStripStatusLabel
        Me.amanakullanici = New System.Windows.Forms.ToolStripStatusLabel
        Me.amanadurum = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.omanaosoz = New System.Windows.Forms.Label
        Me.OzluSozTimer = New System.Windows.Forms.Timer(Me.components)
        Me.omana = New System.Windows.Forms.ToolStrip
        Me.omdykekle = New System.Windows.Forms.ToolStripButton
        Me.omdekayit = New System.Windows.Forms.ToolStripButton
        Me.omdokunan = New System.Windows.Forms.ToolStripButton
        Me.omdosoz = New System.Windows.Forms.ToolStripButton
        Me.omdtalepler = New System.Windows.Forms.ToolStripButton
        Me.omdguvenlik = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.TarihTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DataDataSet = New Logon.DataDataSet
        Me.Ozlu_SozlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ozlu_SozlerTableAdapter = New Logon.DataDataSetTableAdapters.Ozlu_SozlerTableAdapter
        Me.KAYIT_NOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KAYIT_NOTableAdapter = New Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
        Me.mana.SuspendLayout()
        Me.amana.SuspendLayout()
        Me.omana.SuspendLayout()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ozlu_SozlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mana
        '
        Me.mana.BackColor = System.Drawing.SystemColors.ControlLight
        Me.mana.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.ToolsMenu})
        Me.mana.Location = New System.Drawing.Point(0, 0)
        Me.mana.Name = "mana"
        Me.mana.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mana.Size = New System.Drawing.Size(1028, 24)
        Me.mana.TabIndex = 0
        Me.mana.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YeniKitapGirişToolStripMenuItem, Me.EmanetKayıtGirToolStripMenuItem, Me.OkunmuşToolStripMenuItem, Me.ÖzlüSözToolStripMenuItem, Me.EdinimToolStripMenuItem, Me.TürToolStripMenuItem, Me.TalepKayıtToolStripMenuItem, Me.ÜyeKayıtToolStripMenuItem, Me.ToolStripSeparator2, Me.ÇıkışToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(49, 20)
        Me.FileMenu.Text = "Dosya"
        '
        'YeniKitapGirişToolStripMenuItem
        '
        Me.YeniKitapGirişToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.YeniKitapGirişToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.accept_database
        Me.YeniKitapGirişToolStripMenuItem.Name = "YeniKitapGirişToolStripMenuItem"
        Me.YeniKitapGirişToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.YeniKitapGirişToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.YeniKitapGirişToolStripMenuItem.Text = "Kitap Listesi"
        '
        'EmanetKayıtGirToolStripMenuItem
        '
        Me.EmanetKayıtGirToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.EmanetKayıtGirToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.download_link
        Me.EmanetKayıtGirToolStripMenuItem.Name = "EmanetKayıtGirToolStripMenuItem"
        Me.EmanetKayıtGirToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.EmanetKayıtGirToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.EmanetKayıtGirToolStripMenuItem.Text = "Emanet"
        '
        'OkunmuşToolStripMenuItem
        '
        Me.OkunmuşToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.OkunmuşToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.folder_edit
        Me.OkunmuşToolStripMenuItem.Name = "OkunmuşToolStripMenuItem"
        Me.OkunmuşToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.OkunmuşToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OkunmuşToolStripMenuItem.Text = "Okunan"
        '
        'ÖzlüSözToolStripMenuItem
        '
        Me.ÖzlüSözToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ÖzlüSözToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.comment
        Me.ÖzlüSözToolStripMenuItem.Name = "ÖzlüSözToolStripMenuItem"
        Me.ÖzlüSözToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ÖzlüSözToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ÖzlüSözToolStripMenuItem.Text = "Özlü Söz"
        '
        'EdinimToolStripMenuItem
        '
        Me.EdinimToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.EdinimToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.Oap
        Me.EdinimToolStripMenuItem.Name = "EdinimToolStripMenuItem"
        Me.EdinimToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.EdinimToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.EdinimToolStripMenuItem.Text = "Edinim Türü"
        '
        'TürToolStripMenuItem
        '
        Me.TürToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TürToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.BackItUp
        Me.TürToolStripMenuItem.Name = "TürToolStripMenuItem"
        Me.TürToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.TürToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TürToolStripMenuItem.Text = "Kitap Türü"
        '
        'TalepKayıtToolStripMenuItem
        '
        Me.TalepKayıtToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TalepKayıtToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.toolbox
        Me.TalepKayıtToolStripMenuItem.Name = "TalepKayıtToolStripMenuItem"
        Me.TalepKayıtToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.TalepKayıtToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TalepKayıtToolStripMenuItem.Text = "Talep Kayıt"
        '
        'ÜyeKayıtToolStripMenuItem
        '
        Me.ÜyeKayıtToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.users
        Me.ÜyeKayıtToolStripMenuItem.Name = "ÜyeKayıtToolStripMenuItem"
        Me.ÜyeKayıtToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.ÜyeKayıtToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ÜyeKayıtToolStripMenuItem.Text = "Üye Kayıt"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(157, 6)
        '
        'ÇıkışToolStripMenuItem
        '
        Me.ÇıkışToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ÇıkışToolStripMenuItem.Image = CType(resources.GetObject("ÇıkışToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÇıkışToolStripMenuItem.Name = "ÇıkışToolStripMenuItem"
        Me.ÇıkışToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ÇıkışToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ÇıkışToolStripMenuItem.Text = "Çıkış"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RaporlarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(53, 20)
        Me.ViewMenu.Text = "Araçlar"
        '
        'RaporlarToolStripMenuItem
        '
        Me.RaporlarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KitapListesiToolStripMenuItem, Me.EmanetRaporToolStripMenuItem, Me.OkunanToolStripMenuItem, Me.ÜyelerToolStripMenuItem, Me.TaleplerToolStripMenuItem, Me.SilinenKayıtlarToolStripMenuItem})
        Me.RaporlarToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.notebook_edit
        Me.RaporlarToolStripMenuItem.Name = "RaporlarToolStripMenuItem"
        Me.RaporlarToolStripMenuItem.ShowShortcutKeys = False
        Me.RaporlarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RaporlarToolStripMenuItem.Text = "Raporlar"
        '
        'KitapListesiToolStripMenuItem
        '
        Me.KitapListesiToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.accept_database
        Me.KitapListesiToolStripMenuItem.Name = "KitapListesiToolStripMenuItem"
        Me.KitapListesiToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.KitapListesiToolStripMenuItem.Text = "Kitap Listesi"
        '
        'EmanetRaporToolStripMenuItem
        '
        Me.EmanetRaporToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.download_link
        Me.EmanetRaporToolStripMenuItem.Name = "EmanetRaporToolStripMenuItem"
        Me.EmanetRaporToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.EmanetRaporToolStripMenuItem.Text = "Emanet "
        '
        'OkunanToolStripMenuItem
        '
        Me.OkunanToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.folder_edit
        Me.OkunanToolStripMenuItem.Name = "OkunanToolStripMenuItem"
        Me.OkunanToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.OkunanToolStripMenuItem.Text = "Okunan"
        '
        'ÜyelerToolStripMenuItem
        '
        Me.ÜyelerToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.users
        Me.ÜyelerToolStripMenuItem.Name = "ÜyelerToolStripMenuItem"
        Me.ÜyelerToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ÜyelerToolStripMenuItem.Text = "Üyeler"
        '
        'TaleplerToolStripMenuItem
        '
        Me.TaleplerToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.toolbox
        Me.TaleplerToolStripMenuItem.Name = "TaleplerToolStripMenuItem"
        Me.TaleplerToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.TaleplerToolStripMenuItem.Text = "Talepler"
        '
        'SilinenKayıtlarToolStripMenuItem
        '
        Me.SilinenKayıtlarToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.Delete
        Me.SilinenKayıtlarToolStripMenuItem.Name = "SilinenKayıtlarToolStripMenuItem"
        Me.SilinenKayıtlarToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.SilinenKayıtlarToolStripMenuItem.Text = "Silinen Kayıtlar"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AyarlarToolStripMenuItem, Me.DeğiştirToolStripMenuItem, Me.ToolStripSeparator1, Me.YardımToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(56, 20)
        Me.ToolsMenu.Text = "Kullanıcı"
        '
        'AyarlarToolStripMenuItem
        '
        Me.AyarlarToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.unlock
        Me.AyarlarToolStripMenuItem.Name = "AyarlarToolStripMenuItem"
        Me.AyarlarToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AyarlarToolStripMenuItem.Text = "Güvenlik"
        '
        'DeğiştirToolStripMenuItem
        '
        Me.DeğiştirToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.refresh
        Me.DeğiştirToolStripMenuItem.Name = "DeğiştirToolStripMenuItem"
        Me.DeğiştirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DeğiştirToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DeğiştirToolStripMenuItem.Text = "Değiştir / Askıya Al"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(210, 6)
        '
        'YardımToolStripMenuItem
        '
        Me.YardımToolStripMenuItem.Image = Global.Logon.My.Resources.Resources.info
        Me.YardımToolStripMenuItem.Name = "YardımToolStripMenuItem"
        Me.YardımToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.YardımToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.YardımToolStripMenuItem.Text = "Yardım"
        '
        'amana
        '
        Me.amana.BackColor = System.Drawing.SystemColors.ControlLight
        Me.amana.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.amanagun, Me.amanaay, Me.amanayil, Me.amanagunn, Me.amanaakullanici, Me.amanakullanici, Me.amanadurum})
        Me.amana.Location = New System.Drawing.Point(0, 724)
        Me.amana.Name = "amana"
        Me.amana.Size = New System.Drawing.Size(1028, 22)
        Me.amana.TabIndex = 3
        Me.amana.Text = "StatusStrip"
        '
        'amanagun
        '
        Me.amanagun.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.amanagun.ForeColor = System.Drawing.SystemColors.MenuText
        Me.amanagun.Name = "amanagun"
        Me.amanagun.Size = New System.Drawing.Size(15, 17)
        Me.amanagun.Text = ".."
        '
        'amanaay
        '
        Me.amanaay.Name = "amanaay"
        Me.amanaay.Size = New System.Drawing.Size(35, 17)
        Me.amanaay.Text = "......."
        '
        'amanayil
        '
        Me.amanayil.Name = "amanayil"
        Me.amanayil.Size = New System.Drawing.Size(23, 17)
        Me.amanayil.Text = "...."
        '
        'amanagunn
        '
        Me.amanagunn.Name = "amanagunn"
        Me.amanagunn.Size = New System.Drawing.Size(43, 17)
        Me.amanagunn.Text = "........."
        '
        'amanaakullanici
        '
        Me.amanaakullanici.Name = "amanaakullanici"
        Me.amanaakullanici.Size = New System.Drawing.Size(47, 17)
        Me.amanaakullanici.Text = ".........."
        '
        'amanakullanici
        '
        Me.amanakullanici.Name = "amanakullanici"
        Me.amanakullanici.Size = New System.Drawing.Size(55, 17)
        Me.amanakullanici.Text = "............"
        '
        'amanadurum
        '
        Me.amanadurum.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.amanadurum.ForeColor = System.Drawing.Color.Black
        Me.amanadurum.Name = "amanadurum"
        Me.amanadurum.Size = New System.Drawing.Size(795, 17)
        Me.amanadurum.Spring = True
        Me.amanadurum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'omanaosoz
        '
        Me.omanaosoz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.omanaosoz.BackColor = System.Drawing.SystemColors.ControlLight
        Me.omanaosoz.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.omanaosoz.ForeColor = System.Drawing.Color.Navy
        Me.omanaosoz.Location = New System.Drawing.Point(379, 35)
        Me.omanaosoz.Name = "omanaosoz"
        Me.omanaosoz.Size = New System.Drawing.Size(637, 33)
        Me.omanaosoz.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.omanaosoz, "Özlü Sözünüz")
        '
        'omana
        '
        Me.omana.BackColor = System.Drawing.SystemColors.ControlLight
        Me.omana.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.omana.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.omdykekle, Me.omdekayit, Me.omdokunan, Me.omdosoz, Me.omdtalepler, Me.omdguvenlik, Me.ToolStripSeparator3})
        Me.omana.Location = New System.Drawing.Point(0, 24)
        Me.omana.Name = "omana"
        Me.omana.Padding = New System.Windows.Forms.Padding(10, 0, 1, 0)
        Me.omana.Size = New System.Drawing.Size(1028, 51)
        Me.omana.TabIndex = 1
        '
        'omdykekle
        '
        Me.omdykekle.AutoSize = False
        Me.omdykekle.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.omdykekle.Image = Global.Logon.My.Resources.Resources.accept_database
        Me.omdykekle.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.omdykekle.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.omdykekle.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.omdykekle.Name = "omdykekle"
        Me.omdykekle.Size = New System.Drawing.Size(60, 48)
        Me.omdykekle.Text = "Kitap Listesi"
        Me.omdykekle.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.omdykekle.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.omdykekle.ToolTipText = "Kitap Kayıt"
        '
        'omdekayit
        '
        Me.omdekayit.AutoSize = False
        Me.omdekayit.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.omdekayit.Image = Global.Logon.My.Resources.Resources.download_link
        Me.omdekayit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.omdekayit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.omdekayit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.omdekayit.Name = "omdekayit"
        Me.omdekayit.Size = New System.Drawing.Size(60, 48)
        Me.omdekayit.Text = "Emanet"
        Me.omdekayit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.omdekayit.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.omdekayit.ToolTipText = "Emanet Kayıt"
        '
        'omdokunan
        '
        Me.omdokunan.AutoSize = False
        Me.omdokunan.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.omdokunan.Image = Global.Logon.My.Resources.Resources.folder_edit
        Me.omdokunan.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.omdokunan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.omdokunan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.omdokunan.Name = "omdokunan"
        Me.omdokunan.Size = New System.Drawing.Size(60, 48)
        Me.omdokunan.Text = "Okunan"
        Me.omdokunan.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.omdokunan.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.omdokunan.ToolTipText = "Okunan Kitaplar"
        '
        'omdosoz
        '
        Me.omdosoz.AutoSize = False
        Me.omdosoz.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.omdosoz.Image = Global.Logon.My.Resources.Resources.comment
        Me.omdosoz.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.omdosoz.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.omdosoz.ImageTransparentColor = System.Drawing.Color.Maroon
        Me.omdosoz.Name = "omdosoz"
        Me.omdosoz.Size = New System.Drawing.Size(60, 48)
        Me.omdosoz.Text = "Özlü Sözler"
        Me.omdosoz.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.omdosoz.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.omdosoz.ToolTipText = "Özlü sözler"
        '
        'omdtalepler
        '
        Me.omdtalepler.AutoSize = False
        Me.omdtalepler.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.omdtalepler.Image = Global.Logon.My.Resources.Resources.toolbox
        Me.omdtalepler.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.omdtalepler.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.omdtalepler.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.omdtalepler.Name = "omdtalepler"
        Me.omdtalepler.Size = New System.Drawing.Size(60, 48)
        Me.omdtalepler.Text = "Talepler"
        Me.omdtalepler.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.omdtalepler.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'omdguvenlik
        '
        Me.omdguvenlik.AutoSize = False
        Me.omdguvenlik.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.omdguvenlik.Image = Global.Logon.My.Resources.Resources.unlock
        Me.omdguvenlik.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.omdguvenlik.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.omdguvenlik.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.omdguvenlik.Name = "omdguvenlik"
        Me.omdguvenlik.Size = New System.Drawing.Size(60, 48)
        Me.omdguvenlik.Text = "Güvenlik"
        Me.omdguvenlik.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.omdguvenlik.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.omdguvenlik.ToolTipText = "Güvenlik"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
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
        'KAYIT_NOBindingSource
        '
        Me.KAYIT_NOBindingSource.DataMember = "KAYIT_NO"
        Me.KAYIT_NOBindingSource.DataSource = Me.DataDataSet
        '
        'KAYIT_NOTableAdapter
        '
        Me.KAYIT_NOTableAdapter.ClearBeforeFill = True
        '
        'skutuphanem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.Controls.Add(Me.omanaosoz)
        Me.Controls.Add(Me.omana)
        Me.Controls.Add(Me.mana)
        Me.Controls.Add(Me.amana)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mana
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "skutuphanem"
        Me.Text = "Kütüphanem"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mana.ResumeLayout(False)
        Me.mana.PerformLayout()
        Me.amana.ResumeLayout(False)
        Me.amana.PerformLayout()
        Me.omana.ResumeLayout(False)
        Me.omana.PerformLayout()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ozlu_SozlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KAYIT_NOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents amana As System.Windows.Forms.StatusStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YeniKitapGirişToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmanetKayıtGirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OkunmuşToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖzlüSözToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EdinimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TürToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TalepKayıtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents amanagun As System.Windows.Forms.ToolStripStatusLabel
    Private WithEvents mana As System.Windows.Forms.MenuStrip
    Friend WithEvents amanadurum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents amanaay As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents amanayil As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DataDataSet As Logon.DataDataSet
    Friend WithEvents Ozlu_SozlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ozlu_SozlerTableAdapter As Logon.DataDataSetTableAdapters.Ozlu_SozlerTableAdapter
    Friend WithEvents OzluSozTimer As System.Windows.Forms.Timer
    Friend WithEvents amanagunn As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ÇıkışToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents amanakullanici As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents AyarlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜyeKayıtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents omana As System.Windows.Forms.ToolStrip
    Friend WithEvents omdykekle As System.Windows.Forms.ToolStripButton
    Friend WithEvents omdekayit As System.Windows.Forms.ToolStripButton
    Friend WithEvents omdosoz As System.Windows.Forms.ToolStripButton
    Friend WithEvents omdokunan As System.Windows.Forms.ToolStripButton
    Friend WithEvents omdguvenlik As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RaporlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KitapListesiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmanetRaporToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OkunanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÜyelerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YardımToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaleplerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TarihTimer As System.Windows.Forms.Timer
    Friend WithEvents amanaakullanici As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DeğiştirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KAYIT_NOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KAYIT_NOTableAdapter As Logon.DataDataSetTableAdapters.Kayit_NoTableAdapter
    Friend WithEvents omanaosoz As System.Windows.Forms.Label
    Friend WithEvents SilinenKayıtlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents omdtalepler As System.Windows.Forms.ToolStripButton

End Class
