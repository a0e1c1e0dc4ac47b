Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Emanet_KayitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SAYISI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.C_SAYISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_SAYISI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.C_SAYISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_SAYISI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.S_SAYISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_SAYISI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.S_SAYISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASKI_YERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.BASKI_YERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASKI_YERI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.BASKI_YERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ILK_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.ILK_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ILK_TARIH' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.ILK_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SON_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.SON_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SON_TARIH' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.SON_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACIKLAMALAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.ACIKLAMALARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACIKLAMALAR' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.ACIKLAMALARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SONUC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.SONUCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SONUC' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.SONUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAYDEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.KAYDEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KAYDEDEN' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.KAYDEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.K_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_ZAMANI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.K_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEGISTIREN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.DEGISTIRENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGISTIREN' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.DEGISTIRENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.D_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ZAMANI' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.D_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KLKNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableEmanet_Kayit.KLKNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KLKNO' in table 'Emanet_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmanet_Kayit.KLKNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMANETNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.EMANETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMANETNull()
            Me(Me.tableEmanet_Kayit.EMANETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADI_SOYADINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.ADI_SOYADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADI_SOYADINull()
            Me(Me.tableEmanet_Kayit.ADI_SOYADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARKOD_NONull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.BARKOD_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARKOD_NONull()
            Me(Me.tableEmanet_Kayit.BARKOD_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_ADINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.KITABIN_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_ADINull()
            Me(Me.tableEmanet_Kayit.KITABIN_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_YAZARINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.KITABIN_YAZARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_YAZARINull()
            Me(Me.tableEmanet_Kayit.KITABIN_YAZARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCEVIRI_SADELESTIRMENull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.CEVIRI_SADELESTIRMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCEVIRI_SADELESTIRMENull()
            Me(Me.tableEmanet_Kayit.CEVIRI_SADELESTIRMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTURUNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.TURUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTURUNull()
            Me(Me.tableEmanet_Kayit.TURUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDINIMNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.EDINIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDINIMNull()
            Me(Me.tableEmanet_Kayit.EDINIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYAYINEVINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.YAYINEVIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYAYINEVINull()
            Me(Me.tableEmanet_Kayit.YAYINEVIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_YILINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.B_YILIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_YILINull()
            Me(Me.tableEmanet_Kayit.B_YILIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_SAYISINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.B_SAYISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_SAYISINull()
            Me(Me.tableEmanet_Kayit.B_SAYISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SAYISINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.C_SAYISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SAYISINull()
            Me(Me.tableEmanet_Kayit.C_SAYISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_SAYISINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.S_SAYISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_SAYISINull()
            Me(Me.tableEmanet_Kayit.S_SAYISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASKI_YERINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.BASKI_YERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASKI_YERINull()
            Me(Me.tableEmanet_Kayit.BASKI_YERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsILK_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.ILK_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetILK_TARIHNull()
            Me(Me.tableEmanet_Kayit.ILK_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSON_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.SON_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSON_TARIHNull()
            Me(Me.tableEmanet_Kayit.SON_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACIKLAMALARNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.ACIKLAMALARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACIKLAMALARNull()
            Me(Me.tableEmanet_Kayit.ACIKLAMALARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSONUCNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.SONUCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSONUCNull()
            Me(Me.tableEmanet_Kayit.SONUCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAYDEDENNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.KAYDEDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAYDEDENNull()
            Me(Me.tableEmanet_Kayit.KAYDEDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.K_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_ZAMANINull()
            Me(Me.tableEmanet_Kayit.K_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEGISTIRENNull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.DEGISTIRENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEGISTIRENNull()
            Me(Me.tableEmanet_Kayit.DEGISTIRENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.D_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ZAMANINull()
            Me(Me.tableEmanet_Kayit.D_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKLKNONull() As Boolean
            Return Me.IsNull(Me.tableEmanet_Kayit.KLKNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKLKNONull()
            Me(Me.tableEmanet_Kayit.KLKNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Kayit_NoRow
        Inherits Global.System.Data.DataRow
        
        Private tableKayit_No As Kayit_NoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKayit_No = CType(Me.Table,Kayit_NoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITAP_NO() As String
            Get
                Return CType(Me(Me.tableKayit_No.KITAP_NOColumn),String)
            End Get
            Set
                Me(Me.tableKayit_No.KITAP_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMANET_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayit_No.EMANET_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMANET_NO' in table 'Kayit_No' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayit_No.EMANET_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OKUNAN_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayit_No.OKUNAN_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OKUNAN_NO' in table 'Kayit_No' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayit_No.OKUNAN_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UYE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayit_No.UYE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UYE_NO' in table 'Kayit_No' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayit_No.UYE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SILINEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKayit_No.SILINENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SILINEN' in table 'Kayit_No' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKayit_No.SILINENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMANET_NONull() As Boolean
            Return Me.IsNull(Me.tableKayit_No.EMANET_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMANET_NONull()
            Me(Me.tableKayit_No.EMANET_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOKUNAN_NONull() As Boolean
            Return Me.IsNull(Me.tableKayit_No.OKUNAN_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOKUNAN_NONull()
            Me(Me.tableKayit_No.OKUNAN_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUYE_NONull() As Boolean
            Return Me.IsNull(Me.tableKayit_No.UYE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUYE_NONull()
            Me(Me.tableKayit_No.UYE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSILINENNull() As Boolean
            Return Me.IsNull(Me.tableKayit_No.SILINENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSILINENNull()
            Me(Me.tableKayit_No.SILINENColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Kitap_KayitRow
        Inherits Global.System.Data.DataRow
        
        Private tableKitap_Kayit As Kitap_KayitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKitap_Kayit = CType(Me.Table,Kitap_KayitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableKitap_Kayit.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableKitap_Kayit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BARKOD_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.BARKOD_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BARKOD_NO' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.BARKOD_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.KITABIN_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_ADI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.KITABIN_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_YAZARI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.KITABIN_YAZARIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_YAZARI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.KITABIN_YAZARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CEVIRI_SADELESTIRME() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.CEVIRI_SADELESTIRMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEVIRI_SADELESTIRME' in table 'Kitap_Kayit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.CEVIRI_SADELESTIRMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TURU() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.TURUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURU' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.TURUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDINIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.EDINIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDINIM' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.EDINIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YAYINEVI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.YAYINEVIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YAYINEVI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.YAYINEVIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_YILI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.B_YILIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B_YILI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.B_YILIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
