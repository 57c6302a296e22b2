Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub BirimHareketRowChangeEventHandler(ByVal sender As Object, ByVal e As BirimHareketRowChangeEvent)
    
    Public Delegate Sub DataFaturaRowChangeEventHandler(ByVal sender As Object, ByVal e As DataFaturaRowChangeEvent)
    
    Public Delegate Sub DataHareketRowChangeEventHandler(ByVal sender As Object, ByVal e As DataHareketRowChangeEvent)
    
    Public Delegate Sub DataKasaListeRowChangeEventHandler(ByVal sender As Object, ByVal e As DataKasaListeRowChangeEvent)
    
    Public Delegate Sub DataKasaRowChangeEventHandler(ByVal sender As Object, ByVal e As DataKasaRowChangeEvent)
    
    Public Delegate Sub DataSeferRowChangeEventHandler(ByVal sender As Object, ByVal e As DataSeferRowChangeEvent)
    
    Public Delegate Sub DataStandartRowChangeEventHandler(ByVal sender As Object, ByVal e As DataStandartRowChangeEvent)
    
    Partial Public Class BirimHareketRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBirimHareket = CType(Me.Table,BirimHareketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAPOR_BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.RAPOR_BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAPOR_BASLIK' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.RAPOR_BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIRMA_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.FIRMA_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIRMA_ADI' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.FIRMA_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YAN_BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.YAN_BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YAN_BASLIK' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.YAN_BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TARIH_ARALIGI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.TARIH_ARALIGIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIH_ARALIGI' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.TARIH_ARALIGIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIRIM_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.BIRIM_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRIM_ADI' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.BIRIM_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TARIH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.TARIHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIH' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.TARIHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HESAP_ADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.HESAP_ADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HESAP_ADI' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.HESAP_ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIS_ACIKLAMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.FIS_ACIKLAMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIS_ACIKLAMA' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.FIS_ACIKLAMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GIRIS_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.GIRIS_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GIRIS_TUTARI' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.GIRIS_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CIKIS_TUTARI() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBirimHareket.CIKIS_TUTARIColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIKIS_TUTARI' in table 'BirimHareket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBirimHareket.CIKIS_TUTARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAPOR_BASLIKNull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.RAPOR_BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAPOR_BASLIKNull()
            Me(Me.tableBirimHareket.RAPOR_BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIRMA_ADINull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.FIRMA_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIRMA_ADINull()
            Me(Me.tableBirimHareket.FIRMA_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYAN_BASLIKNull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.YAN_BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYAN_BASLIKNull()
            Me(Me.tableBirimHareket.YAN_BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARIH_ARALIGINull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.TARIH_ARALIGIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARIH_ARALIGINull()
            Me(Me.tableBirimHareket.TARIH_ARALIGIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBIRIM_ADINull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.BIRIM_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBIRIM_ADINull()
            Me(Me.tableBirimHareket.BIRIM_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTARIHNull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.TARIHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTARIHNull()
            Me(Me.tableBirimHareket.TARIHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHESAP_ADINull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.HESAP_ADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHESAP_ADINull()
            Me(Me.tableBirimHareket.HESAP_ADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIS_ACIKLAMANull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.FIS_ACIKLAMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIS_ACIKLAMANull()
            Me(Me.tableBirimHareket.FIS_ACIKLAMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGIRIS_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.GIRIS_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGIRIS_TUTARINull()
            Me(Me.tableBirimHareket.GIRIS_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCIKIS_TUTARINull() As Boolean
            Return Me.IsNull(Me.tableBirimHareket.CIKIS_TUTARIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCIKIS_TUTARINull()
            Me(Me.tableBirimHareket.CIKIS_TUTARIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataFaturaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataFaturaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataFaturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataFaturaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataSeferRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataSeferRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataSeferRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataSeferRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataStandartRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataStandartRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataStandartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataStandartRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataKasaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataKasaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataKasaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataKasaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataHareketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataHareketRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataHareketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataHareketRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataKasaListeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataKasaListeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataKasaListeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataKasaListeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BirimHareketRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BirimHareketRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BirimHareketRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BirimHareketRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
