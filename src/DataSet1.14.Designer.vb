Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataStandartRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_VERGIDNull()
            Me(Me.tableDataStandart.AL_VERGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAL_VERGINNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AL_VERGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAL_VERGINNull()
            Me(Me.tableDataStandart.AL_VERGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIRSALIYE_TARIHINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.IRSALIYE_TARIHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIRSALIYE_TARIHINull()
            Me(Me.tableDataStandart.IRSALIYE_TARIHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIRSALIYE_NONull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.IRSALIYE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIRSALIYE_NONull()
            Me(Me.tableDataStandart.IRSALIYE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMTIA_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.EMTIA_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMTIA_TIPINull()
            Me(Me.tableDataStandart.EMTIA_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKARGO_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.KARGO_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKARGO_TIPINull()
            Me(Me.tableDataStandart.KARGO_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsODEME_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.ODEME_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetODEME_TIPINull()
            Me(Me.tableDataStandart.ODEME_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVADE_TARIHINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.VADE_TARIHIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVADE_TARIHINull()
            Me(Me.tableDataStandart.VADE_TARIHIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAKET_TIPINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.PAKET_TIPIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAKET_TIPINull()
            Me(Me.tableDataStandart.PAKET_TIPIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARCA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.PARCA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARCA_ADETNull()
            Me(Me.tableDataStandart.PARCA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKARGO_HACMINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.KARGO_HACMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKARGO_HACMINull()
            Me(Me.tableDataStandart.KARGO_HACMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIGORTA_ORANNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.SIGORTA_ORANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIGORTA_ORANNull()
            Me(Me.tableDataStandart.SIGORTA_ORANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDV_ORANNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.KDV_ORANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDV_ORANNull()
            Me(Me.tableDataStandart.KDV_ORANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISKONTO_ORANNull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.ISKONTO_ORANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISKONTO_ORANNull()
            Me(Me.tableDataStandart.ISKONTO_ORANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASIMA_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.TASIMA_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASIMA_TUTARINull()
            Me(Me.tableDataStandart.TASIMA_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIGORTA_PRIMINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.SIGORTA_PRIMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIGORTA_PRIMINull()
            Me(Me.tableDataStandart.SIGORTA_PRIMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISKONTO_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.ISKONTO_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISKONTO_TUTARINull()
            Me(Me.tableDataStandart.ISKONTO_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKDV_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.KDV_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKDV_TUTARINull()
            Me(Me.tableDataStandart.KDV_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRAH_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.MATRAH_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRAH_TUTARINull()
            Me(Me.tableDataStandart.MATRAH_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFATURA_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.FATURA_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFATURA_TUTARINull()
            Me(Me.tableDataStandart.FATURA_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIKIS_SUBENull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.CIKIS_SUBEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIKIS_SUBENull()
            Me(Me.tableDataStandart.CIKIS_SUBEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVARIS_SUBENull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.VARIS_SUBEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVARIS_SUBENull()
            Me(Me.tableDataStandart.VARIS_SUBEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAKTARMA_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.AKTARMA_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAKTARMA_ADINull()
            Me(Me.tableDataStandart.AKTARMA_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBOLGE_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.BOLGE_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBOLGE_ADINull()
            Me(Me.tableDataStandart.BOLGE_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHAT_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.HAT_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHAT_ADINull()
            Me(Me.tableDataStandart.HAT_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.FIRMA_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_ADINull()
            Me(Me.tableDataStandart.FIRMA_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTUTAR_YAZIYLANull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.TUTAR_YAZIYLAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTUTAR_YAZIYLANull()
            Me(Me.tableDataStandart.TUTAR_YAZIYLAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKULLANICI_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataStandart.KULLANICI_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKULLANICI_ADINull()
            Me(Me.tableDataStandart.KULLANICI_ADIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DataKasaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataKasa As DataKasaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataKasa = CType(Me.Table,DataKasaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAPOR_BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.RAPOR_BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAPOR_BASLIK' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.RAPOR_BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASLA_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.BASLA_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASLA_TARIH' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.BASLA_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BITTIS_TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.BITTIS_TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BITTIS_TARIH' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.BITTIS_TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIRIM_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.BIRIM_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRIM_ADI' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.BIRIM_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIRIM_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.BIRIM_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRIM_ADRES' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.BIRIM_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GIRIS_TUTARIDA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GIRIS_TUTARIDAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GIRIS_TUTARIDA' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GIRIS_TUTARIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIKIS_TUTARIDA() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.CIKIS_TUTARIDAColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIKIS_TUTARIDA' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.CIKIS_TUTARIDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GIRIS_TUTARIGN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GIRIS_TUTARIGNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GIRIS_TUTARIGN' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GIRIS_TUTARIGNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIKIS_TUTARIGN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.CIKIS_TUTARIGNColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIKIS_TUTARIGN' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.CIKIS_TUTARIGNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GIRIS_TUTARIDE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GIRIS_TUTARIDEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GIRIS_TUTARIDE' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GIRIS_TUTARIDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIKIS_TUTARIDE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.CIKIS_TUTARIDEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIKIS_TUTARIDE' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.CIKIS_TUTARIDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA_PO_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DA_PO_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA_PO_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DA_PO_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA_UA_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DA_UA_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA_UA_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DA_UA_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA_PO_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DA_PO_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA_PO_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DA_PO_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA_UA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DA_UA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA_UA_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DA_UA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA_TP_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DA_TP_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA_TP_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DA_TP_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA_TP_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DA_TP_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA_TP_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DA_TP_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA_NAKIT_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DA_NAKIT_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA_NAKIT_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DA_NAKIT_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATH_PO_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DATH_PO_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATH_PO_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DATH_PO_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATH_UA_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DATH_UA_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATH_UA_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DATH_UA_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATH_PO_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DATH_PO_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATH_PO_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DATH_PO_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATH_UA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DATH_UA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATH_UA_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DATH_UA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATH_TP_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DATH_TP_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATH_TP_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DATH_TP_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATH_TP_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DATH_TP_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATH_TP_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DATH_TP_TUTARColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
