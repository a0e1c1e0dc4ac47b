Option Strict Off
Option Explicit On

Partial Public Class DataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Okunan_KayitRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAYDEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.KAYDEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KAYDEDEN' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.KAYDEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.K_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_ZAMANI' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.K_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEGISTIREN() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.DEGISTIRENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGISTIREN' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.DEGISTIRENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableOkunan_Kayit.D_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ZAMANI' in table 'Okunan_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOkunan_Kayit.D_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADI_SOYADINull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.ADI_SOYADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADI_SOYADINull()
            Me(Me.tableOkunan_Kayit.ADI_SOYADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_ADINull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.KITABIN_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_ADINull()
            Me(Me.tableOkunan_Kayit.KITABIN_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_YAZARINull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.KITABIN_YAZARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_YAZARINull()
            Me(Me.tableOkunan_Kayit.KITABIN_YAZARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTURUNull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.TURUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTURUNull()
            Me(Me.tableOkunan_Kayit.TURUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_SAYISINull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.S_SAYISIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_SAYISINull()
            Me(Me.tableOkunan_Kayit.S_SAYISIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_SAYNull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.C_SAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_SAYNull()
            Me(Me.tableOkunan_Kayit.C_SAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUSUNCELERNull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.DUSUNCELERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUSUNCELERNull()
            Me(Me.tableOkunan_Kayit.DUSUNCELERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASLANGICNull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.BASLANGICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASLANGICNull()
            Me(Me.tableOkunan_Kayit.BASLANGICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBITISNull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.BITISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBITISNull()
            Me(Me.tableOkunan_Kayit.BITISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAYDEDENNull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.KAYDEDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAYDEDENNull()
            Me(Me.tableOkunan_Kayit.KAYDEDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.K_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_ZAMANINull()
            Me(Me.tableOkunan_Kayit.K_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEGISTIRENNull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.DEGISTIRENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEGISTIRENNull()
            Me(Me.tableOkunan_Kayit.DEGISTIRENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableOkunan_Kayit.D_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ZAMANINull()
            Me(Me.tableOkunan_Kayit.D_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Oto_Bar_NoRow
        Inherits Global.System.Data.DataRow
        
        Private tableOto_Bar_No As Oto_Bar_NoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOto_Bar_No = CType(Me.Table,Oto_Bar_NoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTO_BAR_NO() As String
            Get
                Return CType(Me(Me.tableOto_Bar_No.OTO_BAR_NOColumn),String)
            End Get
            Set
                Me(Me.tableOto_Bar_No.OTO_BAR_NOColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Ozlu_SozlerRow
        Inherits Global.System.Data.DataRow
        
        Private tableOzlu_Sozler As Ozlu_SozlerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOzlu_Sozler = CType(Me.Table,Ozlu_SozlerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOZ() As String
            Get
                Return CType(Me(Me.tableOzlu_Sozler.SOZColumn),String)
            End Get
            Set
                Me(Me.tableOzlu_Sozler.SOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOZUN_SAHIBI() As String
            Get
                Try 
                    Return CType(Me(Me.tableOzlu_Sozler.SOZUN_SAHIBIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOZUN_SAHIBI' in table 'Ozlu_Sozler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOzlu_Sozler.SOZUN_SAHIBIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOZUN_SAHIBINull() As Boolean
            Return Me.IsNull(Me.tableOzlu_Sozler.SOZUN_SAHIBIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOZUN_SAHIBINull()
            Me(Me.tableOzlu_Sozler.SOZUN_SAHIBIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Silinen_KayitlarRow
        Inherits Global.System.Data.DataRow
        
        Private tableSilinen_Kayitlar As Silinen_KayitlarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSilinen_Kayitlar = CType(Me.Table,Silinen_KayitlarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIRA_NO() As String
            Get
                Return CType(Me(Me.tableSilinen_Kayitlar.SIRA_NOColumn),String)
            End Get
            Set
                Me(Me.tableSilinen_Kayitlar.SIRA_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAYIT_YERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSilinen_Kayitlar.KAYIT_YERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KAYIT_YERI' in table 'Silinen_Kayitlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSilinen_Kayitlar.KAYIT_YERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSilinen_Kayitlar.KITABIN_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_ADI' in table 'Silinen_Kayitlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSilinen_Kayitlar.KITABIN_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_YAZARI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSilinen_Kayitlar.KITABIN_YAZARIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_YAZARI' in table 'Silinen_Kayitlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSilinen_Kayitlar.KITABIN_YAZARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SILEN_KULLANICI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSilinen_Kayitlar.SILEN_KULLANICIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SILEN_KULLANICI' in table 'Silinen_Kayitlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSilinen_Kayitlar.SILEN_KULLANICIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SILME_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableSilinen_Kayitlar.SILME_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SILME_ZAMANI' in table 'Silinen_Kayitlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSilinen_Kayitlar.SILME_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAYIT_YERINull() As Boolean
            Return Me.IsNull(Me.tableSilinen_Kayitlar.KAYIT_YERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAYIT_YERINull()
            Me(Me.tableSilinen_Kayitlar.KAYIT_YERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_ADINull() As Boolean
            Return Me.IsNull(Me.tableSilinen_Kayitlar.KITABIN_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_ADINull()
            Me(Me.tableSilinen_Kayitlar.KITABIN_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_YAZARINull() As Boolean
            Return Me.IsNull(Me.tableSilinen_Kayitlar.KITABIN_YAZARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_YAZARINull()
            Me(Me.tableSilinen_Kayitlar.KITABIN_YAZARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSILEN_KULLANICINull() As Boolean
            Return Me.IsNull(Me.tableSilinen_Kayitlar.SILEN_KULLANICIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSILEN_KULLANICINull()
            Me(Me.tableSilinen_Kayitlar.SILEN_KULLANICIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSILME_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableSilinen_Kayitlar.SILME_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSILME_ZAMANINull()
            Me(Me.tableSilinen_Kayitlar.SILME_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Talep_KayitRow
        Inherits Global.System.Data.DataRow
        
        Private tableTalep_Kayit As Talep_KayitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTalep_Kayit = CType(Me.Table,Talep_KayitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_ADI() As String
            Get
                Return CType(Me(Me.tableTalep_Kayit.KITABIN_ADIColumn),String)
            End Get
            Set
                Me(Me.tableTalep_Kayit.KITABIN_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KITABIN_YAZARI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.KITABIN_YAZARIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KITABIN_YAZARI' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.KITABIN_YAZARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YAYINEVI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.YAYINEVIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YAYINEVI' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.YAYINEVIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIYAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.FIYATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIYAT' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.FIYATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AYLAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.AYLARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AYLAR' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.AYLARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YILLAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.YILLARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YILLAR' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.YILLARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KAYDEDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.KAYDEDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KAYDEDEN' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.KAYDEDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.K_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_ZAMANI' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.K_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEGISTIREN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.DEGISTIRENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGISTIREN' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.DEGISTIRENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ZAMANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.D_ZAMANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ZAMANI' in table 'Talep_Kayit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.D_ZAMANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TALEP_KARSILANDI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTalep_Kayit.TALEP_KARSILANDIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TALEP_KARSILANDI' in table 'Talep_Kayit' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTalep_Kayit.TALEP_KARSILANDIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKITABIN_YAZARINull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.KITABIN_YAZARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKITABIN_YAZARINull()
            Me(Me.tableTalep_Kayit.KITABIN_YAZARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYAYINEVINull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.YAYINEVIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYAYINEVINull()
            Me(Me.tableTalep_Kayit.YAYINEVIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIYATNull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.FIYATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIYATNull()
            Me(Me.tableTalep_Kayit.FIYATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAYLARNull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.AYLARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAYLARNull()
            Me(Me.tableTalep_Kayit.AYLARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYILLARNull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.YILLARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYILLARNull()
            Me(Me.tableTalep_Kayit.YILLARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKAYDEDENNull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.KAYDEDENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKAYDEDENNull()
            Me(Me.tableTalep_Kayit.KAYDEDENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.K_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_ZAMANINull()
            Me(Me.tableTalep_Kayit.K_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEGISTIRENNull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.DEGISTIRENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEGISTIRENNull()
            Me(Me.tableTalep_Kayit.DEGISTIRENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ZAMANINull() As Boolean
            Return Me.IsNull(Me.tableTalep_Kayit.D_ZAMANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ZAMANINull()
            Me(Me.tableTalep_Kayit.D_ZAMANIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
