Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Oto_Bar_NoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataDataSet = New DataDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Oto_Bar_NoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Ozlu_SozlerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSOZ As Global.System.Data.DataColumn
        
        Private columnSOZUN_SAHIBI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ozlu_Sozler"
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
        Public ReadOnly Property SOZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOZUN_SAHIBIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOZUN_SAHIBI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ozlu_SozlerRow
            Get
                Return CType(Me.Rows(index),Ozlu_SozlerRow)
            End Get
        End Property
        
        Public Event Ozlu_SozlerRowChanging As Ozlu_SozlerRowChangeEventHandler
        
        Public Event Ozlu_SozlerRowChanged As Ozlu_SozlerRowChangeEventHandler
        
        Public Event Ozlu_SozlerRowDeleting As Ozlu_SozlerRowChangeEventHandler
        
        Public Event Ozlu_SozlerRowDeleted As Ozlu_SozlerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOzlu_SozlerRow(ByVal row As Ozlu_SozlerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOzlu_SozlerRow(ByVal SOZ As String, ByVal SOZUN_SAHIBI As String) As Ozlu_SozlerRow
            Dim rowOzlu_SozlerRow As Ozlu_SozlerRow = CType(Me.NewRow,Ozlu_SozlerRow)
            Dim columnValuesArray() As Object = New Object() {SOZ, SOZUN_SAHIBI}
            rowOzlu_SozlerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOzlu_SozlerRow)
            Return rowOzlu_SozlerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySOZ(ByVal SOZ As String) As Ozlu_SozlerRow
            Return CType(Me.Rows.Find(New Object() {SOZ}),Ozlu_SozlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ozlu_SozlerDataTable = CType(MyBase.Clone,Ozlu_SozlerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ozlu_SozlerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSOZ = Me.Columns("SOZ")
            Me.columnSOZUN_SAHIBI = Me.Columns("SOZUN_SAHIBI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSOZ = New Global.System.Data.DataColumn("SOZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSOZ)
            Me.columnSOZUN_SAHIBI = New Global.System.Data.DataColumn("SOZUN_SAHIBI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSOZUN_SAHIBI)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSOZ}, true))
            Me.columnSOZ.AllowDBNull = false
            Me.columnSOZ.Unique = true
            Me.columnSOZ.MaxLength = 200
            Me.columnSOZUN_SAHIBI.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOzlu_SozlerRow() As Ozlu_SozlerRow
            Return CType(Me.NewRow,Ozlu_SozlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ozlu_SozlerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ozlu_SozlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ozlu_SozlerRowChanged(Me, New Ozlu_SozlerRowChangeEvent(CType(e.Row,Ozlu_SozlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ozlu_SozlerRowChanging(Me, New Ozlu_SozlerRowChangeEvent(CType(e.Row,Ozlu_SozlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ozlu_SozlerRowDeleted(Me, New Ozlu_SozlerRowChangeEvent(CType(e.Row,Ozlu_SozlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ozlu_SozlerRowDeleting(Me, New Ozlu_SozlerRowChangeEvent(CType(e.Row,Ozlu_SozlerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOzlu_SozlerRow(ByVal row As Ozlu_SozlerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataDataSet = New DataDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Ozlu_SozlerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Silinen_KayitlarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSIRA_NO As Global.System.Data.DataColumn
        
        Private columnKAYIT_YERI As Global.System.Data.DataColumn
        
        Private columnKITABIN_ADI As Global.System.Data.DataColumn
        
        Private columnKITABIN_YAZARI As Global.System.Data.DataColumn
        
        Private columnSILEN_KULLANICI As Global.System.Data.DataColumn
        
        Private columnSILME_ZAMANI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Silinen_Kayitlar"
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
        Public ReadOnly Property SIRA_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIRA_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAYIT_YERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAYIT_YERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KITABIN_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKITABIN_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KITABIN_YAZARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKITABIN_YAZARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SILEN_KULLANICIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSILEN_KULLANICI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SILME_ZAMANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSILME_ZAMANI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Silinen_KayitlarRow
            Get
                Return CType(Me.Rows(index),Silinen_KayitlarRow)
            End Get
        End Property
        
        Public Event Silinen_KayitlarRowChanging As Silinen_KayitlarRowChangeEventHandler
        
        Public Event Silinen_KayitlarRowChanged As Silinen_KayitlarRowChangeEventHandler
        
        Public Event Silinen_KayitlarRowDeleting As Silinen_KayitlarRowChangeEventHandler
        
        Public Event Silinen_KayitlarRowDeleted As Silinen_KayitlarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSilinen_KayitlarRow(ByVal row As Silinen_KayitlarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSilinen_KayitlarRow(ByVal SIRA_NO As String, ByVal KAYIT_YERI As String, ByVal KITABIN_ADI As String, ByVal KITABIN_YAZARI As String, ByVal SILEN_KULLANICI As String, ByVal SILME_ZAMANI As String) As Silinen_KayitlarRow
            Dim rowSilinen_KayitlarRow As Silinen_KayitlarRow = CType(Me.NewRow,Silinen_KayitlarRow)
            Dim columnValuesArray() As Object = New Object() {SIRA_NO, KAYIT_YERI, KITABIN_ADI, KITABIN_YAZARI, SILEN_KULLANICI, SILME_ZAMANI}
            rowSilinen_KayitlarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSilinen_KayitlarRow)
            Return rowSilinen_KayitlarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySIRA_NO(ByVal SIRA_NO As String) As Silinen_KayitlarRow
            Return CType(Me.Rows.Find(New Object() {SIRA_NO}),Silinen_KayitlarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Silinen_KayitlarDataTable = CType(MyBase.Clone,Silinen_KayitlarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Silinen_KayitlarDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSIRA_NO = Me.Columns("SIRA_NO")
            Me.columnKAYIT_YERI = Me.Columns("KAYIT_YERI")
            Me.columnKITABIN_ADI = Me.Columns("KITABIN_ADI")
            Me.columnKITABIN_YAZARI = Me.Columns("KITABIN_YAZARI")
            Me.columnSILEN_KULLANICI = Me.Columns("SILEN_KULLANICI")
            Me.columnSILME_ZAMANI = Me.Columns("SILME_ZAMANI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSIRA_NO = New Global.System.Data.DataColumn("SIRA_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSIRA_NO)
            Me.columnKAYIT_YERI = New Global.System.Data.DataColumn("KAYIT_YERI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKAYIT_YERI)
            Me.columnKITABIN_ADI = New Global.System.Data.DataColumn("KITABIN_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKITABIN_ADI)
            Me.columnKITABIN_YAZARI = New Global.System.Data.DataColumn("KITABIN_YAZARI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKITABIN_YAZARI)
            Me.columnSILEN_KULLANICI = New Global.System.Data.DataColumn("SILEN_KULLANICI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSILEN_KULLANICI)
            Me.columnSILME_ZAMANI = New Global.System.Data.DataColumn("SILME_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSILME_ZAMANI)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSIRA_NO}, true))
            Me.columnSIRA_NO.AllowDBNull = false
            Me.columnSIRA_NO.Unique = true
            Me.columnSIRA_NO.MaxLength = 9
            Me.columnKAYIT_YERI.MaxLength = 15
            Me.columnKITABIN_ADI.MaxLength = 50
            Me.columnKITABIN_YAZARI.MaxLength = 40
            Me.columnSILEN_KULLANICI.MaxLength = 12
            Me.columnSILME_ZAMANI.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSilinen_KayitlarRow() As Silinen_KayitlarRow
            Return CType(Me.NewRow,Silinen_KayitlarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Silinen_KayitlarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Silinen_KayitlarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Silinen_KayitlarRowChanged(Me, New Silinen_KayitlarRowChangeEvent(CType(e.Row,Silinen_KayitlarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Silinen_KayitlarRowChanging(Me, New Silinen_KayitlarRowChangeEvent(CType(e.Row,Silinen_KayitlarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Silinen_KayitlarRowDeleted(Me, New Silinen_KayitlarRowChangeEvent(CType(e.Row,Silinen_KayitlarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Silinen_KayitlarRowDeleting(Me, New Silinen_KayitlarRowChangeEvent(CType(e.Row,Silinen_KayitlarRow), e.Action))
        End Sub
        
    End Class
    
End Class
