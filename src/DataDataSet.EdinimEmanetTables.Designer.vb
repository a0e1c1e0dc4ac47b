Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Edinim_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Edinim_KayitDataTable = CType(MyBase.Clone,Edinim_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Edinim_KayitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEDINIM = MyBase.Columns("EDINIM")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEDINIM = New Global.System.Data.DataColumn("EDINIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDINIM)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEDINIM}, true))
            Me.columnEDINIM.AllowDBNull = false
            Me.columnEDINIM.Unique = true
            Me.columnEDINIM.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEdinim_KayitRow() As Edinim_KayitRow
            Return CType(Me.NewRow,Edinim_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Edinim_KayitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Edinim_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Edinim_KayitRowChanged(Me, New Edinim_KayitRowChangeEvent(CType(e.Row,Edinim_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Edinim_KayitRowChanging(Me, New Edinim_KayitRowChangeEvent(CType(e.Row,Edinim_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Edinim_KayitRowDeleted(Me, New Edinim_KayitRowChangeEvent(CType(e.Row,Edinim_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Edinim_KayitRowDeleting(Me, New Edinim_KayitRowChangeEvent(CType(e.Row,Edinim_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEdinim_KayitRow(ByVal row As Edinim_KayitRow)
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
            attribute2.FixedValue = "Edinim_KayitDataTable"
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
    Partial Public Class Emanet_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEMANET As Global.System.Data.DataColumn
        
        Private columnADI_SOYADI As Global.System.Data.DataColumn
        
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
        
        Private columnBASKI_YERI As Global.System.Data.DataColumn
        
        Private columnILK_TARIH As Global.System.Data.DataColumn
        
        Private columnSON_TARIH As Global.System.Data.DataColumn
        
        Private columnACIKLAMALAR As Global.System.Data.DataColumn
        
        Private columnSONUC As Global.System.Data.DataColumn
        
        Private columnKAYDEDEN As Global.System.Data.DataColumn
        
        Private columnK_ZAMANI As Global.System.Data.DataColumn
        
        Private columnDEGISTIREN As Global.System.Data.DataColumn
        
        Private columnD_ZAMANI As Global.System.Data.DataColumn
        
        Private columnKLKNO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Emanet_Kayit"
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
        Public ReadOnly Property EMANETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMANET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADI_SOYADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADI_SOYADI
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
        Public ReadOnly Property BASKI_YERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASKI_YERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ILK_TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnILK_TARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SON_TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSON_TARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACIKLAMALARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACIKLAMALAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SONUCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSONUC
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
        Public ReadOnly Property KLKNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKLKNO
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Emanet_KayitRow
            Get
                Return CType(Me.Rows(index),Emanet_KayitRow)
            End Get
        End Property
        
        Public Event Emanet_KayitRowChanging As Emanet_KayitRowChangeEventHandler
        
        Public Event Emanet_KayitRowChanged As Emanet_KayitRowChangeEventHandler
        
        Public Event Emanet_KayitRowDeleting As Emanet_KayitRowChangeEventHandler
        
        Public Event Emanet_KayitRowDeleted As Emanet_KayitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEmanet_KayitRow(ByVal row As Emanet_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEmanet_KayitRow( _
                    ByVal ID As Integer,  _
                    ByVal EMANET As String,  _
                    ByVal ADI_SOYADI As String,  _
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
                    ByVal BASKI_YERI As String,  _
                    ByVal ILK_TARIH As Date,  _
                    ByVal SON_TARIH As Date,  _
                    ByVal ACIKLAMALAR As String,  _
                    ByVal SONUC As String,  _
                    ByVal KAYDEDEN As String,  _
                    ByVal K_ZAMANI As String,  _
                    ByVal DEGISTIREN As String,  _
                    ByVal D_ZAMANI As String,  _
                    ByVal KLKNO As String) As Emanet_KayitRow
            Dim rowEmanet_KayitRow As Emanet_KayitRow = CType(Me.NewRow,Emanet_KayitRow)
            Dim columnValuesArray() As Object = New Object() {ID, EMANET, ADI_SOYADI, BARKOD_NO, KITABIN_ADI, KITABIN_YAZARI, CEVIRI_SADELESTIRME, TURU, EDINIM, YAYINEVI, B_YILI, B_SAYISI, C_SAYISI, S_SAYISI, BASKI_YERI, ILK_TARIH, SON_TARIH, ACIKLAMALAR, SONUC, KAYDEDEN, K_ZAMANI, DEGISTIREN, D_ZAMANI, KLKNO}
            rowEmanet_KayitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmanet_KayitRow)
            Return rowEmanet_KayitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As Emanet_KayitRow
            Return CType(Me.Rows.Find(New Object() {ID}),Emanet_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Emanet_KayitDataTable = CType(MyBase.Clone,Emanet_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Emanet_KayitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEMANET = MyBase.Columns("EMANET")
            Me.columnADI_SOYADI = MyBase.Columns("ADI_SOYADI")
            Me.columnBARKOD_NO = MyBase.Columns("BARKOD_NO")
            Me.columnKITABIN_ADI = MyBase.Columns("KITABIN_ADI")
            Me.columnKITABIN_YAZARI = MyBase.Columns("KITABIN_YAZARI")
            Me.columnCEVIRI_SADELESTIRME = MyBase.Columns("CEVIRI_SADELESTIRME")
            Me.columnTURU = MyBase.Columns("TURU")
            Me.columnEDINIM = MyBase.Columns("EDINIM")
            Me.columnYAYINEVI = MyBase.Columns("YAYINEVI")
            Me.columnB_YILI = MyBase.Columns("B_YILI")
            Me.columnB_SAYISI = MyBase.Columns("B_SAYISI")
            Me.columnC_SAYISI = MyBase.Columns("C_SAYISI")
            Me.columnS_SAYISI = MyBase.Columns("S_SAYISI")
            Me.columnBASKI_YERI = MyBase.Columns("BASKI_YERI")
            Me.columnILK_TARIH = MyBase.Columns("ILK_TARIH")
            Me.columnSON_TARIH = MyBase.Columns("SON_TARIH")
            Me.columnACIKLAMALAR = MyBase.Columns("ACIKLAMALAR")
            Me.columnSONUC = MyBase.Columns("SONUC")
            Me.columnKAYDEDEN = MyBase.Columns("KAYDEDEN")
            Me.columnK_ZAMANI = MyBase.Columns("K_ZAMANI")
            Me.columnDEGISTIREN = MyBase.Columns("DEGISTIREN")
            Me.columnD_ZAMANI = MyBase.Columns("D_ZAMANI")
            Me.columnKLKNO = MyBase.Columns("KLKNO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEMANET = New Global.System.Data.DataColumn("EMANET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMANET)
            Me.columnADI_SOYADI = New Global.System.Data.DataColumn("ADI_SOYADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI_SOYADI)
            Me.columnBARKOD_NO = New Global.System.Data.DataColumn("BARKOD_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBARKOD_NO)
            Me.columnKITABIN_ADI = New Global.System.Data.DataColumn("KITABIN_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKITABIN_ADI)
            Me.columnKITABIN_YAZARI = New Global.System.Data.DataColumn("KITABIN_YAZARI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKITABIN_YAZARI)
            Me.columnCEVIRI_SADELESTIRME = New Global.System.Data.DataColumn("CEVIRI_SADELESTIRME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEVIRI_SADELESTIRME)
            Me.columnTURU = New Global.System.Data.DataColumn("TURU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTURU)
            Me.columnEDINIM = New Global.System.Data.DataColumn("EDINIM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDINIM)
            Me.columnYAYINEVI = New Global.System.Data.DataColumn("YAYINEVI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYAYINEVI)
            Me.columnB_YILI = New Global.System.Data.DataColumn("B_YILI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_YILI)
            Me.columnB_SAYISI = New Global.System.Data.DataColumn("B_SAYISI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_SAYISI)
            Me.columnC_SAYISI = New Global.System.Data.DataColumn("C_SAYISI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_SAYISI)
            Me.columnS_SAYISI = New Global.System.Data.DataColumn("S_SAYISI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_SAYISI)
            Me.columnBASKI_YERI = New Global.System.Data.DataColumn("BASKI_YERI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASKI_YERI)
            Me.columnILK_TARIH = New Global.System.Data.DataColumn("ILK_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnILK_TARIH)
            Me.columnSON_TARIH = New Global.System.Data.DataColumn("SON_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSON_TARIH)
            Me.columnACIKLAMALAR = New Global.System.Data.DataColumn("ACIKLAMALAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACIKLAMALAR)
            Me.columnSONUC = New Global.System.Data.DataColumn("SONUC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSONUC)
            Me.columnKAYDEDEN = New Global.System.Data.DataColumn("KAYDEDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAYDEDEN)
            Me.columnK_ZAMANI = New Global.System.Data.DataColumn("K_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_ZAMANI)
            Me.columnDEGISTIREN = New Global.System.Data.DataColumn("DEGISTIREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEGISTIREN)
            Me.columnD_ZAMANI = New Global.System.Data.DataColumn("D_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ZAMANI)
            Me.columnKLKNO = New Global.System.Data.DataColumn("KLKNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKLKNO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnEMANET.MaxLength = 6
            Me.columnADI_SOYADI.MaxLength = 30
            Me.columnBARKOD_NO.MaxLength = 13
            Me.columnKITABIN_ADI.MaxLength = 40
            Me.columnKITABIN_YAZARI.MaxLength = 30
            Me.columnCEVIRI_SADELESTIRME.MaxLength = 30
            Me.columnTURU.MaxLength = 20
            Me.columnEDINIM.MaxLength = 255
            Me.columnYAYINEVI.MaxLength = 30
            Me.columnB_YILI.MaxLength = 4
            Me.columnB_SAYISI.MaxLength = 4
            Me.columnC_SAYISI.MaxLength = 5
            Me.columnS_SAYISI.MaxLength = 5
            Me.columnBASKI_YERI.MaxLength = 14
            Me.columnACIKLAMALAR.MaxLength = 250
            Me.columnSONUC.MaxLength = 255
            Me.columnKAYDEDEN.MaxLength = 20
            Me.columnK_ZAMANI.MaxLength = 20
            Me.columnDEGISTIREN.MaxLength = 20
            Me.columnD_ZAMANI.MaxLength = 20
            Me.columnKLKNO.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEmanet_KayitRow() As Emanet_KayitRow
            Return CType(Me.NewRow,Emanet_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Emanet_KayitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Emanet_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Emanet_KayitRowChanged(Me, New Emanet_KayitRowChangeEvent(CType(e.Row,Emanet_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Emanet_KayitRowChanging(Me, New Emanet_KayitRowChangeEvent(CType(e.Row,Emanet_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Emanet_KayitRowDeleted(Me, New Emanet_KayitRowChangeEvent(CType(e.Row,Emanet_KayitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Emanet_KayitRowDeleting(Me, New Emanet_KayitRowChangeEvent(CType(e.Row,Emanet_KayitRow), e.Action))
        End Sub
        
    End Class
    
End Class
