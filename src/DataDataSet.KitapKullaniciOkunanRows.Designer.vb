Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Kitap_KayitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_SAYISI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.B_SAYISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B_SAYISI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.B_SAYISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SAYISI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.C_SAYISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_SAYISI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.C_SAYISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_SAYISI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.S_SAYISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_SAYISI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.S_SAYISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property B_YERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.B_YERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'B_YERI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.B_YERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACIKLAMALAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.ACIKLAMALARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACIKLAMALAR' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.ACIKLAMALARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAYDEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.KAYDEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KAYDEDEN' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.KAYDEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.K_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_ZAMANI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.K_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEGISTIREN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.DEGISTIRENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGISTIREN' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.DEGISTIRENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.D_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ZAMANI' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.D_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMANET() As String
            Get
                Try 
                    Return CType(Me(Me.tableKitap_Kayit.EMANETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMANET' in table 'Kitap_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKitap_Kayit.EMANETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBARKOD_NONull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.BARKOD_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBARKOD_NONull()
            Me(Me.tableKitap_Kayit.BARKOD_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_ADINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.KITABIN_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_ADINull()
            Me(Me.tableKitap_Kayit.KITABIN_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_YAZARINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.KITABIN_YAZARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_YAZARINull()
            Me(Me.tableKitap_Kayit.KITABIN_YAZARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCEVIRI_SADELESTIRMENull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.CEVIRI_SADELESTIRMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCEVIRI_SADELESTIRMENull()
            Me(Me.tableKitap_Kayit.CEVIRI_SADELESTIRMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTURUNull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.TURUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTURUNull()
            Me(Me.tableKitap_Kayit.TURUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDINIMNull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.EDINIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDINIMNull()
            Me(Me.tableKitap_Kayit.EDINIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYAYINEVINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.YAYINEVIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYAYINEVINull()
            Me(Me.tableKitap_Kayit.YAYINEVIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_YILINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.B_YILIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_YILINull()
            Me(Me.tableKitap_Kayit.B_YILIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_SAYISINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.B_SAYISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_SAYISINull()
            Me(Me.tableKitap_Kayit.B_SAYISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SAYISINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.C_SAYISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SAYISINull()
            Me(Me.tableKitap_Kayit.C_SAYISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_SAYISINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.S_SAYISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_SAYISINull()
            Me(Me.tableKitap_Kayit.S_SAYISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsB_YERINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.B_YERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetB_YERINull()
            Me(Me.tableKitap_Kayit.B_YERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACIKLAMALARNull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.ACIKLAMALARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACIKLAMALARNull()
            Me(Me.tableKitap_Kayit.ACIKLAMALARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAYDEDENNull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.KAYDEDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAYDEDENNull()
            Me(Me.tableKitap_Kayit.KAYDEDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.K_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_ZAMANINull()
            Me(Me.tableKitap_Kayit.K_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEGISTIRENNull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.DEGISTIRENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEGISTIRENNull()
            Me(Me.tableKitap_Kayit.DEGISTIRENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.D_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ZAMANINull()
            Me(Me.tableKitap_Kayit.D_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMANETNull() As Boolean
            Return Me.IsNull(Me.tableKitap_Kayit.EMANETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMANETNull()
            Me(Me.tableKitap_Kayit.EMANETColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Kullanici_KayitRow
        Inherits Global.System.Data.DataRow
        
        Private tableKullanici_Kayit As Kullanici_KayitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKullanici_Kayit = CType(Me.Table,Kullanici_KayitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableKullanici_Kayit.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableKullanici_Kayit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KULLANICI_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanici_Kayit.KULLANICI_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KULLANICI_ADI' in table 'Kullanici_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanici_Kayit.KULLANICI_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAROLA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanici_Kayit.PAROLAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAROLA' in table 'Kullanici_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanici_Kayit.PAROLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADI_SOYADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanici_Kayit.ADI_SOYADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADI_SOYADI' in table 'Kullanici_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanici_Kayit.ADI_SOYADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DURUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanici_Kayit.DURUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DURUM' in table 'Kullanici_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanici_Kayit.DURUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAROLA_HATIRLATMA_SORUNUZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_SORUNUZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAROLA_HATIRLATMA_SORUNUZ' in table 'Kullanici_Kayit' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_SORUNUZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAROLA_HATIRLATMA_CEVABINIZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_CEVABINIZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAROLA_HATIRLATMA_CEVABINIZ' in table 'Kullanici_Kayit' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_CEVABINIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKULLANICI_ADINull() As Boolean
            Return Me.IsNull(Me.tableKullanici_Kayit.KULLANICI_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKULLANICI_ADINull()
            Me(Me.tableKullanici_Kayit.KULLANICI_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAROLANull() As Boolean
            Return Me.IsNull(Me.tableKullanici_Kayit.PAROLAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAROLANull()
            Me(Me.tableKullanici_Kayit.PAROLAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADI_SOYADINull() As Boolean
            Return Me.IsNull(Me.tableKullanici_Kayit.ADI_SOYADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADI_SOYADINull()
            Me(Me.tableKullanici_Kayit.ADI_SOYADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDURUMNull() As Boolean
            Return Me.IsNull(Me.tableKullanici_Kayit.DURUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDURUMNull()
            Me(Me.tableKullanici_Kayit.DURUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAROLA_HATIRLATMA_SORUNUZNull() As Boolean
            Return Me.IsNull(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_SORUNUZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAROLA_HATIRLATMA_SORUNUZNull()
            Me(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_SORUNUZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAROLA_HATIRLATMA_CEVABINIZNull() As Boolean
            Return Me.IsNull(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_CEVABINIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAROLA_HATIRLATMA_CEVABINIZNull()
            Me(Me.tableKullanici_Kayit.PAROLA_HATIRLATMA_CEVABINIZColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Okunan_KayitRow
        Inherits Global.System.Data.DataRow
        
        Private tableOkunan_Kayit As Okunan_KayitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOkunan_Kayit = CType(Me.Table,Okunan_KayitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableOkunan_Kayit.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOkunan_Kayit.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADI_SOYADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.ADI_SOYADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADI_SOYADI' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.ADI_SOYADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.KITABIN_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_ADI' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.KITABIN_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_YAZARI() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.KITABIN_YAZARIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_YAZARI' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.KITABIN_YAZARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TURU() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.TURUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TURU' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.TURUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_SAYISI() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.S_SAYISIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S_SAYISI' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.S_SAYISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_SAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.C_SAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_SAY' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.C_SAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUSUNCELER() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.DUSUNCELERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUSUNCELER' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.DUSUNCELERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASLANGIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.BASLANGICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASLANGIC' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.BASLANGICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BITIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.BITISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BITIS' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.BITISColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
