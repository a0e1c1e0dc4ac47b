Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Okunan_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnADI_SOYADI As Global.System.Data.DataColumn
        
        Private columnKITABIN_ADI As Global.System.Data.DataColumn
        
        Private columnKITABIN_YAZARI As Global.System.Data.DataColumn
        
        Private columnTURU As Global.System.Data.DataColumn
        
        Private columnS_SAYISI As Global.System.Data.DataColumn
        
        Private columnC_SAY As Global.System.Data.DataColumn
        
        Private columnDUSUNCELER As Global.System.Data.DataColumn
        
        Private columnBASLANGIC As Global.System.Data.DataColumn
        
        Private columnBITIS As Global.System.Data.DataColumn
        
        Private columnKAYDEDEN As Global.System.Data.DataColumn
        
        Private columnK_ZAMANI As Global.System.Data.DataColumn
        
        Private columnDEGISTIREN As Global.System.Data.DataColumn
        
        Private columnD_ZAMANI As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADI_SOYADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADI_SOYADI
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
        Public ReadOnly Property TURUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_SAYISIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_SAYISI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUSUNCELERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUSUNCELER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BASLANGICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASLANGIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BITISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBITIS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Okunan_KayitRow
            Get
                Return CType(Me.Rows(index),Okunan_KayitRow)
            End Get
        End Property
        
        Public Event Okunan_KayitRowChanging As Okunan_KayitRowChangeEventHandler
        
        Public Event Okunan_KayitRowChanged As Okunan_KayitRowChangeEventHandler
        
        Public Event Okunan_KayitRowDeleting As Okunan_KayitRowChangeEventHandler
        
        Public Event Okunan_KayitRowDeleted As Okunan_KayitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOkunan_KayitRow(ByVal row As Okunan_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOkunan_KayitRow( _
                    ByVal ID As Integer,  _
                    ByVal ADI_SOYADI As String,  _
                    ByVal KITABIN_ADI As String,  _
                    ByVal KITABIN_YAZARI As String,  _
                    ByVal TURU As String,  _
                    ByVal S_SAYISI As String,  _
                    ByVal C_SAY As String,  _
                    ByVal DUSUNCELER As String,  _
                    ByVal BASLANGIC As String,  _
                    ByVal BITIS As String,  _
                    ByVal KAYDEDEN As String,  _
                    ByVal K_ZAMANI As String,  _
                    ByVal DEGISTIREN As String,  _
                    ByVal D_ZAMANI As String) As Okunan_KayitRow
            Dim rowOkunan_KayitRow As Okunan_KayitRow = CType(Me.NewRow,Okunan_KayitRow)
            Dim columnValuesArray() As Object = New Object() {ID, ADI_SOYADI, KITABIN_ADI, KITABIN_YAZARI, TURU, S_SAYISI, C_SAY, DUSUNCELER, BASLANGIC, BITIS, KAYDEDEN, K_ZAMANI, DEGISTIREN, D_ZAMANI}
            rowOkunan_KayitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOkunan_KayitRow)
            Return rowOkunan_KayitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As Okunan_KayitRow
            Return CType(Me.Rows.Find(New Object() {ID}),Okunan_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Okunan_KayitDataTable = CType(MyBase.Clone,Okunan_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Okunan_KayitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnADI_SOYADI = MyBase.Columns("ADI_SOYADI")
            Me.columnKITABIN_ADI = MyBase.Columns("KITABIN_ADI")
            Me.columnKITABIN_YAZARI = MyBase.Columns("KITABIN_YAZARI")
            Me.columnTURU = MyBase.Columns("TURU")
            Me.columnS_SAYISI = MyBase.Columns("S_SAYISI")
            Me.columnC_SAY = MyBase.Columns("C_SAY")
            Me.columnDUSUNCELER = MyBase.Columns("DUSUNCELER")
            Me.columnBASLANGIC = MyBase.Columns("BASLANGIC")
            Me.columnBITIS = MyBase.Columns("BITIS")
            Me.columnKAYDEDEN = MyBase.Columns("KAYDEDEN")
            Me.columnK_ZAMANI = MyBase.Columns("K_ZAMANI")
            Me.columnDEGISTIREN = MyBase.Columns("DEGISTIREN")
            Me.columnD_ZAMANI = MyBase.Columns("D_ZAMANI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnADI_SOYADI = New Global.System.Data.DataColumn("ADI_SOYADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI_SOYADI)
            Me.columnKITABIN_ADI = New Global.System.Data.DataColumn("KITABIN_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKITABIN_ADI)
            Me.columnKITABIN_YAZARI = New Global.System.Data.DataColumn("KITABIN_YAZARI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKITABIN_YAZARI)
            Me.columnTURU = New Global.System.Data.DataColumn("TURU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURU)
            Me.columnS_SAYISI = New Global.System.Data.DataColumn("S_SAYISI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_SAYISI)
            Me.columnC_SAY = New Global.System.Data.DataColumn("C_SAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SAY)
            Me.columnDUSUNCELER = New Global.System.Data.DataColumn("DUSUNCELER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUSUNCELER)
            Me.columnBASLANGIC = New Global.System.Data.DataColumn("BASLANGIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASLANGIC)
            Me.columnBITIS = New Global.System.Data.DataColumn("BITIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBITIS)
            Me.columnKAYDEDEN = New Global.System.Data.DataColumn("KAYDEDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAYDEDEN)
            Me.columnK_ZAMANI = New Global.System.Data.DataColumn("K_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_ZAMANI)
            Me.columnDEGISTIREN = New Global.System.Data.DataColumn("DEGISTIREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEGISTIREN)
            Me.columnD_ZAMANI = New Global.System.Data.DataColumn("D_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ZAMANI)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnADI_SOYADI.MaxLength = 40
            Me.columnKITABIN_ADI.MaxLength = 50
            Me.columnKITABIN_YAZARI.MaxLength = 40
            Me.columnTURU.MaxLength = 15
            Me.columnS_SAYISI.MaxLength = 5
            Me.columnC_SAY.MaxLength = 6
            Me.columnDUSUNCELER.MaxLength = 250
            Me.columnBASLANGIC.MaxLength = 50
            Me.columnBITIS.MaxLength = 20
            Me.columnKAYDEDEN.MaxLength = 13
            Me.columnK_ZAMANI.MaxLength = 20
            Me.columnDEGISTIREN.MaxLength = 13
            Me.columnD_ZAMANI.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOkunan_KayitRow() As Okunan_KayitRow
            Return CType(Me.NewRow,Okunan_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Okunan_KayitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Okunan_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Okunan_KayitRowChanged(Me, New Okunan_KayitRowChangeEvent(CType(e.Row,Okunan_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Okunan_KayitRowChanging(Me, New Okunan_KayitRowChangeEvent(CType(e.Row,Okunan_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Okunan_KayitRowDeleted(Me, New Okunan_KayitRowChangeEvent(CType(e.Row,Okunan_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Okunan_KayitRowDeleting(Me, New Okunan_KayitRowChangeEvent(CType(e.Row,Okunan_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOkunan_KayitRow(ByVal row As Okunan_KayitRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "Okunan_KayitDataTable"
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
    Partial Public Class Oto_Bar_NoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnOTO_BAR_NO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Oto_Bar_No"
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
        Public ReadOnly Property OTO_BAR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTO_BAR_NO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Oto_Bar_NoRow
            Get
                Return CType(Me.Rows(index),Oto_Bar_NoRow)
            End Get
        End Property
        
        Public Event Oto_Bar_NoRowChanging As Oto_Bar_NoRowChangeEventHandler
        
        Public Event Oto_Bar_NoRowChanged As Oto_Bar_NoRowChangeEventHandler
        
        Public Event Oto_Bar_NoRowDeleting As Oto_Bar_NoRowChangeEventHandler
        
        Public Event Oto_Bar_NoRowDeleted As Oto_Bar_NoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOto_Bar_NoRow(ByVal row As Oto_Bar_NoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOto_Bar_NoRow(ByVal OTO_BAR_NO As String) As Oto_Bar_NoRow
            Dim rowOto_Bar_NoRow As Oto_Bar_NoRow = CType(Me.NewRow,Oto_Bar_NoRow)
            Dim columnValuesArray() As Object = New Object() {OTO_BAR_NO}
            rowOto_Bar_NoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOto_Bar_NoRow)
            Return rowOto_Bar_NoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByOTO_BAR_NO(ByVal OTO_BAR_NO As String) As Oto_Bar_NoRow
            Return CType(Me.Rows.Find(New Object() {OTO_BAR_NO}),Oto_Bar_NoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Oto_Bar_NoDataTable = CType(MyBase.Clone,Oto_Bar_NoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Oto_Bar_NoDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOTO_BAR_NO = MyBase.Columns("OTO_BAR_NO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOTO_BAR_NO = New Global.System.Data.DataColumn("OTO_BAR_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTO_BAR_NO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOTO_BAR_NO}, true))
            Me.columnOTO_BAR_NO.AllowDBNull = false
            Me.columnOTO_BAR_NO.Unique = true
            Me.columnOTO_BAR_NO.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewOto_Bar_NoRow() As Oto_Bar_NoRow
            Return CType(Me.NewRow,Oto_Bar_NoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Oto_Bar_NoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Oto_Bar_NoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Oto_Bar_NoRowChanged(Me, New Oto_Bar_NoRowChangeEvent(CType(e.Row,Oto_Bar_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Oto_Bar_NoRowChanging(Me, New Oto_Bar_NoRowChangeEvent(CType(e.Row,Oto_Bar_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Oto_Bar_NoRowDeleted(Me, New Oto_Bar_NoRowChangeEvent(CType(e.Row,Oto_Bar_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Oto_Bar_NoRowDeleting(Me, New Oto_Bar_NoRowChangeEvent(CType(e.Row,Oto_Bar_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveOto_Bar_NoRow(ByVal row As Oto_Bar_NoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
