Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tur_KayitDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tur_KayitRowDeleted(Me, New Tur_KayitRowChangeEvent(CType(e.Row,Tur_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tur_KayitRowDeleting(Me, New Tur_KayitRowChangeEvent(CType(e.Row,Tur_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTur_KayitRow(ByVal row As Tur_KayitRow)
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
            attribute2.FixedValue = "Tur_KayitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Uye_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnADI_SOYADI As Global.System.Data.DataColumn
        
        Private columnTEL_NO As Global.System.Data.DataColumn
        
        Private columnADRESI As Global.System.Data.DataColumn
        
        Private columnEPOSTA As Global.System.Data.DataColumn
        
        Private columnUYE_NO As Global.System.Data.DataColumn
        
        Private columnKAYDEDEN As Global.System.Data.DataColumn
        
        Private columnK_ZAMANI As Global.System.Data.DataColumn
        
        Private columnDEGISTIREN As Global.System.Data.DataColumn
        
        Private columnD_ZAMANI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Uye_Kayit"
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
        Public ReadOnly Property ADI_SOYADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADI_SOYADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEL_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EPOSTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEPOSTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UYE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUYE_NO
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Uye_KayitRow
            Get
                Return CType(Me.Rows(index),Uye_KayitRow)
            End Get
        End Property
        
        Public Event Uye_KayitRowChanging As Uye_KayitRowChangeEventHandler

        Public Event Uye_KayitRowChanged As Uye_KayitRowChangeEventHandler

        Public Event Uye_KayitRowDeleting As Uye_KayitRowChangeEventHandler

        Public Event Uye_KayitRowDeleted As Uye_KayitRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUye_KayitRow(ByVal row As Uye_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUye_KayitRow(ByVal ADI_SOYADI As String, ByVal TEL_NO As String, ByVal ADRESI As String, ByVal EPOSTA As String, ByVal UYE_NO As Integer, ByVal KAYDEDEN As String, ByVal K_ZAMANI As String, ByVal DEGISTIREN As String, ByVal D_ZAMANI As String) As Uye_KayitRow
            Dim rowUye_KayitRow As Uye_KayitRow = CType(Me.NewRow,Uye_KayitRow)
            Dim columnValuesArray() As Object = New Object() {ADI_SOYADI, TEL_NO, ADRESI, EPOSTA, UYE_NO, KAYDEDEN, K_ZAMANI, DEGISTIREN, D_ZAMANI}
            rowUye_KayitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUye_KayitRow)
            Return rowUye_KayitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByADI_SOYADI(ByVal ADI_SOYADI As String) As Uye_KayitRow
            Return CType(Me.Rows.Find(New Object() {ADI_SOYADI}),Uye_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Uye_KayitDataTable = CType(MyBase.Clone,Uye_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Uye_KayitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnADI_SOYADI = MyBase.Columns("ADI_SOYADI")
            Me.columnTEL_NO = MyBase.Columns("TEL_NO")
            Me.columnADRESI = MyBase.Columns("ADRESI")
            Me.columnEPOSTA = MyBase.Columns("EPOSTA")
            Me.columnUYE_NO = MyBase.Columns("UYE_NO")
            Me.columnKAYDEDEN = MyBase.Columns("KAYDEDEN")
            Me.columnK_ZAMANI = MyBase.Columns("K_ZAMANI")
            Me.columnDEGISTIREN = MyBase.Columns("DEGISTIREN")
            Me.columnD_ZAMANI = MyBase.Columns("D_ZAMANI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnADI_SOYADI = New Global.System.Data.DataColumn("ADI_SOYADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI_SOYADI)
            Me.columnTEL_NO = New Global.System.Data.DataColumn("TEL_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEL_NO)
            Me.columnADRESI = New Global.System.Data.DataColumn("ADRESI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESI)
            Me.columnEPOSTA = New Global.System.Data.DataColumn("EPOSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEPOSTA)
            Me.columnUYE_NO = New Global.System.Data.DataColumn("UYE_NO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUYE_NO)
            Me.columnKAYDEDEN = New Global.System.Data.DataColumn("KAYDEDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAYDEDEN)
            Me.columnK_ZAMANI = New Global.System.Data.DataColumn("K_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_ZAMANI)
            Me.columnDEGISTIREN = New Global.System.Data.DataColumn("DEGISTIREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEGISTIREN)
            Me.columnD_ZAMANI = New Global.System.Data.DataColumn("D_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ZAMANI)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnADI_SOYADI}, true))
            Me.columnADI_SOYADI.AllowDBNull = false
            Me.columnADI_SOYADI.Unique = true
            Me.columnADI_SOYADI.MaxLength = 30
            Me.columnTEL_NO.MaxLength = 20
            Me.columnADRESI.MaxLength = 90
            Me.columnEPOSTA.MaxLength = 50
            Me.columnKAYDEDEN.MaxLength = 20
            Me.columnK_ZAMANI.MaxLength = 20
            Me.columnDEGISTIREN.MaxLength = 20
            Me.columnD_ZAMANI.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUye_KayitRow() As Uye_KayitRow
            Return CType(Me.NewRow,Uye_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Uye_KayitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Uye_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Uye_KayitRowChanged(Me, New Uye_KayitRowChangeEvent(CType(e.Row,Uye_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Uye_KayitRowChanging(Me, New Uye_KayitRowChangeEvent(CType(e.Row,Uye_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Uye_KayitRowDeleted(Me, New Uye_KayitRowChangeEvent(CType(e.Row,Uye_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Uye_KayitRowDeleting(Me, New Uye_KayitRowChangeEvent(CType(e.Row,Uye_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUye_KayitRow(ByVal row As Uye_KayitRow)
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
            attribute2.FixedValue = "Uye_KayitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Edinim_KayitRow
        Inherits Global.System.Data.DataRow
        
        Private tableEdinim_Kayit As Edinim_KayitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEdinim_Kayit = CType(Me.Table,Edinim_KayitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDINIM() As String
            Get
                Return CType(Me(Me.tableEdinim_Kayit.EDINIMColumn),String)
            End Get
            Set
                Me(Me.tableEdinim_Kayit.EDINIMColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Emanet_KayitRow
        Inherits Global.System.Data.DataRow
        
        Private tableEmanet_Kayit As Emanet_KayitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmanet_Kayit = CType(Me.Table,Emanet_KayitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableEmanet_Kayit.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEmanet_Kayit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMANET() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.EMANETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMANET' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.EMANETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADI_SOYADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.ADI_SOYADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADI_SOYADI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.ADI_SOYADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARKOD_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.BARKOD_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARKOD_NO' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.BARKOD_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.KITABIN_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_ADI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.KITABIN_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_YAZARI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.KITABIN_YAZARIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_YAZARI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.KITABIN_YAZARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEVIRI_SADELESTIRME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.CEVIRI_SADELESTIRMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEVIRI_SADELESTIRME' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.CEVIRI_SADELESTIRMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TURU() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.TURUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURU' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.TURUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDINIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.EDINIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDINIM' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.EDINIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YAYINEVI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.YAYINEVIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YAYINEVI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.YAYINEVIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_YILI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.B_YILIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B_YILI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.B_YILIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_SAYISI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.B_SAYISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B_SAYISI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.B_SAYISIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
