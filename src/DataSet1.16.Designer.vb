Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataKasaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_UA_TUTARNull()
            Me(Me.tableDataKasa.GN_UA_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_PO_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GN_PO_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_PO_ADETNull()
            Me(Me.tableDataKasa.GN_PO_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_UA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GN_UA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_UA_ADETNull()
            Me(Me.tableDataKasa.GN_UA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_TP_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GN_TP_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_TP_TUTARNull()
            Me(Me.tableDataKasa.GN_TP_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_TP_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GN_TP_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_TP_ADETNull()
            Me(Me.tableDataKasa.GN_TP_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGN_TAH_TP_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GN_TAH_TP_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGN_TAH_TP_TUTARNull()
            Me(Me.tableDataKasa.GN_TAH_TP_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNTH_PO_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GNTH_PO_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNTH_PO_TUTARNull()
            Me(Me.tableDataKasa.GNTH_PO_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNTH_UA_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GNTH_UA_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNTH_UA_TUTARNull()
            Me(Me.tableDataKasa.GNTH_UA_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNTH_PO_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GNTH_PO_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNTH_PO_ADETNull()
            Me(Me.tableDataKasa.GNTH_PO_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNTH_UA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GNTH_UA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNTH_UA_ADETNull()
            Me(Me.tableDataKasa.GNTH_UA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNTH_TP_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GNTH_TP_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNTH_TP_ADETNull()
            Me(Me.tableDataKasa.GNTH_TP_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGNTH_TP_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.GNTH_TP_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGNTH_TP_TUTARNull()
            Me(Me.tableDataKasa.GNTH_TP_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDE_PO_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DE_PO_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDE_PO_TUTARNull()
            Me(Me.tableDataKasa.DE_PO_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDE_UA_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DE_UA_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDE_UA_TUTARNull()
            Me(Me.tableDataKasa.DE_UA_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDE_PO_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DE_PO_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDE_PO_ADETNull()
            Me(Me.tableDataKasa.DE_PO_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDE_UA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DE_UA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDE_UA_ADETNull()
            Me(Me.tableDataKasa.DE_UA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDE_TP_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DE_TP_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDE_TP_TUTARNull()
            Me(Me.tableDataKasa.DE_TP_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDE_TP_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DE_TP_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDE_TP_ADETNull()
            Me(Me.tableDataKasa.DE_TP_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDE_NAKIT_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DE_NAKIT_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDE_NAKIT_TUTARNull()
            Me(Me.tableDataKasa.DE_NAKIT_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDETH_PO_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DETH_PO_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDETH_PO_TUTARNull()
            Me(Me.tableDataKasa.DETH_PO_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDETH_UA_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DETH_UA_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDETH_UA_TUTARNull()
            Me(Me.tableDataKasa.DETH_UA_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDETH_PO_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DETH_PO_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDETH_PO_ADETNull()
            Me(Me.tableDataKasa.DETH_PO_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDETH_UA_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DETH_UA_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDETH_UA_ADETNull()
            Me(Me.tableDataKasa.DETH_UA_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDETH_TP_ADETNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DETH_TP_ADETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDETH_TP_ADETNull()
            Me(Me.tableDataKasa.DETH_TP_ADETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDETH_TP_TUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasa.DETH_TP_TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDETH_TP_TUTARNull()
            Me(Me.tableDataKasa.DETH_TP_TUTARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataHareketRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataHareket As DataHareketDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataHareket = CType(Me.Table,DataHareketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDataHareket.TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIH' in table 'DataHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataHareket.TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HESAP_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataHareket.HESAP_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HESAP_ADI' in table 'DataHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataHareket.HESAP_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIS_ACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataHareket.FIS_ACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIS_ACIKLAMA' in table 'DataHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataHareket.FIS_ACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TUTAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataHareket.TUTARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUTAR' in table 'DataHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataHareket.TUTARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARIHNull() As Boolean
            Return Me.IsNull(Me.tableDataHareket.TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARIHNull()
            Me(Me.tableDataHareket.TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHESAP_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataHareket.HESAP_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHESAP_ADINull()
            Me(Me.tableDataHareket.HESAP_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIS_ACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tableDataHareket.FIS_ACIKLAMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIS_ACIKLAMANull()
            Me(Me.tableDataHareket.FIS_ACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTUTARNull() As Boolean
            Return Me.IsNull(Me.tableDataHareket.TUTARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTUTARNull()
            Me(Me.tableDataHareket.TUTARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataKasaListeRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataKasaListe As DataKasaListeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataKasaListe = CType(Me.Table,DataKasaListeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAPOR_BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.RAPOR_BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAPOR_BASLIK' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.RAPOR_BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YAN_BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.YAN_BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YAN_BASLIK' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.YAN_BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.FIRMA_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRMA_ADI' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.FIRMA_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIRIM_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.BIRIM_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRIM_ADI' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.BIRIM_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TARIH_ARALIGI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.TARIH_ARALIGIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIH_ARALIGI' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.TARIH_ARALIGIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEVIR_TAHSILAT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.DEVIR_TAHSILATColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEVIR_TAHSILAT' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.DEVIR_TAHSILATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEVIR_GIRISLER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.DEVIR_GIRISLERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEVIR_GIRISLER' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.DEVIR_GIRISLERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEVIR_CIKISLAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.DEVIR_CIKISLARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEVIR_CIKISLAR' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.DEVIR_CIKISLARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUNLUK_TAHSILAT() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.GUNLUK_TAHSILATColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUNLUK_TAHSILAT' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.GUNLUK_TAHSILATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUNLUK_GIRISLER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.GUNLUK_GIRISLERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUNLUK_GIRISLER' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.GUNLUK_GIRISLERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUNLUK_CIKISLAR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDataKasaListe.GUNLUK_CIKISLARColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUNLUK_CIKISLAR' in table 'DataKasaListe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataKasaListe.GUNLUK_CIKISLARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAPOR_BASLIKNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.RAPOR_BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAPOR_BASLIKNull()
            Me(Me.tableDataKasaListe.RAPOR_BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYAN_BASLIKNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.YAN_BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYAN_BASLIKNull()
            Me(Me.tableDataKasaListe.YAN_BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.FIRMA_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_ADINull()
            Me(Me.tableDataKasaListe.FIRMA_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIRIM_ADINull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.BIRIM_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIRIM_ADINull()
            Me(Me.tableDataKasaListe.BIRIM_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARIH_ARALIGINull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.TARIH_ARALIGIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARIH_ARALIGINull()
            Me(Me.tableDataKasaListe.TARIH_ARALIGIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEVIR_TAHSILATNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.DEVIR_TAHSILATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEVIR_TAHSILATNull()
            Me(Me.tableDataKasaListe.DEVIR_TAHSILATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEVIR_GIRISLERNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.DEVIR_GIRISLERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEVIR_GIRISLERNull()
            Me(Me.tableDataKasaListe.DEVIR_GIRISLERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEVIR_CIKISLARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.DEVIR_CIKISLARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEVIR_CIKISLARNull()
            Me(Me.tableDataKasaListe.DEVIR_CIKISLARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUNLUK_TAHSILATNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.GUNLUK_TAHSILATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUNLUK_TAHSILATNull()
            Me(Me.tableDataKasaListe.GUNLUK_TAHSILATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUNLUK_GIRISLERNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.GUNLUK_GIRISLERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUNLUK_GIRISLERNull()
            Me(Me.tableDataKasaListe.GUNLUK_GIRISLERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUNLUK_CIKISLARNull() As Boolean
            Return Me.IsNull(Me.tableDataKasaListe.GUNLUK_CIKISLARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUNLUK_CIKISLARNull()
            Me(Me.tableDataKasaListe.GUNLUK_CIKISLARColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BirimHareketRow
        Inherits Global.System.Data.DataRow
        
        Private tableBirimHareket As BirimHareketDataTable
        
    End Class
    
End Class
