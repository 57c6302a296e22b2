Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataKasaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_PO_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GN_PO_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_PO_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GN_PO_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_UA_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GN_UA_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_UA_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GN_UA_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_PO_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GN_PO_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_PO_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GN_PO_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_UA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GN_UA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_UA_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GN_UA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_TP_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GN_TP_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_TP_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GN_TP_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_TP_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GN_TP_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_TP_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GN_TP_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GN_TAH_TP_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GN_TAH_TP_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GN_TAH_TP_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GN_TAH_TP_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNTH_PO_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GNTH_PO_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GNTH_PO_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GNTH_PO_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNTH_UA_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GNTH_UA_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GNTH_UA_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GNTH_UA_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNTH_PO_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GNTH_PO_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GNTH_PO_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GNTH_PO_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNTH_UA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GNTH_UA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GNTH_UA_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GNTH_UA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNTH_TP_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GNTH_TP_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GNTH_TP_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GNTH_TP_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GNTH_TP_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.GNTH_TP_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GNTH_TP_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.GNTH_TP_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DE_PO_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DE_PO_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE_PO_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DE_PO_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DE_UA_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DE_UA_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE_UA_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DE_UA_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DE_PO_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DE_PO_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE_PO_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DE_PO_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DE_UA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DE_UA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE_UA_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DE_UA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DE_TP_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DE_TP_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE_TP_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DE_TP_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DE_TP_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DE_TP_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE_TP_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DE_TP_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DE_NAKIT_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DE_NAKIT_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DE_NAKIT_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DE_NAKIT_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETH_PO_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DETH_PO_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETH_PO_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DETH_PO_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETH_UA_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DETH_UA_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETH_UA_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DETH_UA_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETH_PO_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DETH_PO_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETH_PO_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DETH_PO_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETH_UA_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DETH_UA_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETH_UA_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DETH_UA_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETH_TP_ADET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DETH_TP_ADETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETH_TP_ADET' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DETH_TP_ADETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DETH_TP_TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasa.DETH_TP_TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DETH_TP_TUTAR' in table 'DataKasa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasa.DETH_TP_TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAPOR_BASLIKNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.RAPOR_BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAPOR_BASLIKNull()
            Me(Me.tableDataKasa.RAPOR_BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASLA_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.BASLA_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASLA_TARIHNull()
            Me(Me.tableDataKasa.BASLA_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBITTIS_TARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.BITTIS_TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBITTIS_TARIHNull()
            Me(Me.tableDataKasa.BITTIS_TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIRIM_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.BIRIM_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIRIM_ADINull()
            Me(Me.tableDataKasa.BIRIM_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIRIM_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.BIRIM_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIRIM_ADRESNull()
            Me(Me.tableDataKasa.BIRIM_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGIRIS_TUTARIDANull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GIRIS_TUTARIDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGIRIS_TUTARIDANull()
            Me(Me.tableDataKasa.GIRIS_TUTARIDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIKIS_TUTARIDANull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.CIKIS_TUTARIDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIKIS_TUTARIDANull()
            Me(Me.tableDataKasa.CIKIS_TUTARIDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGIRIS_TUTARIGNNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GIRIS_TUTARIGNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGIRIS_TUTARIGNNull()
            Me(Me.tableDataKasa.GIRIS_TUTARIGNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIKIS_TUTARIGNNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.CIKIS_TUTARIGNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIKIS_TUTARIGNNull()
            Me(Me.tableDataKasa.CIKIS_TUTARIGNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGIRIS_TUTARIDENull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GIRIS_TUTARIDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGIRIS_TUTARIDENull()
            Me(Me.tableDataKasa.GIRIS_TUTARIDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIKIS_TUTARIDENull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.CIKIS_TUTARIDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIKIS_TUTARIDENull()
            Me(Me.tableDataKasa.CIKIS_TUTARIDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDA_PO_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DA_PO_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDA_PO_TUTARNull()
            Me(Me.tableDataKasa.DA_PO_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDA_UA_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DA_UA_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDA_UA_TUTARNull()
            Me(Me.tableDataKasa.DA_UA_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDA_PO_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DA_PO_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDA_PO_ADETNull()
            Me(Me.tableDataKasa.DA_PO_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDA_UA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DA_UA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDA_UA_ADETNull()
            Me(Me.tableDataKasa.DA_UA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDA_TP_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DA_TP_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDA_TP_TUTARNull()
            Me(Me.tableDataKasa.DA_TP_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDA_TP_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DA_TP_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDA_TP_ADETNull()
            Me(Me.tableDataKasa.DA_TP_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDA_NAKIT_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DA_NAKIT_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDA_NAKIT_TUTARNull()
            Me(Me.tableDataKasa.DA_NAKIT_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATH_PO_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DATH_PO_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATH_PO_TUTARNull()
            Me(Me.tableDataKasa.DATH_PO_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATH_UA_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DATH_UA_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATH_UA_TUTARNull()
            Me(Me.tableDataKasa.DATH_UA_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATH_PO_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DATH_PO_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATH_PO_ADETNull()
            Me(Me.tableDataKasa.DATH_PO_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATH_UA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DATH_UA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATH_UA_ADETNull()
            Me(Me.tableDataKasa.DATH_UA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATH_TP_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DATH_TP_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATH_TP_ADETNull()
            Me(Me.tableDataKasa.DATH_TP_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATH_TP_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DATH_TP_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATH_TP_TUTARNull()
            Me(Me.tableDataKasa.DATH_TP_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_PO_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GN_PO_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_PO_TUTARNull()
            Me(Me.tableDataKasa.GN_PO_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_UA_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GN_UA_TUTARColumn)
        End Function
        
    End Class
    
End Class
