Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataFaturaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HAT_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.HAT_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HAT_ADI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.HAT_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.FIRMA_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRMA_ADI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.FIRMA_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TUTAR_YAZIYLA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.TUTAR_YAZIYLAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUTAR_YAZIYLA' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.TUTAR_YAZIYLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KULLANICI_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.KULLANICI_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KULLANICI_ADI' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.KULLANICI_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIRIM_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.BIRIM_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIRIM_ADRESNull()
            Me(Me.tableDataFatura.BIRIM_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREF_KODUNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.REF_KODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREF_KODUNull()
            Me(Me.tableDataFatura.REF_KODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.ATF_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_TARIHNull()
            Me(Me.tableDataFatura.ATF_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_SERINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.ATF_SERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_SERINull()
            Me(Me.tableDataFatura.ATF_SERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATF_NONull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.ATF_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATF_NONull()
            Me(Me.tableDataFatura.ATF_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATURA_SERINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.FATURA_SERIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATURA_SERINull()
            Me(Me.tableDataFatura.FATURA_SERIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATURA_NONull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.FATURA_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATURA_NONull()
            Me(Me.tableDataFatura.FATURA_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_UNVANINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_UNVANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_UNVANINull()
            Me(Me.tableDataFatura.GN_UNVANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ADRESNull()
            Me(Me.tableDataFatura.GN_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ILCENull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_ILCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ILCENull()
            Me(Me.tableDataFatura.GN_ILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_ILNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_ILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_ILNull()
            Me(Me.tableDataFatura.GN_ILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_EPOSTANull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_EPOSTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_EPOSTANull()
            Me(Me.tableDataFatura.GN_EPOSTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_TELNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_TELNull()
            Me(Me.tableDataFatura.GN_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_VERGIDNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_VERGIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_VERGIDNull()
            Me(Me.tableDataFatura.GN_VERGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_VERGINNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.GN_VERGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_VERGINNull()
            Me(Me.tableDataFatura.GN_VERGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_UNVANINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_UNVANIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_UNVANINull()
            Me(Me.tableDataFatura.AL_UNVANIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ADRESNull()
            Me(Me.tableDataFatura.AL_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ILCENull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_ILCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ILCENull()
            Me(Me.tableDataFatura.AL_ILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_ILNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_ILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_ILNull()
            Me(Me.tableDataFatura.AL_ILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_EPOSTANull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_EPOSTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_EPOSTANull()
            Me(Me.tableDataFatura.AL_EPOSTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_TELNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_TELNull()
            Me(Me.tableDataFatura.AL_TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_VERGIDNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_VERGIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_VERGIDNull()
            Me(Me.tableDataFatura.AL_VERGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_VERGINNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AL_VERGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_VERGINNull()
            Me(Me.tableDataFatura.AL_VERGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIRSALIYE_TARIHINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.IRSALIYE_TARIHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIRSALIYE_TARIHINull()
            Me(Me.tableDataFatura.IRSALIYE_TARIHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIRSALIYE_NONull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.IRSALIYE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIRSALIYE_NONull()
            Me(Me.tableDataFatura.IRSALIYE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMTIA_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.EMTIA_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMTIA_TIPINull()
            Me(Me.tableDataFatura.EMTIA_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKARGO_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.KARGO_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKARGO_TIPINull()
            Me(Me.tableDataFatura.KARGO_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsODEME_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.ODEME_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetODEME_TIPINull()
            Me(Me.tableDataFatura.ODEME_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVADE_TARIHINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.VADE_TARIHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVADE_TARIHINull()
            Me(Me.tableDataFatura.VADE_TARIHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAKET_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.PAKET_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAKET_TIPINull()
            Me(Me.tableDataFatura.PAKET_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARCA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.PARCA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARCA_ADETNull()
            Me(Me.tableDataFatura.PARCA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKARGO_HACMINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.KARGO_HACMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKARGO_HACMINull()
            Me(Me.tableDataFatura.KARGO_HACMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIGORTA_ORANNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.SIGORTA_ORANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIGORTA_ORANNull()
            Me(Me.tableDataFatura.SIGORTA_ORANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDV_ORANNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.KDV_ORANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDV_ORANNull()
            Me(Me.tableDataFatura.KDV_ORANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISKONTO_ORANNull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.ISKONTO_ORANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISKONTO_ORANNull()
            Me(Me.tableDataFatura.ISKONTO_ORANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASIMA_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.TASIMA_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASIMA_TUTARINull()
            Me(Me.tableDataFatura.TASIMA_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIGORTA_PRIMINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.SIGORTA_PRIMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIGORTA_PRIMINull()
            Me(Me.tableDataFatura.SIGORTA_PRIMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISKONTO_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.ISKONTO_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISKONTO_TUTARINull()
            Me(Me.tableDataFatura.ISKONTO_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDV_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.KDV_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDV_TUTARINull()
            Me(Me.tableDataFatura.KDV_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRAH_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.MATRAH_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRAH_TUTARINull()
            Me(Me.tableDataFatura.MATRAH_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATURA_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.FATURA_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATURA_TUTARINull()
            Me(Me.tableDataFatura.FATURA_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIKIS_SUBENull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.CIKIS_SUBEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIKIS_SUBENull()
            Me(Me.tableDataFatura.CIKIS_SUBEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVARIS_SUBENull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.VARIS_SUBEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVARIS_SUBENull()
            Me(Me.tableDataFatura.VARIS_SUBEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAKTARMA_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.AKTARMA_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAKTARMA_ADINull()
            Me(Me.tableDataFatura.AKTARMA_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBOLGE_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.BOLGE_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBOLGE_ADINull()
            Me(Me.tableDataFatura.BOLGE_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHAT_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.HAT_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHAT_ADINull()
            Me(Me.tableDataFatura.HAT_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.FIRMA_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_ADINull()
            Me(Me.tableDataFatura.FIRMA_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTUTAR_YAZIYLANull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.TUTAR_YAZIYLAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTUTAR_YAZIYLANull()
            Me(Me.tableDataFatura.TUTAR_YAZIYLAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKULLANICI_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataFatura.KULLANICI_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKULLANICI_ADINull()
            Me(Me.tableDataFatura.KULLANICI_ADIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DataSeferRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataSefer As DataSeferDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataSefer = CType(Me.Table,DataSeferDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEFERDY_REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SEFERDY_REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEFERDY_REF' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SEFERDY_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KISA_ACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.KISA_ACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KISA_ACIKLAMA' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.KISA_ACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEFER_REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.SEFER_REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEFER_REF' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.SEFER_REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REF_KODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.REF_KODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REF_KODU' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.REF_KODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.ATF_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_TARIH' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.ATF_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATF_NUMARA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.ATF_NUMARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATF_NUMARA' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.ATF_NUMARAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAT_NUMARA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.FAT_NUMARAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAT_NUMARA' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.FAT_NUMARAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_UNVANI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataSefer.GN_UNVANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_UNVANI' in table 'DataSefer' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataSefer.GN_UNVANIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
