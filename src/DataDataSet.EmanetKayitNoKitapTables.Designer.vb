Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Emanet_KayitDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEmanet_KayitRow(ByVal row As Emanet_KayitRow)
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
            attribute2.FixedValue = "Emanet_KayitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class Kayit_NoDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKITAP_NO As Global.System.Data.DataColumn
        
        Private columnEMANET_NO As Global.System.Data.DataColumn
        
        Private columnOKUNAN_NO As Global.System.Data.DataColumn
        
        Private columnUYE_NO As Global.System.Data.DataColumn
        
        Private columnSILINEN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kayit_No"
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
        Public ReadOnly Property KITAP_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKITAP_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMANET_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMANET_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OKUNAN_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOKUNAN_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UYE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUYE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SILINENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSILINEN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kayit_NoRow
            Get
                Return CType(Me.Rows(index),Kayit_NoRow)
            End Get
        End Property
        
        Public Event Kayit_NoRowChanging As Kayit_NoRowChangeEventHandler
        
        Public Event Kayit_NoRowChanged As Kayit_NoRowChangeEventHandler
        
        Public Event Kayit_NoRowDeleting As Kayit_NoRowChangeEventHandler
        
        Public Event Kayit_NoRowDeleted As Kayit_NoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKayit_NoRow(ByVal row As Kayit_NoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKayit_NoRow(ByVal KITAP_NO As String, ByVal EMANET_NO As String, ByVal OKUNAN_NO As String, ByVal UYE_NO As String, ByVal SILINEN As String) As Kayit_NoRow
            Dim rowKayit_NoRow As Kayit_NoRow = CType(Me.NewRow,Kayit_NoRow)
            Dim columnValuesArray() As Object = New Object() {KITAP_NO, EMANET_NO, OKUNAN_NO, UYE_NO, SILINEN}
            rowKayit_NoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKayit_NoRow)
            Return rowKayit_NoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKITAP_NO(ByVal KITAP_NO As String) As Kayit_NoRow
            Return CType(Me.Rows.Find(New Object() {KITAP_NO}),Kayit_NoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Kayit_NoDataTable = CType(MyBase.Clone,Kayit_NoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Kayit_NoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKITAP_NO = MyBase.Columns("KITAP_NO")
            Me.columnEMANET_NO = MyBase.Columns("EMANET_NO")
            Me.columnOKUNAN_NO = MyBase.Columns("OKUNAN_NO")
            Me.columnUYE_NO = MyBase.Columns("UYE_NO")
            Me.columnSILINEN = MyBase.Columns("SILINEN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKITAP_NO = New Global.System.Data.DataColumn("KITAP_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKITAP_NO)
            Me.columnEMANET_NO = New Global.System.Data.DataColumn("EMANET_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMANET_NO)
            Me.columnOKUNAN_NO = New Global.System.Data.DataColumn("OKUNAN_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOKUNAN_NO)
            Me.columnUYE_NO = New Global.System.Data.DataColumn("UYE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUYE_NO)
            Me.columnSILINEN = New Global.System.Data.DataColumn("SILINEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSILINEN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKITAP_NO}, true))
            Me.columnKITAP_NO.AllowDBNull = false
            Me.columnKITAP_NO.Unique = true
            Me.columnKITAP_NO.MaxLength = 10
            Me.columnEMANET_NO.MaxLength = 10
            Me.columnOKUNAN_NO.MaxLength = 10
            Me.columnUYE_NO.MaxLength = 10
            Me.columnSILINEN.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKayit_NoRow() As Kayit_NoRow
            Return CType(Me.NewRow,Kayit_NoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Kayit_NoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kayit_NoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Kayit_NoRowChanged(Me, New Kayit_NoRowChangeEvent(CType(e.Row,Kayit_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Kayit_NoRowChanging(Me, New Kayit_NoRowChangeEvent(CType(e.Row,Kayit_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Kayit_NoRowDeleted(Me, New Kayit_NoRowChangeEvent(CType(e.Row,Kayit_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Kayit_NoRowDeleting(Me, New Kayit_NoRowChangeEvent(CType(e.Row,Kayit_NoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKayit_NoRow(ByVal row As Kayit_NoRow)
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
            attribute2.FixedValue = "Kayit_NoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Kitap_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnBARKOD_NO As Global.System.Data.DataColumn
        
        Private columnKITABIN_ADI As Global.System.Data.DataColumn
        
        Private columnKITABIN_YAZARI As Global.System.Data.DataColumn
        
        Private columnCEVIRI_SADELESTIRME As Global.System.Data.DataColumn
        
        Private columnTURU As Global.System.Data.DataColumn
        
        Private columnEDINIM As Global.System.Data.DataColumn
        
        Private columnYAYINEVI As Global.System.Data.DataColumn
        
        Private columnB_YILI As Global.System.Data.DataColumn
        
        Private columnB_SAYISI As Global.System.Data.DataColumn
        
        Private columnC_SAYISI As Global.System.Data.DataColumn
        
        Private columnS_SAYISI As Global.System.Data.DataColumn
        
        Private columnB_YERI As Global.System.Data.DataColumn
        
        Private columnACIKLAMALAR As Global.System.Data.DataColumn
        
        Private columnKAYDEDEN As Global.System.Data.DataColumn
        
        Private columnK_ZAMANI As Global.System.Data.DataColumn
        
        Private columnDEGISTIREN As Global.System.Data.DataColumn
        
        Private columnD_ZAMANI As Global.System.Data.DataColumn
        
        Private columnEMANET As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kitap_Kayit"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BARKOD_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBARKOD_NO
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
        Public ReadOnly Property CEVIRI_SADELESTIRMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEVIRI_SADELESTIRME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TURUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTURU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EDINIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDINIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YAYINEVIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYAYINEVI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B_YILIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB_YILI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B_SAYISIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB_SAYISI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_SAYISIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_SAYISI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_SAYISIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_SAYISI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property B_YERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnB_YERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACIKLAMALARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACIKLAMALAR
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
        Public ReadOnly Property EMANETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMANET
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kitap_KayitRow
            Get
                Return CType(Me.Rows(index),Kitap_KayitRow)
            End Get
        End Property
        
        Public Event Kitap_KayitRowChanging As Kitap_KayitRowChangeEventHandler
        
        Public Event Kitap_KayitRowChanged As Kitap_KayitRowChangeEventHandler
        
        Public Event Kitap_KayitRowDeleting As Kitap_KayitRowChangeEventHandler
        
        Public Event Kitap_KayitRowDeleted As Kitap_KayitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKitap_KayitRow(ByVal row As Kitap_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKitap_KayitRow( _
                    ByVal ID As Integer,  _
                    ByVal BARKOD_NO As String,  _
                    ByVal KITABIN_ADI As String,  _
                    ByVal KITABIN_YAZARI As String,  _
                    ByVal CEVIRI_SADELESTIRME As String,  _
                    ByVal TURU As String,  _
                    ByVal EDINIM As String,  _
                    ByVal YAYINEVI As String,  _
                    ByVal B_YILI As String,  _
                    ByVal B_SAYISI As String,  _
                    ByVal C_SAYISI As String,  _
                    ByVal S_SAYISI As String,  _
                    ByVal B_YERI As String,  _
                    ByVal ACIKLAMALAR As String,  _
                    ByVal KAYDEDEN As String,  _
                    ByVal K_ZAMANI As String,  _
                    ByVal DEGISTIREN As String,  _
                    ByVal D_ZAMANI As String,  _
                    ByVal EMANET As String) As Kitap_KayitRow
            Dim rowKitap_KayitRow As Kitap_KayitRow = CType(Me.NewRow,Kitap_KayitRow)
            Dim columnValuesArray() As Object = New Object() {ID, BARKOD_NO, KITABIN_ADI, KITABIN_YAZARI, CEVIRI_SADELESTIRME, TURU, EDINIM, YAYINEVI, B_YILI, B_SAYISI, C_SAYISI, S_SAYISI, B_YERI, ACIKLAMALAR, KAYDEDEN, K_ZAMANI, DEGISTIREN, D_ZAMANI, EMANET}
            rowKitap_KayitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKitap_KayitRow)
            Return rowKitap_KayitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As Kitap_KayitRow
            Return CType(Me.Rows.Find(New Object() {ID}),Kitap_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Kitap_KayitDataTable = CType(MyBase.Clone,Kitap_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Kitap_KayitDataTable()
        End Function
        
    End Class
    
End Class
