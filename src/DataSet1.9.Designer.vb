Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DataFaturaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REF_KODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.REF_KODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REF_KODU' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.REF_KODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.ATF_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_TARIH' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.ATF_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_SERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.ATF_SERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_SERI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.ATF_SERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.ATF_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_NO' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.ATF_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATURA_SERI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.FATURA_SERIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATURA_SERI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.FATURA_SERIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATURA_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.FATURA_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATURA_NO' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.FATURA_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_UNVANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_UNVANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_UNVANI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_UNVANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_ADRES' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_ILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_ILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_ILCE' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_ILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_IL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_ILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_IL' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_ILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_EPOSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_EPOSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_EPOSTA' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_EPOSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_TEL' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_VERGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_VERGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_VERGID' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_VERGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_VERGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.GN_VERGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_VERGIN' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.GN_VERGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_UNVANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_UNVANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_UNVANI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_UNVANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_ADRES' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_ILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_ILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_ILCE' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_ILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_IL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_ILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_IL' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_ILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_EPOSTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_EPOSTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_EPOSTA' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_EPOSTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_TEL' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_VERGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_VERGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_VERGID' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_VERGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AL_VERGIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AL_VERGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_VERGIN' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AL_VERGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IRSALIYE_TARIHI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.IRSALIYE_TARIHIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRSALIYE_TARIHI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.IRSALIYE_TARIHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IRSALIYE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.IRSALIYE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IRSALIYE_NO' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.IRSALIYE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMTIA_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.EMTIA_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMTIA_TIPI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.EMTIA_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KARGO_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.KARGO_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KARGO_TIPI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.KARGO_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ODEME_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.ODEME_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ODEME_TIPI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.ODEME_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VADE_TARIHI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.VADE_TARIHIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VADE_TARIHI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.VADE_TARIHIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAKET_TIPI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.PAKET_TIPIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAKET_TIPI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.PAKET_TIPIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARCA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.PARCA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARCA_ADET' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.PARCA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KARGO_HACMI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.KARGO_HACMIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KARGO_HACMI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.KARGO_HACMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIGORTA_ORAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.SIGORTA_ORANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIGORTA_ORAN' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.SIGORTA_ORANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDV_ORAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.KDV_ORANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KDV_ORAN' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.KDV_ORANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISKONTO_ORAN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.ISKONTO_ORANColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISKONTO_ORAN' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.ISKONTO_ORANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASIMA_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.TASIMA_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASIMA_TUTARI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.TASIMA_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIGORTA_PRIMI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.SIGORTA_PRIMIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIGORTA_PRIMI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.SIGORTA_PRIMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ISKONTO_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.ISKONTO_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISKONTO_TUTARI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.ISKONTO_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KDV_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.KDV_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KDV_TUTARI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.KDV_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRAH_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.MATRAH_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATRAH_TUTARI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.MATRAH_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FATURA_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.FATURA_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FATURA_TUTARI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.FATURA_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIKIS_SUBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.CIKIS_SUBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIKIS_SUBE' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.CIKIS_SUBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VARIS_SUBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.VARIS_SUBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VARIS_SUBE' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.VARIS_SUBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AKTARMA_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.AKTARMA_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AKTARMA_ADI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.AKTARMA_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BOLGE_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.BOLGE_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOLGE_ADI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.BOLGE_ADIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
