' DataDataSet is a typed DataSet whose nested table classes give named, typed access to the book,
' user and read-record tables. A table builds its columns in InitClass, which the public
' constructor calls between BeginInit and EndInit. InitVars does not create columns: it looks up
' columns that already exist by name and binds them to the private fields, which is needed after
' deserialization or Clone. Typed rows come from the base NewRow through the NewRowFromBuilder
' override, and the base row events are raised again as typed events. GetTypedTableSchema gives
' XML serialization a schema for a table by adding the whole DataDataSet schema to the caller's
' schema set.
Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Kitap_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Binds each column field to the column of the same name already in Columns, for use when
        ''' the base class created the columns through deserialization or Clone; a name missing from
        ''' Columns leaves its field Nothing, and the matching property then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each name here must match the one used in InitClass exactly, or the field will not
            ' bind.
            Me.columnID = MyBase.Columns("ID")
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
            Me.columnB_YERI = MyBase.Columns("B_YERI")
            Me.columnACIKLAMALAR = MyBase.Columns("ACIKLAMALAR")
            Me.columnKAYDEDEN = MyBase.Columns("KAYDEDEN")
            Me.columnK_ZAMANI = MyBase.Columns("K_ZAMANI")
            Me.columnDEGISTIREN = MyBase.Columns("DEGISTIREN")
            Me.columnD_ZAMANI = MyBase.Columns("D_ZAMANI")
            Me.columnEMANET = MyBase.Columns("EMANET")
        End Sub
        
        ''' <summary>
        ''' Creates the 19 columns in the order that defines ItemArray positions, so ID is index 0
        ''' and EMANET is index 18; only ID is Integer and every other column, including the year
        ''' and time columns, holds String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Unlike ID in Kullanici_KayitDataTable, this ID has no AutoIncrement, so whoever adds
            ' a row must supply a unique value.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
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
            Me.columnB_YERI = New Global.System.Data.DataColumn("B_YERI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_YERI)
            Me.columnACIKLAMALAR = New Global.System.Data.DataColumn("ACIKLAMALAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACIKLAMALAR)
            Me.columnKAYDEDEN = New Global.System.Data.DataColumn("KAYDEDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAYDEDEN)
            Me.columnK_ZAMANI = New Global.System.Data.DataColumn("K_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_ZAMANI)
            Me.columnDEGISTIREN = New Global.System.Data.DataColumn("DEGISTIREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEGISTIREN)
            Me.columnD_ZAMANI = New Global.System.Data.DataColumn("D_ZAMANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ZAMANI)
            Me.columnEMANET = New Global.System.Data.DataColumn("EMANET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMANET)
            ' The last argument, True, makes ID the table's primary key, which is what Rows.Find
            ' searches; adding a second row with ID 5 fails on this constraint.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Together with the primary-key constraint, a row cannot be added with ID left null.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' MaxLength is checked on assignment, so storing a 14-character barcode raises an
            ' exception instead of cutting the value short.
            Me.columnBARKOD_NO.MaxLength = 13
            Me.columnKITABIN_ADI.MaxLength = 50
            Me.columnKITABIN_YAZARI.MaxLength = 40
            Me.columnCEVIRI_SADELESTIRME.MaxLength = 40
            Me.columnTURU.MaxLength = 20
            Me.columnEDINIM.MaxLength = 10
            Me.columnYAYINEVI.MaxLength = 30
            ' B_YILI and B_SAYISI hold at most 4 characters, so a year such as "2015" just fits.
            Me.columnB_YILI.MaxLength = 4
            Me.columnB_SAYISI.MaxLength = 4
            Me.columnC_SAYISI.MaxLength = 5
            Me.columnS_SAYISI.MaxLength = 5
            Me.columnB_YERI.MaxLength = 13
            ' ACIKLAMALAR allows up to 255 characters, the widest column in this table.
            Me.columnACIKLAMALAR.MaxLength = 255
            Me.columnKAYDEDEN.MaxLength = 20
            Me.columnK_ZAMANI.MaxLength = 20
            Me.columnDEGISTIREN.MaxLength = 20
            Me.columnD_ZAMANI.MaxLength = 20
            ' EMANET accepts at most 6 characters.
            Me.columnEMANET.MaxLength = 6
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast to Kitap_KayitRow always holds;
        ''' the row stays detached until it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKitap_KayitRow() As Kitap_KayitRow
            Return CType(Me.NewRow,Kitap_KayitRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a row object, so NewRow, Fill and
        ''' deserialization produce Kitap_KayitRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Kitap_KayitRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base class, which uses it when it builds row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kitap_KayitRow)
        End Function
        
        ''' <summary>
        ''' The base event goes out first, then the typed event only when a handler is attached; the
        ''' test reads the delegate field that VB declares for the event under its name plus the
        ''' Event suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Kitap_KayitRowChangedEvent) Is Nothing) Then
                RaiseEvent Kitap_KayitRowChanged(Me, New Kitap_KayitRowChangeEvent(CType(e.Row,Kitap_KayitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the proposed change is applied, so a handler sees e.Action and the row
        ''' before the change is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Kitap_KayitRowChangingEvent) Is Nothing) Then
                RaiseEvent Kitap_KayitRowChanging(Me, New Kitap_KayitRowChangeEvent(CType(e.Row,Kitap_KayitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted, so most of its current values can no longer be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Kitap_KayitRowDeletedEvent) Is Nothing) Then
                RaiseEvent Kitap_KayitRowDeleted(Me, New Kitap_KayitRowChangeEvent(CType(e.Row,Kitap_KayitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Kitap_KayitRowDeletingEvent) Is Nothing) Then
                RaiseEvent Kitap_KayitRowDeleting(Me, New Kitap_KayitRowChangeEvent(CType(e.Row,Kitap_KayitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table without marking it Deleted, so no delete is
        ''' left to send back to a database; Delete on the row keeps that record.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKitap_KayitRow(ByVal row As Kitap_KayitRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the complex type that XML serialization uses for this table: it registers the
        ''' full DataDataSet schema in xs, then describes the table content as a sequence with two
        ''' wildcard parts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A new DataDataSet is built on each call only so that its schema and Namespace can be
            ' read.
            Dim ds As DataDataSet = New DataDataSet
            xs.Add(ds.GetSchemaSerializable)
            ' The first wildcard lets zero or more elements from the XML Schema namespace appear,
            ' such as an inline schema, and validates them laxly.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes the diffgram element; MinOccurs 1 with the default
            ' MaxOccurs of 1 means exactly one must appear.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes carry the DataSet namespace and the table class name so that
            ' a reader can map the XML back to this class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Kitap_KayitDataTable"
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
    Public Class Kullanici_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are filled by InitClass in a new table or by InitVars after Clone or
        ''' deserialization; the typed properties return these fields.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnKULLANICI_ADI As Global.System.Data.DataColumn
        
        Private columnPAROLA As Global.System.Data.DataColumn
        
        Private columnADI_SOYADI As Global.System.Data.DataColumn
        
        Private columnDURUM As Global.System.Data.DataColumn
        
        Private columnPAROLA_HATIRLATMA_SORUNUZ As Global.System.Data.DataColumn
        
        Private columnPAROLA_HATIRLATMA_CEVABINIZ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass so the columns are created inside a table that already
        ''' has its final name; BeginInit and EndInit hold back constraint checks until the columns
        ''' are complete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Kullanici_Kayit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table and creates no columns; each
        ''' setting is copied only when it differs from the owning DataSet, so that otherwise the
        ''' new table takes its value from its own DataSet; table.DataSet must not be Nothing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared through ToString, that is, by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the stream; InitVars then binds the
        ''' fields to them, and InitClass is not called because it would add the same columns a
        ''' second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns Nothing if neither InitClass nor InitVars has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KULLANICI_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKULLANICI_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAROLAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAROLA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADI_SOYADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADI_SOYADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DURUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDURUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAROLA_HATIRLATMA_SORUNUZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAROLA_HATIRLATMA_SORUNUZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAROLA_HATIRLATMA_CEVABINIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAROLA_HATIRLATMA_CEVABINIZ
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable False hides this count from designer property grids; the value is always
        ''' Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count-1 throws from Rows; the cast holds because rows come from
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Kullanici_KayitRow
            Get
                Return CType(Me.Rows(index),Kullanici_KayitRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events repeat the base DataTable row events with the row already cast
        ''' to Kullanici_KayitRow.
        ''' </summary>
        Public Event Kullanici_KayitRowChanging As Kullanici_KayitRowChangeEventHandler
        
        Public Event Kullanici_KayitRowChanged As Kullanici_KayitRowChangeEventHandler
        
        Public Event Kullanici_KayitRowDeleting As Kullanici_KayitRowChangeEventHandler
        
        Public Event Kullanici_KayitRowDeleted As Kullanici_KayitRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table and not yet added; Rows.Add also checks the
        ''' unique ID constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddKullanici_KayitRow(ByVal row As Kullanici_KayitRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one step; ID is left for AutoIncrement, so with the
        ''' default seed 0 and step 1 in an empty table the first call gets ID 0 and the second gets
        ''' ID 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddKullanici_KayitRow( _
                    ByVal KULLANICI_ADI As String,  _
                    ByVal PAROLA As String,  _
                    ByVal ADI_SOYADI As String,  _
                    ByVal DURUM As String,  _
                    ByVal PAROLA_HATIRLATMA_SORUNUZ As String,  _
                    ByVal PAROLA_HATIRLATMA_CEVABINIZ As String) As Kullanici_KayitRow
            Dim rowKullanici_KayitRow As Kullanici_KayitRow = CType(Me.NewRow,Kullanici_KayitRow)
            ' Positions must follow the InitClass column order; Nothing at index 0 lets
            ' AutoIncrement supply ID, and a KULLANICI_ADI longer than 12 characters makes the
            ' ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {Nothing, KULLANICI_ADI, PAROLA, ADI_SOYADI, DURUM, PAROLA_HATIRLATMA_SORUNUZ, PAROLA_HATIRLATMA_CEVABINIZ}
            rowKullanici_KayitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKullanici_KayitRow)
            Return rowKullanici_KayitRow
        End Function
        
        ''' <summary>
        ''' Searches by the primary key set in InitClass; when no row has that ID it returns
        ''' Nothing, so FindByID(7) in a table holding IDs 0 and 1 returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As Kullanici_KayitRow
            Return CType(Me.Rows.Find(New Object() {ID}),Kullanici_KayitRow)
        End Function
        
        ''' <summary>
        ''' Yields the rows typed as DataRow; a For Each with a Kullanici_KayitRow loop variable
        ''' casts each one as it goes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance; InitVars then
        ''' points the copy's fields at the columns in its own Columns collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Kullanici_KayitDataTable = CType(MyBase.Clone,Kullanici_KayitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class a new typed table, so Clone and Copy keep this class instead of a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Kullanici_KayitDataTable
        End Function
        
        ''' <summary>
        ''' Binds the seven column fields by name, with the same names as InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnKULLANICI_ADI = MyBase.Columns("KULLANICI_ADI")
            Me.columnPAROLA = MyBase.Columns("PAROLA")
            Me.columnADI_SOYADI = MyBase.Columns("ADI_SOYADI")
            Me.columnDURUM = MyBase.Columns("DURUM")
            Me.columnPAROLA_HATIRLATMA_SORUNUZ = MyBase.Columns("PAROLA_HATIRLATMA_SORUNUZ")
            Me.columnPAROLA_HATIRLATMA_CEVABINIZ = MyBase.Columns("PAROLA_HATIRLATMA_CEVABINIZ")
        End Sub
        
        ''' <summary>
        ''' Creates seven columns in ItemArray order, ID first and integer, the rest strings, then
        ''' sets the key and length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnKULLANICI_ADI = New Global.System.Data.DataColumn("KULLANICI_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKULLANICI_ADI)
            Me.columnPAROLA = New Global.System.Data.DataColumn("PAROLA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAROLA)
            Me.columnADI_SOYADI = New Global.System.Data.DataColumn("ADI_SOYADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADI_SOYADI)
            Me.columnDURUM = New Global.System.Data.DataColumn("DURUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDURUM)
            Me.columnPAROLA_HATIRLATMA_SORUNUZ = New Global.System.Data.DataColumn("PAROLA_HATIRLATMA_SORUNUZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAROLA_HATIRLATMA_SORUNUZ)
            Me.columnPAROLA_HATIRLATMA_CEVABINIZ = New Global.System.Data.DataColumn("PAROLA_HATIRLATMA_CEVABINIZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAROLA_HATIRLATMA_CEVABINIZ)
            ' Makes ID the primary key, which FindByID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' AutoIncrement gives each new row an ID, which is why the value-based
            ' AddKullanici_KayitRow can leave ID empty.
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Assigning a KULLANICI_ADI or PAROLA longer than 12 characters throws.
            Me.columnKULLANICI_ADI.MaxLength = 12
            Me.columnPAROLA.MaxLength = 12
            Me.columnADI_SOYADI.MaxLength = 30
            ' DURUM holds at most two characters.
            Me.columnDURUM.MaxLength = 2
            Me.columnPAROLA_HATIRLATMA_SORUNUZ.MaxLength = 15
            Me.columnPAROLA_HATIRLATMA_CEVABINIZ.MaxLength = 15
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always holds; the returned row must
        ''' still be added with AddKullanici_KayitRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewKullanici_KayitRow() As Kullanici_KayitRow
            Return CType(Me.NewRow,Kullanici_KayitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Used by the base class for every row it creates in this table.
            Return New Kullanici_KayitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Kullanici_KayitRow)
        End Function
        
        ''' <summary>
        ''' Base event first, then the typed event only if a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Kullanici_KayitRowChangedEvent) Is Nothing) Then
                RaiseEvent Kullanici_KayitRowChanged(Me, New Kullanici_KayitRowChangeEvent(CType(e.Row,Kullanici_KayitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed and gives handlers the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Kullanici_KayitRowChangingEvent) Is Nothing) Then
                RaiseEvent Kullanici_KayitRowChanging(Me, New Kullanici_KayitRowChangeEvent(CType(e.Row,Kullanici_KayitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Kullanici_KayitRowDeletedEvent) Is Nothing) Then
                RaiseEvent Kullanici_KayitRowDeleted(Me, New Kullanici_KayitRowChangeEvent(CType(e.Row,Kullanici_KayitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Kullanici_KayitRowDeletingEvent) Is Nothing) Then
                RaiseEvent Kullanici_KayitRowDeleting(Me, New Kullanici_KayitRowChangeEvent(CType(e.Row,Kullanici_KayitRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no deletion is left to send
        ''' back to a database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveKullanici_KayitRow(ByVal row As Kullanici_KayitRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same layout as the book table's schema; only the tableTypeName fixed value differs,
        ''' which keeps the two tables apart when XML is read back.
        ''' </summary>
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
            attribute2.FixedValue = "Kullanici_KayitDataTable"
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
    Partial Public Class Okunan_KayitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the Okunan_Kayit table name first, then builds the columns in InitClass between
        ''' BeginInit and EndInit, as the other tables do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Okunan_Kayit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
