Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Silinen_KayitlarDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSilinen_KayitlarRow(ByVal row As Silinen_KayitlarRow)
            Me.Rows.Remove(row)
        End Sub
        
        '''<summary>
        '''Gets the typed DataTable's schema.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataDataSet = New DataDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Silinen_KayitlarDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Talep_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKITABIN_ADI As Global.System.Data.DataColumn
        
        Private columnKITABIN_YAZARI As Global.System.Data.DataColumn
        
        Private columnYAYINEVI As Global.System.Data.DataColumn
        
        Private columnFIYAT As Global.System.Data.DataColumn
        
        Private columnAYLAR As Global.System.Data.DataColumn
        
        Private columnYILLAR As Global.System.Data.DataColumn
        
        Private columnKAYDEDEN As Global.System.Data.DataColumn
        
        Private columnK_ZAMANI As Global.System.Data.DataColumn
        
        Private columnDEGISTIREN As Global.System.Data.DataColumn
        
        Private columnD_ZAMANI As Global.System.Data.DataColumn
        
        Private columnTALEP_KARSILANDI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Talep_Kayit"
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
        Public ReadOnly Property YAYINEVIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYAYINEVI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIYATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIYAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AYLARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAYLAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YILLARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYILLAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KAYDEDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKAYDEDEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_ZAMANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_ZAMANI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEGISTIRENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEGISTIREN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ZAMANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ZAMANI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TALEP_KARSILANDIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTALEP_KARSILANDI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Talep_KayitRow
            Get
                Return CType(Me.Rows(index),Talep_KayitRow)
            End Get
        End Property
        
        Public Event Talep_KayitRowChanging As Talep_KayitRowChangeEventHandler
        
        Public Event Talep_KayitRowChanged As Talep_KayitRowChangeEventHandler
        
        Public Event Talep_KayitRowDeleting As Talep_KayitRowChangeEventHandler
        
        Public Event Talep_KayitRowDeleted As Talep_KayitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTalep_KayitRow(ByVal row As Talep_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTalep_KayitRow(ByVal KITABIN_ADI As String, ByVal KITABIN_YAZARI As String, ByVal YAYINEVI As String, ByVal FIYAT As String, ByVal AYLAR As String, ByVal YILLAR As String, ByVal KAYDEDEN As String, ByVal K_ZAMANI As String, ByVal DEGISTIREN As String, ByVal D_ZAMANI As String, ByVal TALEP_KARSILANDI As String) As Talep_KayitRow
            Dim rowTalep_KayitRow As Talep_KayitRow = CType(Me.NewRow,Talep_KayitRow)
            Dim columnValuesArray() As Object = New Object() {KITABIN_ADI, KITABIN_YAZARI, YAYINEVI, FIYAT, AYLAR, YILLAR, KAYDEDEN, K_ZAMANI, DEGISTIREN, D_ZAMANI, TALEP_KARSILANDI}
            rowTalep_KayitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTalep_KayitRow)
            Return rowTalep_KayitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKITABIN_ADI(ByVal KITABIN_ADI As String) As Talep_KayitRow
            Return CType(Me.Rows.Find(New Object() {KITABIN_ADI}),Talep_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Talep_KayitDataTable = CType(MyBase.Clone,Talep_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Talep_KayitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKITABIN_ADI = MyBase.Columns("KITABIN_ADI")
            Me.columnKITABIN_YAZARI = MyBase.Columns("KITABIN_YAZARI")
            Me.columnYAYINEVI = MyBase.Columns("YAYINEVI")
            Me.columnFIYAT = MyBase.Columns("FIYAT")
            Me.columnAYLAR = MyBase.Columns("AYLAR")
            Me.columnYILLAR = MyBase.Columns("YILLAR")
            Me.columnKAYDEDEN = MyBase.Columns("KAYDEDEN")
            Me.columnK_ZAMANI = MyBase.Columns("K_ZAMANI")
            Me.columnDEGISTIREN = MyBase.Columns("DEGISTIREN")
            Me.columnD_ZAMANI = MyBase.Columns("D_ZAMANI")
            Me.columnTALEP_KARSILANDI = MyBase.Columns("TALEP_KARSILANDI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKITABIN_ADI = New Global.System.Data.DataColumn("KITABIN_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKITABIN_ADI)
            Me.columnKITABIN_YAZARI = New Global.System.Data.DataColumn("KITABIN_YAZARI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKITABIN_YAZARI)
            Me.columnYAYINEVI = New Global.System.Data.DataColumn("YAYINEVI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYAYINEVI)
            Me.columnFIYAT = New Global.System.Data.DataColumn("FIYAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIYAT)
            Me.columnAYLAR = New Global.System.Data.DataColumn("AYLAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAYLAR)
            Me.columnYILLAR = New Global.System.Data.DataColumn("YILLAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYILLAR)
            Me.columnKAYDEDEN = New Global.System.Data.DataColumn("KAYDEDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAYDEDEN)
            Me.columnK_ZAMANI = New Global.System.Data.DataColumn("K_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_ZAMANI)
            Me.columnDEGISTIREN = New Global.System.Data.DataColumn("DEGISTIREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEGISTIREN)
            Me.columnD_ZAMANI = New Global.System.Data.DataColumn("D_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ZAMANI)
            Me.columnTALEP_KARSILANDI = New Global.System.Data.DataColumn("TALEP_KARSILANDI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTALEP_KARSILANDI)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKITABIN_ADI}, true))
            Me.columnKITABIN_ADI.AllowDBNull = false
            Me.columnKITABIN_ADI.Unique = true
            Me.columnKITABIN_ADI.MaxLength = 50
            Me.columnKITABIN_YAZARI.MaxLength = 40
            Me.columnYAYINEVI.MaxLength = 30
            Me.columnFIYAT.MaxLength = 15
            Me.columnAYLAR.MaxLength = 10
            Me.columnYILLAR.MaxLength = 4
            Me.columnKAYDEDEN.MaxLength = 20
            Me.columnK_ZAMANI.MaxLength = 20
            Me.columnDEGISTIREN.MaxLength = 20
            Me.columnD_ZAMANI.MaxLength = 20
            Me.columnTALEP_KARSILANDI.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTalep_KayitRow() As Talep_KayitRow
            Return CType(Me.NewRow,Talep_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Talep_KayitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Talep_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Talep_KayitRowChangedEvent) Is Nothing) Then
                RaiseEvent Talep_KayitRowChanged(Me, New Talep_KayitRowChangeEvent(CType(e.Row,Talep_KayitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Talep_KayitRowChangingEvent) Is Nothing) Then
                RaiseEvent Talep_KayitRowChanging(Me, New Talep_KayitRowChangeEvent(CType(e.Row,Talep_KayitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Talep_KayitRowDeletedEvent) Is Nothing) Then
                RaiseEvent Talep_KayitRowDeleted(Me, New Talep_KayitRowChangeEvent(CType(e.Row,Talep_KayitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Talep_KayitRowDeletingEvent) Is Nothing) Then
                RaiseEvent Talep_KayitRowDeleting(Me, New Talep_KayitRowChangeEvent(CType(e.Row,Talep_KayitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTalep_KayitRow(ByVal row As Talep_KayitRow)
            Me.Rows.Remove(row)
        End Sub
        
        '''<summary>
        '''Gets the typed DataTable's schema.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataDataSet = New DataDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Talep_KayitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Tur_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnTURU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tur_Kayit"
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
        Public ReadOnly Property TURUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURU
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tur_KayitRow
            Get
                Return CType(Me.Rows(index),Tur_KayitRow)
            End Get
        End Property
        
        Public Event Tur_KayitRowChanging As Tur_KayitRowChangeEventHandler
        
        Public Event Tur_KayitRowChanged As Tur_KayitRowChangeEventHandler
        
        Public Event Tur_KayitRowDeleting As Tur_KayitRowChangeEventHandler
        
        Public Event Tur_KayitRowDeleted As Tur_KayitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTur_KayitRow(ByVal row As Tur_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTur_KayitRow(ByVal TURU As String) As Tur_KayitRow
            Dim rowTur_KayitRow As Tur_KayitRow = CType(Me.NewRow,Tur_KayitRow)
            Dim columnValuesArray() As Object = New Object() {TURU}
            rowTur_KayitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTur_KayitRow)
            Return rowTur_KayitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTURU(ByVal TURU As String) As Tur_KayitRow
            Return CType(Me.Rows.Find(New Object() {TURU}),Tur_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tur_KayitDataTable = CType(MyBase.Clone,Tur_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tur_KayitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTURU = MyBase.Columns("TURU")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTURU = New Global.System.Data.DataColumn("TURU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURU)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTURU}, true))
            Me.columnTURU.AllowDBNull = false
            Me.columnTURU.Unique = true
            Me.columnTURU.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTur_KayitRow() As Tur_KayitRow
            Return CType(Me.NewRow,Tur_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tur_KayitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tur_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tur_KayitRowChangedEvent) Is Nothing) Then
                RaiseEvent Tur_KayitRowChanged(Me, New Tur_KayitRowChangeEvent(CType(e.Row,Tur_KayitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tur_KayitRowChangingEvent) Is Nothing) Then
                RaiseEvent Tur_KayitRowChanging(Me, New Tur_KayitRowChangeEvent(CType(e.Row,Tur_KayitRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
