Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataSeferDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataSeferRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataSeferRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DataSeferRowChangedEvent) Is Nothing) Then
                RaiseEvent DataSeferRowChanged(Me, New DataSeferRowChangeEvent(CType(e.Row,DataSeferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DataSeferRowChangingEvent) Is Nothing) Then
                RaiseEvent DataSeferRowChanging(Me, New DataSeferRowChangeEvent(CType(e.Row,DataSeferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DataSeferRowDeletedEvent) Is Nothing) Then
                RaiseEvent DataSeferRowDeleted(Me, New DataSeferRowChangeEvent(CType(e.Row,DataSeferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DataSeferRowDeletingEvent) Is Nothing) Then
                RaiseEvent DataSeferRowDeleting(Me, New DataSeferRowChangeEvent(CType(e.Row,DataSeferRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDataSeferRow(ByVal row As DataSeferRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DataSeferDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataStandartDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataStandartRow)
        
        Private columnRAPOR_BASLIK As Global.System.Data.DataColumn
        
        Private columnYAN_BASLIK As Global.System.Data.DataColumn
        
        Private columnBASLA_TARIH As Global.System.Data.DataColumn
        
        Private columnBITTIS_TARIH As Global.System.Data.DataColumn
        
        Private columnBIRIM_ADI As Global.System.Data.DataColumn
        
        Private columnBIRIM_ADRES As Global.System.Data.DataColumn
        
        Private columnREF_KODU As Global.System.Data.DataColumn
        
        Private columnATF_TARIH As Global.System.Data.DataColumn
        
        Private columnATF_SERI As Global.System.Data.DataColumn
        
        Private columnATF_NO As Global.System.Data.DataColumn
        
        Private columnFATURA_SERI As Global.System.Data.DataColumn
        
        Private columnFATURA_NO As Global.System.Data.DataColumn
        
        Private columnGN_UNVANI As Global.System.Data.DataColumn
        
        Private columnGN_ADRES As Global.System.Data.DataColumn
        
        Private columnGN_ILCE As Global.System.Data.DataColumn
        
        Private columnGN_IL As Global.System.Data.DataColumn
        
        Private columnGN_EPOSTA As Global.System.Data.DataColumn
        
        Private columnGN_TEL As Global.System.Data.DataColumn
        
        Private columnGN_VERGID As Global.System.Data.DataColumn
        
        Private columnGN_VERGIN As Global.System.Data.DataColumn
        
        Private columnAL_UNVANI As Global.System.Data.DataColumn
        
        Private columnAL_ADRES As Global.System.Data.DataColumn
        
        Private columnAL_ILCE As Global.System.Data.DataColumn
        
        Private columnAL_IL As Global.System.Data.DataColumn
        
        Private columnAL_EPOSTA As Global.System.Data.DataColumn
        
        Private columnAL_TEL As Global.System.Data.DataColumn
        
        Private columnAL_VERGID As Global.System.Data.DataColumn
        
        Private columnAL_VERGIN As Global.System.Data.DataColumn
        
        Private columnIRSALIYE_TARIHI As Global.System.Data.DataColumn
        
        Private columnIRSALIYE_NO As Global.System.Data.DataColumn
        
        Private columnEMTIA_TIPI As Global.System.Data.DataColumn
        
        Private columnKARGO_TIPI As Global.System.Data.DataColumn
        
        Private columnODEME_TIPI As Global.System.Data.DataColumn
        
        Private columnVADE_TARIHI As Global.System.Data.DataColumn
        
        Private columnPAKET_TIPI As Global.System.Data.DataColumn
        
        Private columnPARCA_ADET As Global.System.Data.DataColumn
        
        Private columnKARGO_HACMI As Global.System.Data.DataColumn
        
        Private columnSIGORTA_ORAN As Global.System.Data.DataColumn
        
        Private columnKDV_ORAN As Global.System.Data.DataColumn
        
        Private columnISKONTO_ORAN As Global.System.Data.DataColumn
        
        Private columnTASIMA_TUTARI As Global.System.Data.DataColumn
        
        Private columnSIGORTA_PRIMI As Global.System.Data.DataColumn
        
        Private columnISKONTO_TUTARI As Global.System.Data.DataColumn
        
        Private columnKDV_TUTARI As Global.System.Data.DataColumn
        
        Private columnMATRAH_TUTARI As Global.System.Data.DataColumn
        
        Private columnFATURA_TUTARI As Global.System.Data.DataColumn
        
        Private columnCIKIS_SUBE As Global.System.Data.DataColumn
        
        Private columnVARIS_SUBE As Global.System.Data.DataColumn
        
        Private columnAKTARMA_ADI As Global.System.Data.DataColumn
        
        Private columnBOLGE_ADI As Global.System.Data.DataColumn
        
        Private columnHAT_ADI As Global.System.Data.DataColumn
        
        Private columnFIRMA_ADI As Global.System.Data.DataColumn
        
        Private columnTUTAR_YAZIYLA As Global.System.Data.DataColumn
        
        Private columnKULLANICI_ADI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataStandart"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RAPOR_BASLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAPOR_BASLIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YAN_BASLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYAN_BASLIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BASLA_TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASLA_TARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BITTIS_TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBITTIS_TARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIRIM_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIRIM_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIRIM_ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIRIM_ADRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REF_KODUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREF_KODU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATF_TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATF_TARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATF_SERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATF_SERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATF_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATF_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATURA_SERIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATURA_SERI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATURA_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATURA_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_UNVANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_UNVANI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_ADRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_ILCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_ILCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_ILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_IL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_EPOSTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_EPOSTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_VERGIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_VERGID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_VERGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_VERGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_UNVANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_UNVANI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_ADRES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_ILCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_ILCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_ILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_IL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_EPOSTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_EPOSTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_TEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_VERGIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_VERGID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_VERGINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_VERGIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IRSALIYE_TARIHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIRSALIYE_TARIHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IRSALIYE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIRSALIYE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMTIA_TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMTIA_TIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KARGO_TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKARGO_TIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ODEME_TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnODEME_TIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VADE_TARIHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVADE_TARIHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAKET_TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAKET_TIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARCA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARCA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KARGO_HACMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKARGO_HACMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIGORTA_ORANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIGORTA_ORAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KDV_ORANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDV_ORAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISKONTO_ORANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISKONTO_ORAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASIMA_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASIMA_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIGORTA_PRIMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIGORTA_PRIMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ISKONTO_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISKONTO_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KDV_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDV_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATRAH_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATRAH_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATURA_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATURA_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIKIS_SUBEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIKIS_SUBE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VARIS_SUBEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVARIS_SUBE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AKTARMA_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAKTARMA_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BOLGE_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOLGE_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HAT_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHAT_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIRMA_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TUTAR_YAZIYLAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTUTAR_YAZIYLA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KULLANICI_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKULLANICI_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataStandartRow
            Get
                Return CType(Me.Rows(index),DataStandartRow)
            End Get
        End Property
        
        Public Event DataStandartRowChanging As DataStandartRowChangeEventHandler
        
        Public Event DataStandartRowChanged As DataStandartRowChangeEventHandler
        
        Public Event DataStandartRowDeleting As DataStandartRowChangeEventHandler
        
        Public Event DataStandartRowDeleted As DataStandartRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDataStandartRow(ByVal row As DataStandartRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDataStandartRow( _
                    ByVal RAPOR_BASLIK As String,  _
                    ByVal YAN_BASLIK As String,  _
                    ByVal BASLA_TARIH As Date,  _
                    ByVal BITTIS_TARIH As Date,  _
                    ByVal BIRIM_ADI As String,  _
                    ByVal BIRIM_ADRES As String,  _
                    ByVal REF_KODU As String,  _
                    ByVal ATF_TARIH As Date,  _
                    ByVal ATF_SERI As String,  _
                    ByVal ATF_NO As String,  _
                    ByVal FATURA_SERI As String,  _
                    ByVal FATURA_NO As String,  _
                    ByVal GN_UNVANI As String,  _
                    ByVal GN_ADRES As String,  _
                    ByVal GN_ILCE As String,  _
                    ByVal GN_IL As String,  _
                    ByVal GN_EPOSTA As String,  _
                    ByVal GN_TEL As String,  _
                    ByVal GN_VERGID As String,  _
                    ByVal GN_VERGIN As String,  _
                    ByVal AL_UNVANI As String,  _
                    ByVal AL_ADRES As String,  _
                    ByVal AL_ILCE As String,  _
                    ByVal AL_IL As String,  _
                    ByVal AL_EPOSTA As String,  _
                    ByVal AL_TEL As String,  _
                    ByVal AL_VERGID As String,  _
                    ByVal AL_VERGIN As String,  _
                    ByVal IRSALIYE_TARIHI As Date,  _
                    ByVal IRSALIYE_NO As String,  _
                    ByVal EMTIA_TIPI As String,  _
                    ByVal KARGO_TIPI As String,  _
                    ByVal ODEME_TIPI As String,  _
                    ByVal VADE_TARIHI As Date,  _
                    ByVal PAKET_TIPI As String,  _
                    ByVal PARCA_ADET As Short,  _
                    ByVal KARGO_HACMI As Short,  _
                    ByVal SIGORTA_ORAN As Short,  _
                    ByVal KDV_ORAN As Short,  _
                    ByVal ISKONTO_ORAN As Short,  _
                    ByVal TASIMA_TUTARI As Short,  _
                    ByVal SIGORTA_PRIMI As Short,  _
                    ByVal ISKONTO_TUTARI As Short,  _
                    ByVal KDV_TUTARI As Short,  _
                    ByVal MATRAH_TUTARI As Short,  _
                    ByVal FATURA_TUTARI As Short,  _
                    ByVal CIKIS_SUBE As String,  _
                    ByVal VARIS_SUBE As String,  _
                    ByVal AKTARMA_ADI As String,  _
                    ByVal BOLGE_ADI As String,  _
                    ByVal HAT_ADI As String,  _
                    ByVal FIRMA_ADI As String,  _
                    ByVal TUTAR_YAZIYLA As String,  _
                    ByVal KULLANICI_ADI As String) As DataStandartRow
            Dim rowDataStandartRow As DataStandartRow = CType(Me.NewRow,DataStandartRow)
            Dim columnValuesArray() As Object = New Object() {RAPOR_BASLIK, YAN_BASLIK, BASLA_TARIH, BITTIS_TARIH, BIRIM_ADI, BIRIM_ADRES, REF_KODU, ATF_TARIH, ATF_SERI, ATF_NO, FATURA_SERI, FATURA_NO, GN_UNVANI, GN_ADRES, GN_ILCE, GN_IL, GN_EPOSTA, GN_TEL, GN_VERGID, GN_VERGIN, AL_UNVANI, AL_ADRES, AL_ILCE, AL_IL, AL_EPOSTA, AL_TEL, AL_VERGID, AL_VERGIN, IRSALIYE_TARIHI, IRSALIYE_NO, EMTIA_TIPI, KARGO_TIPI, ODEME_TIPI, VADE_TARIHI, PAKET_TIPI, PARCA_ADET, KARGO_HACMI, SIGORTA_ORAN, KDV_ORAN, ISKONTO_ORAN, TASIMA_TUTARI, SIGORTA_PRIMI, ISKONTO_TUTARI, KDV_TUTARI, MATRAH_TUTARI, FATURA_TUTARI, CIKIS_SUBE, VARIS_SUBE, AKTARMA_ADI, BOLGE_ADI, HAT_ADI, FIRMA_ADI, TUTAR_YAZIYLA, KULLANICI_ADI}
            rowDataStandartRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataStandartRow)
            Return rowDataStandartRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataStandartDataTable = CType(MyBase.Clone,DataStandartDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataStandartDataTable()
        End Function
        
    End Class
    
End Class
