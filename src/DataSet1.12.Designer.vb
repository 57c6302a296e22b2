Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataSeferRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ILCENull()
            Me(Me.tableDataSefer.AL_ILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.AL_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ADRESNull()
            Me(Me.tableDataSefer.AL_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_TELNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.AL_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_TELNull()
            Me(Me.tableDataSefer.AL_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_VERGIDNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.AL_VERGIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_VERGIDNull()
            Me(Me.tableDataSefer.AL_VERGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_VERGINNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.AL_VERGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_VERGINNull()
            Me(Me.tableDataSefer.AL_VERGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKARGO_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.KARGO_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKARGO_TIPINull()
            Me(Me.tableDataSefer.KARGO_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsODEME_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.ODEME_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetODEME_TIPINull()
            Me(Me.tableDataSefer.ODEME_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAKET_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.PAKET_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAKET_TIPINull()
            Me(Me.tableDataSefer.PAKET_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKARGO_HACMINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.KARGO_HACMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKARGO_HACMINull()
            Me(Me.tableDataSefer.KARGO_HACMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARCA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.PARCA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARCA_ADETNull()
            Me(Me.tableDataSefer.PARCA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIRSALIYE_TARIHINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.IRSALIYE_TARIHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIRSALIYE_TARIHINull()
            Me(Me.tableDataSefer.IRSALIYE_TARIHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMTIA_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.EMTIA_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMTIA_TIPINull()
            Me(Me.tableDataSefer.EMTIA_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIKIS_SUBENull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.CIKIS_SUBEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIKIS_SUBENull()
            Me(Me.tableDataSefer.CIKIS_SUBEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVARIS_SUBENull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.VARIS_SUBEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVARIS_SUBENull()
            Me(Me.tableDataSefer.VARIS_SUBEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEFER_CIKISNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SEFER_CIKISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEFER_CIKISNull()
            Me(Me.tableDataSefer.SEFER_CIKISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEFER_VARISNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SEFER_VARISColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEFER_VARISNull()
            Me(Me.tableDataSefer.SEFER_VARISColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTTI_NONull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.TTI_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTTI_NONull()
            Me(Me.tableDataSefer.TTI_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMUHUR_NONull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.MUHUR_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMUHUR_NONull()
            Me(Me.tableDataSefer.MUHUR_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEFER_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SEFER_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEFER_TIPINull()
            Me(Me.tableDataSefer.SEFER_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEFER_TARIHINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SEFER_TARIHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEFER_TARIHINull()
            Me(Me.tableDataSefer.SEFER_TARIHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOFOR_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SOFOR_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOFOR_ADINull()
            Me(Me.tableDataSefer.SOFOR_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASIMA_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.TASIMA_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASIMA_TUTARINull()
            Me(Me.tableDataSefer.TASIMA_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATURA_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.FATURA_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATURA_TUTARINull()
            Me(Me.tableDataSefer.FATURA_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRAH_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.MATRAH_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRAH_TUTARINull()
            Me(Me.tableDataSefer.MATRAH_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDV_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.KDV_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDV_TUTARINull()
            Me(Me.tableDataSefer.KDV_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIGORTA_PRIMI_Null() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SIGORTA_PRIMI_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIGORTA_PRIMI_Null()
            Me(Me.tableDataSefer.SIGORTA_PRIMI_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DataStandartRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataStandart As DataStandartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataStandart = CType(Me.Table,DataStandartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAPOR_BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.RAPOR_BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAPOR_BASLIK' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.RAPOR_BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YAN_BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.YAN_BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YAN_BASLIK' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.YAN_BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASLA_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.BASLA_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASLA_TARIH' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.BASLA_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BITTIS_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.BITTIS_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BITTIS_TARIH' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.BITTIS_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIRIM_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.BIRIM_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRIM_ADI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.BIRIM_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIRIM_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.BIRIM_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRIM_ADRES' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.BIRIM_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REF_KODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.REF_KODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REF_KODU' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.REF_KODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.ATF_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_TARIH' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.ATF_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_SERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.ATF_SERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_SERI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.ATF_SERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.ATF_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_NO' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.ATF_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATURA_SERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.FATURA_SERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATURA_SERI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.FATURA_SERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATURA_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.FATURA_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATURA_NO' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.FATURA_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_UNVANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_UNVANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_UNVANI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_UNVANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_ADRES' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_ILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_ILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_ILCE' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_ILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_IL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_ILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_IL' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_ILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_EPOSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_EPOSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_EPOSTA' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_EPOSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_TEL' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_VERGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_VERGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_VERGID' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_VERGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_VERGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.GN_VERGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_VERGIN' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.GN_VERGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_UNVANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_UNVANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_UNVANI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_UNVANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_ADRES' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_ILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_ILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_ILCE' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_ILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_IL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_ILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_IL' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_ILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_EPOSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_EPOSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_EPOSTA' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_EPOSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_TEL' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_VERGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_VERGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_VERGID' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_VERGIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
