Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataStandartRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_VERGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AL_VERGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_VERGIN' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AL_VERGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IRSALIYE_TARIHI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.IRSALIYE_TARIHIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRSALIYE_TARIHI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.IRSALIYE_TARIHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IRSALIYE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.IRSALIYE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRSALIYE_NO' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.IRSALIYE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMTIA_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.EMTIA_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMTIA_TIPI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.EMTIA_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KARGO_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.KARGO_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KARGO_TIPI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.KARGO_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ODEME_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.ODEME_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ODEME_TIPI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.ODEME_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VADE_TARIHI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.VADE_TARIHIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VADE_TARIHI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.VADE_TARIHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAKET_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.PAKET_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAKET_TIPI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.PAKET_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARCA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.PARCA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARCA_ADET' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.PARCA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KARGO_HACMI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.KARGO_HACMIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KARGO_HACMI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.KARGO_HACMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIGORTA_ORAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.SIGORTA_ORANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIGORTA_ORAN' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.SIGORTA_ORANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDV_ORAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.KDV_ORANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KDV_ORAN' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.KDV_ORANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISKONTO_ORAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.ISKONTO_ORANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISKONTO_ORAN' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.ISKONTO_ORANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASIMA_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.TASIMA_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASIMA_TUTARI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.TASIMA_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIGORTA_PRIMI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.SIGORTA_PRIMIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIGORTA_PRIMI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.SIGORTA_PRIMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISKONTO_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.ISKONTO_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISKONTO_TUTARI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.ISKONTO_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDV_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.KDV_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KDV_TUTARI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.KDV_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRAH_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.MATRAH_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATRAH_TUTARI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.MATRAH_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATURA_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.FATURA_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATURA_TUTARI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.FATURA_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIKIS_SUBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.CIKIS_SUBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIKIS_SUBE' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.CIKIS_SUBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VARIS_SUBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.VARIS_SUBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VARIS_SUBE' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.VARIS_SUBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AKTARMA_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.AKTARMA_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AKTARMA_ADI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.AKTARMA_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOLGE_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.BOLGE_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLGE_ADI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.BOLGE_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HAT_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.HAT_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HAT_ADI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.HAT_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.FIRMA_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRMA_ADI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.FIRMA_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TUTAR_YAZIYLA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.TUTAR_YAZIYLAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUTAR_YAZIYLA' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.TUTAR_YAZIYLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KULLANICI_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataStandart.KULLANICI_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KULLANICI_ADI' in table 'DataStandart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataStandart.KULLANICI_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAPOR_BASLIKNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.RAPOR_BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAPOR_BASLIKNull()
            Me(Me.tableDataStandart.RAPOR_BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYAN_BASLIKNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.YAN_BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYAN_BASLIKNull()
            Me(Me.tableDataStandart.YAN_BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASLA_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.BASLA_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASLA_TARIHNull()
            Me(Me.tableDataStandart.BASLA_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBITTIS_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.BITTIS_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBITTIS_TARIHNull()
            Me(Me.tableDataStandart.BITTIS_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIRIM_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.BIRIM_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIRIM_ADINull()
            Me(Me.tableDataStandart.BIRIM_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIRIM_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.BIRIM_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIRIM_ADRESNull()
            Me(Me.tableDataStandart.BIRIM_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREF_KODUNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.REF_KODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREF_KODUNull()
            Me(Me.tableDataStandart.REF_KODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.ATF_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_TARIHNull()
            Me(Me.tableDataStandart.ATF_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_SERINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.ATF_SERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_SERINull()
            Me(Me.tableDataStandart.ATF_SERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_NONull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.ATF_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_NONull()
            Me(Me.tableDataStandart.ATF_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATURA_SERINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.FATURA_SERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATURA_SERINull()
            Me(Me.tableDataStandart.FATURA_SERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATURA_NONull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.FATURA_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATURA_NONull()
            Me(Me.tableDataStandart.FATURA_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_UNVANINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_UNVANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_UNVANINull()
            Me(Me.tableDataStandart.GN_UNVANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ADRESNull()
            Me(Me.tableDataStandart.GN_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ILCENull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_ILCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ILCENull()
            Me(Me.tableDataStandart.GN_ILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ILNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_ILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ILNull()
            Me(Me.tableDataStandart.GN_ILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_EPOSTANull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_EPOSTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_EPOSTANull()
            Me(Me.tableDataStandart.GN_EPOSTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_TELNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_TELNull()
            Me(Me.tableDataStandart.GN_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_VERGIDNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_VERGIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_VERGIDNull()
            Me(Me.tableDataStandart.GN_VERGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_VERGINNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.GN_VERGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_VERGINNull()
            Me(Me.tableDataStandart.GN_VERGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_UNVANINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_UNVANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_UNVANINull()
            Me(Me.tableDataStandart.AL_UNVANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ADRESNull()
            Me(Me.tableDataStandart.AL_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ILCENull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_ILCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ILCENull()
            Me(Me.tableDataStandart.AL_ILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ILNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_ILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ILNull()
            Me(Me.tableDataStandart.AL_ILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_EPOSTANull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_EPOSTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_EPOSTANull()
            Me(Me.tableDataStandart.AL_EPOSTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_TELNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_TELNull()
            Me(Me.tableDataStandart.AL_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_VERGIDNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_VERGIDColumn)
        End Function
        
    End Class
    
End Class
