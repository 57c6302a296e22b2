Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataSeferRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_IL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.GN_ILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_IL' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.GN_ILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_ILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.GN_ILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_ILCE' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.GN_ILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.GN_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_ADRES' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.GN_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.GN_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_TEL' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.GN_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_VERGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.GN_VERGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_VERGID' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.GN_VERGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_VERGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.GN_VERGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_VERGIN' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.GN_VERGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_UNVANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.AL_UNVANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_UNVANI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.AL_UNVANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_IL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.AL_ILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_IL' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.AL_ILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_ILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.AL_ILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_ILCE' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.AL_ILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.AL_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_ADRES' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.AL_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.AL_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_TEL' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.AL_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_VERGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.AL_VERGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_VERGID' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.AL_VERGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_VERGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.AL_VERGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_VERGIN' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.AL_VERGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KARGO_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.KARGO_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KARGO_TIPI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.KARGO_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ODEME_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.ODEME_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ODEME_TIPI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.ODEME_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAKET_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.PAKET_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAKET_TIPI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.PAKET_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KARGO_HACMI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.KARGO_HACMIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KARGO_HACMI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.KARGO_HACMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARCA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.PARCA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARCA_ADET' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.PARCA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IRSALIYE_TARIHI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.IRSALIYE_TARIHIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRSALIYE_TARIHI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.IRSALIYE_TARIHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMTIA_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.EMTIA_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMTIA_TIPI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.EMTIA_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIKIS_SUBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.CIKIS_SUBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIKIS_SUBE' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.CIKIS_SUBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VARIS_SUBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.VARIS_SUBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VARIS_SUBE' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.VARIS_SUBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEFER_CIKIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SEFER_CIKISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEFER_CIKIS' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SEFER_CIKISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEFER_VARIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SEFER_VARISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEFER_VARIS' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SEFER_VARISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TTI_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.TTI_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTI_NO' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.TTI_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MUHUR_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.MUHUR_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUHUR_NO' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.MUHUR_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEFER_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SEFER_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEFER_TIPI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SEFER_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEFER_TARIHI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SEFER_TARIHIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEFER_TARIHI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SEFER_TARIHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOFOR_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SOFOR_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOFOR_ADI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SOFOR_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASIMA_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.TASIMA_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASIMA_TUTARI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.TASIMA_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATURA_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.FATURA_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATURA_TUTARI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.FATURA_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRAH_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.MATRAH_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATRAH_TUTARI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.MATRAH_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDV_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.KDV_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KDV_TUTARI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.KDV_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIGORTA_PRIMI_() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SIGORTA_PRIMI_Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIGORTA_PRIMI ' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SIGORTA_PRIMI_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEFERDY_REFNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SEFERDY_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEFERDY_REFNull()
            Me(Me.tableDataSefer.SEFERDY_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKISA_ACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.KISA_ACIKLAMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKISA_ACIKLAMANull()
            Me(Me.tableDataSefer.KISA_ACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEFER_REFNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.SEFER_REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEFER_REFNull()
            Me(Me.tableDataSefer.SEFER_REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREF_KODUNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.REF_KODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREF_KODUNull()
            Me(Me.tableDataSefer.REF_KODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.ATF_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_TARIHNull()
            Me(Me.tableDataSefer.ATF_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_NUMARANull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.ATF_NUMARAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_NUMARANull()
            Me(Me.tableDataSefer.ATF_NUMARAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAT_NUMARANull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.FAT_NUMARAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAT_NUMARANull()
            Me(Me.tableDataSefer.FAT_NUMARAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_UNVANINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.GN_UNVANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_UNVANINull()
            Me(Me.tableDataSefer.GN_UNVANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ILNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.GN_ILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ILNull()
            Me(Me.tableDataSefer.GN_ILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ILCENull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.GN_ILCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ILCENull()
            Me(Me.tableDataSefer.GN_ILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.GN_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ADRESNull()
            Me(Me.tableDataSefer.GN_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_TELNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.GN_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_TELNull()
            Me(Me.tableDataSefer.GN_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_VERGIDNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.GN_VERGIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_VERGIDNull()
            Me(Me.tableDataSefer.GN_VERGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_VERGINNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.GN_VERGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_VERGINNull()
            Me(Me.tableDataSefer.GN_VERGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_UNVANINull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.AL_UNVANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_UNVANINull()
            Me(Me.tableDataSefer.AL_UNVANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ILNull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.AL_ILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ILNull()
            Me(Me.tableDataSefer.AL_ILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ILCENull() As Boolean
            Return Me.IsNull(Me.tableDataSefer.AL_ILCEColumn)
        End Function
        
    End Class
    
End Class
