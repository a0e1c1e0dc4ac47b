'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableEdinim_Kayit As Edinim_KayitDataTable
    
    Private tableEmanet_Kayit As Emanet_KayitDataTable
    
    Private tableKayit_No As Kayit_NoDataTable
    
    Private tableKitap_Kayit As Kitap_KayitDataTable
    
    Private tableKullanici_Kayit As Kullanici_KayitDataTable
    
    Private tableOkunan_Kayit As Okunan_KayitDataTable
    
    Private tableOto_Bar_No As Oto_Bar_NoDataTable
    
    Private tableOzlu_Sozler As Ozlu_SozlerDataTable
    
    Private tableSilinen_Kayitlar As Silinen_KayitlarDataTable
    
    Private tableTalep_Kayit As Talep_KayitDataTable
    
    Private tableTur_Kayit As Tur_KayitDataTable
    
    Private tableUye_Kayit As Uye_KayitDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Edinim_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Edinim_KayitDataTable(ds.Tables("Edinim_Kayit")))
            End If
            If (Not (ds.Tables("Emanet_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Emanet_KayitDataTable(ds.Tables("Emanet_Kayit")))
            End If
            If (Not (ds.Tables("Kayit_No")) Is Nothing) Then
                MyBase.Tables.Add(New Kayit_NoDataTable(ds.Tables("Kayit_No")))
            End If
            If (Not (ds.Tables("Kitap_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Kitap_KayitDataTable(ds.Tables("Kitap_Kayit")))
            End If
            If (Not (ds.Tables("Kullanici_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Kullanici_KayitDataTable(ds.Tables("Kullanici_Kayit")))
            End If
            If (Not (ds.Tables("Okunan_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Okunan_KayitDataTable(ds.Tables("Okunan_Kayit")))
            End If
            If (Not (ds.Tables("Oto_Bar_No")) Is Nothing) Then
                MyBase.Tables.Add(New Oto_Bar_NoDataTable(ds.Tables("Oto_Bar_No")))
            End If
            If (Not (ds.Tables("Ozlu_Sozler")) Is Nothing) Then
                MyBase.Tables.Add(New Ozlu_SozlerDataTable(ds.Tables("Ozlu_Sozler")))
            End If
            If (Not (ds.Tables("Silinen_Kayitlar")) Is Nothing) Then
                MyBase.Tables.Add(New Silinen_KayitlarDataTable(ds.Tables("Silinen_Kayitlar")))
            End If
            If (Not (ds.Tables("Talep_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Talep_KayitDataTable(ds.Tables("Talep_Kayit")))
            End If
            If (Not (ds.Tables("Tur_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Tur_KayitDataTable(ds.Tables("Tur_Kayit")))
            End If
            If (Not (ds.Tables("Uye_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Uye_KayitDataTable(ds.Tables("Uye_Kayit")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Edinim_Kayit() As Edinim_KayitDataTable
        Get
            Return Me.tableEdinim_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Emanet_Kayit() As Emanet_KayitDataTable
        Get
            Return Me.tableEmanet_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kayit_No() As Kayit_NoDataTable
        Get
            Return Me.tableKayit_No
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kitap_Kayit() As Kitap_KayitDataTable
        Get
            Return Me.tableKitap_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kullanici_Kayit() As Kullanici_KayitDataTable
        Get
            Return Me.tableKullanici_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Okunan_Kayit() As Okunan_KayitDataTable
        Get
            Return Me.tableOkunan_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Oto_Bar_No() As Oto_Bar_NoDataTable
        Get
            Return Me.tableOto_Bar_No
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ozlu_Sozler() As Ozlu_SozlerDataTable
        Get
            Return Me.tableOzlu_Sozler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Silinen_Kayitlar() As Silinen_KayitlarDataTable
        Get
            Return Me.tableSilinen_Kayitlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Talep_Kayit() As Talep_KayitDataTable
        Get
            Return Me.tableTalep_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tur_Kayit() As Tur_KayitDataTable
        Get
            Return Me.tableTur_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Uye_Kayit() As Uye_KayitDataTable
        Get
            Return Me.tableUye_Kayit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataDataSet = CType(MyBase.Clone,DataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Edinim_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Edinim_KayitDataTable(ds.Tables("Edinim_Kayit")))
            End If
            If (Not (ds.Tables("Emanet_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Emanet_KayitDataTable(ds.Tables("Emanet_Kayit")))
            End If
            If (Not (ds.Tables("Kayit_No")) Is Nothing) Then
                MyBase.Tables.Add(New Kayit_NoDataTable(ds.Tables("Kayit_No")))
            End If
            If (Not (ds.Tables("Kitap_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Kitap_KayitDataTable(ds.Tables("Kitap_Kayit")))
            End If
            If (Not (ds.Tables("Kullanici_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Kullanici_KayitDataTable(ds.Tables("Kullanici_Kayit")))
            End If
            If (Not (ds.Tables("Okunan_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Okunan_KayitDataTable(ds.Tables("Okunan_Kayit")))
            End If
            If (Not (ds.Tables("Oto_Bar_No")) Is Nothing) Then
                MyBase.Tables.Add(New Oto_Bar_NoDataTable(ds.Tables("Oto_Bar_No")))
            End If
            If (Not (ds.Tables("Ozlu_Sozler")) Is Nothing) Then
                MyBase.Tables.Add(New Ozlu_SozlerDataTable(ds.Tables("Ozlu_Sozler")))
            End If
            If (Not (ds.Tables("Silinen_Kayitlar")) Is Nothing) Then
                MyBase.Tables.Add(New Silinen_KayitlarDataTable(ds.Tables("Silinen_Kayitlar")))
            End If
            If (Not (ds.Tables("Talep_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Talep_KayitDataTable(ds.Tables("Talep_Kayit")))
            End If
            If (Not (ds.Tables("Tur_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Tur_KayitDataTable(ds.Tables("Tur_Kayit")))
            End If
            If (Not (ds.Tables("Uye_Kayit")) Is Nothing) Then
                MyBase.Tables.Add(New Uye_KayitDataTable(ds.Tables("Uye_Kayit")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEdinim_Kayit = CType(MyBase.Tables("Edinim_Kayit"),Edinim_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEdinim_Kayit) Is Nothing) Then
                Me.tableEdinim_Kayit.InitVars
            End If
        End If
        Me.tableEmanet_Kayit = CType(MyBase.Tables("Emanet_Kayit"),Emanet_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmanet_Kayit) Is Nothing) Then
                Me.tableEmanet_Kayit.InitVars
            End If
        End If
        Me.tableKayit_No = CType(MyBase.Tables("Kayit_No"),Kayit_NoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKayit_No) Is Nothing) Then
                Me.tableKayit_No.InitVars
            End If
        End If
        Me.tableKitap_Kayit = CType(MyBase.Tables("Kitap_Kayit"),Kitap_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKitap_Kayit) Is Nothing) Then
                Me.tableKitap_Kayit.InitVars
            End If
        End If
        Me.tableKullanici_Kayit = CType(MyBase.Tables("Kullanici_Kayit"),Kullanici_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKullanici_Kayit) Is Nothing) Then
                Me.tableKullanici_Kayit.InitVars
            End If
        End If
        Me.tableOkunan_Kayit = CType(MyBase.Tables("Okunan_Kayit"),Okunan_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOkunan_Kayit) Is Nothing) Then
                Me.tableOkunan_Kayit.InitVars
            End If
        End If
        Me.tableOto_Bar_No = CType(MyBase.Tables("Oto_Bar_No"),Oto_Bar_NoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOto_Bar_No) Is Nothing) Then
                Me.tableOto_Bar_No.InitVars
            End If
        End If
        Me.tableOzlu_Sozler = CType(MyBase.Tables("Ozlu_Sozler"),Ozlu_SozlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOzlu_Sozler) Is Nothing) Then
                Me.tableOzlu_Sozler.InitVars
            End If
        End If
        Me.tableSilinen_Kayitlar = CType(MyBase.Tables("Silinen_Kayitlar"),Silinen_KayitlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSilinen_Kayitlar) Is Nothing) Then
                Me.tableSilinen_Kayitlar.InitVars
            End If
        End If
        Me.tableTalep_Kayit = CType(MyBase.Tables("Talep_Kayit"),Talep_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTalep_Kayit) Is Nothing) Then
                Me.tableTalep_Kayit.InitVars
            End If
        End If
        Me.tableTur_Kayit = CType(MyBase.Tables("Tur_Kayit"),Tur_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTur_Kayit) Is Nothing) Then
                Me.tableTur_Kayit.InitVars
            End If
        End If
        Me.tableUye_Kayit = CType(MyBase.Tables("Uye_Kayit"),Uye_KayitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUye_Kayit) Is Nothing) Then
                Me.tableUye_Kayit.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEdinim_Kayit = New Edinim_KayitDataTable()
        MyBase.Tables.Add(Me.tableEdinim_Kayit)
        Me.tableEmanet_Kayit = New Emanet_KayitDataTable()
        MyBase.Tables.Add(Me.tableEmanet_Kayit)
        Me.tableKayit_No = New Kayit_NoDataTable()
        MyBase.Tables.Add(Me.tableKayit_No)
        Me.tableKitap_Kayit = New Kitap_KayitDataTable()
        MyBase.Tables.Add(Me.tableKitap_Kayit)
        Me.tableKullanici_Kayit = New Kullanici_KayitDataTable()
        MyBase.Tables.Add(Me.tableKullanici_Kayit)
        Me.tableOkunan_Kayit = New Okunan_KayitDataTable()
        MyBase.Tables.Add(Me.tableOkunan_Kayit)
        Me.tableOto_Bar_No = New Oto_Bar_NoDataTable()
        MyBase.Tables.Add(Me.tableOto_Bar_No)
        Me.tableOzlu_Sozler = New Ozlu_SozlerDataTable()
        MyBase.Tables.Add(Me.tableOzlu_Sozler)
        Me.tableSilinen_Kayitlar = New Silinen_KayitlarDataTable()
        MyBase.Tables.Add(Me.tableSilinen_Kayitlar)
        Me.tableTalep_Kayit = New Talep_KayitDataTable()
        MyBase.Tables.Add(Me.tableTalep_Kayit)
        Me.tableTur_Kayit = New Tur_KayitDataTable()
        MyBase.Tables.Add(Me.tableTur_Kayit)
        Me.tableUye_Kayit = New Uye_KayitDataTable()
        MyBase.Tables.Add(Me.tableUye_Kayit)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEdinim_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmanet_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKayit_No() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKitap_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeKullanici_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOkunan_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOto_Bar_No() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOzlu_Sozler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSilinen_Kayitlar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTalep_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTur_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUye_Kayit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataDataSet = New DataDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Edinim_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEDINIM As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Edinim_Kayit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDINIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDINIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Edinim_KayitRow
            Get
                Return CType(Me.Rows(index),Edinim_KayitRow)
            End Get
        End Property
        
        Public Event Edinim_KayitRowChanging As Edinim_KayitRowChangeEventHandler
        
        Public Event Edinim_KayitRowChanged As Edinim_KayitRowChangeEventHandler
        
        Public Event Edinim_KayitRowDeleting As Edinim_KayitRowChangeEventHandler
        
        Public Event Edinim_KayitRowDeleted As Edinim_KayitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEdinim_KayitRow(ByVal row As Edinim_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEdinim_KayitRow(ByVal EDINIM As String) As Edinim_KayitRow
            Dim rowEdinim_KayitRow As Edinim_KayitRow = CType(Me.NewRow,Edinim_KayitRow)
            rowEdinim_KayitRow.ItemArray = New Object() {EDINIM}
            Me.Rows.Add(rowEdinim_KayitRow)
            Return rowEdinim_KayitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEDINIM(ByVal EDINIM As String) As Edinim_KayitRow
            Return CType(Me.Rows.Find(New Object() {EDINIM}),Edinim_KayitRow)
        End Function
        
    End Class
    
End Class
