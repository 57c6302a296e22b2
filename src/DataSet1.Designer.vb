Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableDataFatura As DataFaturaDataTable
    
    Private tableDataSefer As DataSeferDataTable
    
    Private tableDataStandart As DataStandartDataTable
    
    Private tableDataKasa As DataKasaDataTable
    
    Private tableDataHareket As DataHareketDataTable
    
    Private tableDataKasaListe As DataKasaListeDataTable
    
    Private tableBirimHareket As BirimHareketDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DataFatura")) Is Nothing) Then
                MyBase.Tables.Add(New DataFaturaDataTable(ds.Tables("DataFatura")))
            End If
            If (Not (ds.Tables("DataSefer")) Is Nothing) Then
                MyBase.Tables.Add(New DataSeferDataTable(ds.Tables("DataSefer")))
            End If
            If (Not (ds.Tables("DataStandart")) Is Nothing) Then
                MyBase.Tables.Add(New DataStandartDataTable(ds.Tables("DataStandart")))
            End If
            If (Not (ds.Tables("DataKasa")) Is Nothing) Then
                MyBase.Tables.Add(New DataKasaDataTable(ds.Tables("DataKasa")))
            End If
            If (Not (ds.Tables("DataHareket")) Is Nothing) Then
                MyBase.Tables.Add(New DataHareketDataTable(ds.Tables("DataHareket")))
            End If
            If (Not (ds.Tables("DataKasaListe")) Is Nothing) Then
                MyBase.Tables.Add(New DataKasaListeDataTable(ds.Tables("DataKasaListe")))
            End If
            If (Not (ds.Tables("BirimHareket")) Is Nothing) Then
                MyBase.Tables.Add(New BirimHareketDataTable(ds.Tables("BirimHareket")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataFatura() As DataFaturaDataTable
        Get
            Return Me.tableDataFatura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataSefer() As DataSeferDataTable
        Get
            Return Me.tableDataSefer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataStandart() As DataStandartDataTable
        Get
            Return Me.tableDataStandart
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataKasa() As DataKasaDataTable
        Get
            Return Me.tableDataKasa
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataHareket() As DataHareketDataTable
        Get
            Return Me.tableDataHareket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataKasaListe() As DataKasaListeDataTable
        Get
            Return Me.tableDataKasaListe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BirimHareket() As BirimHareketDataTable
        Get
            Return Me.tableBirimHareket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DataFatura")) Is Nothing) Then
                MyBase.Tables.Add(New DataFaturaDataTable(ds.Tables("DataFatura")))
            End If
            If (Not (ds.Tables("DataSefer")) Is Nothing) Then
                MyBase.Tables.Add(New DataSeferDataTable(ds.Tables("DataSefer")))
            End If
            If (Not (ds.Tables("DataStandart")) Is Nothing) Then
                MyBase.Tables.Add(New DataStandartDataTable(ds.Tables("DataStandart")))
            End If
            If (Not (ds.Tables("DataKasa")) Is Nothing) Then
                MyBase.Tables.Add(New DataKasaDataTable(ds.Tables("DataKasa")))
            End If
            If (Not (ds.Tables("DataHareket")) Is Nothing) Then
                MyBase.Tables.Add(New DataHareketDataTable(ds.Tables("DataHareket")))
            End If
            If (Not (ds.Tables("DataKasaListe")) Is Nothing) Then
                MyBase.Tables.Add(New DataKasaListeDataTable(ds.Tables("DataKasaListe")))
            End If
            If (Not (ds.Tables("BirimHareket")) Is Nothing) Then
                MyBase.Tables.Add(New BirimHareketDataTable(ds.Tables("BirimHareket")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDataFatura = CType(MyBase.Tables("DataFatura"),DataFaturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataFatura) Is Nothing) Then
                Me.tableDataFatura.InitVars
            End If
        End If
        Me.tableDataSefer = CType(MyBase.Tables("DataSefer"),DataSeferDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataSefer) Is Nothing) Then
                Me.tableDataSefer.InitVars
            End If
        End If
        Me.tableDataStandart = CType(MyBase.Tables("DataStandart"),DataStandartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataStandart) Is Nothing) Then
                Me.tableDataStandart.InitVars
            End If
        End If
        Me.tableDataKasa = CType(MyBase.Tables("DataKasa"),DataKasaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataKasa) Is Nothing) Then
                Me.tableDataKasa.InitVars
            End If
        End If
        Me.tableDataHareket = CType(MyBase.Tables("DataHareket"),DataHareketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataHareket) Is Nothing) Then
                Me.tableDataHareket.InitVars
            End If
        End If
        Me.tableDataKasaListe = CType(MyBase.Tables("DataKasaListe"),DataKasaListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataKasaListe) Is Nothing) Then
                Me.tableDataKasaListe.InitVars
            End If
        End If
        Me.tableBirimHareket = CType(MyBase.Tables("BirimHareket"),BirimHareketDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBirimHareket) Is Nothing) Then
                Me.tableBirimHareket.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDataFatura = New DataFaturaDataTable()
        MyBase.Tables.Add(Me.tableDataFatura)
        Me.tableDataSefer = New DataSeferDataTable()
        MyBase.Tables.Add(Me.tableDataSefer)
        Me.tableDataStandart = New DataStandartDataTable()
        MyBase.Tables.Add(Me.tableDataStandart)
        Me.tableDataKasa = New DataKasaDataTable()
        MyBase.Tables.Add(Me.tableDataKasa)
        Me.tableDataHareket = New DataHareketDataTable()
        MyBase.Tables.Add(Me.tableDataHareket)
        Me.tableDataKasaListe = New DataKasaListeDataTable()
        MyBase.Tables.Add(Me.tableDataKasaListe)
        Me.tableBirimHareket = New BirimHareketDataTable()
        MyBase.Tables.Add(Me.tableBirimHareket)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataFatura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataSefer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataStandart() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataKasa() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataHareket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDataKasaListe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBirimHareket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataFaturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataFaturaRow)
        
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
        
        Public Event DataFaturaRowChanging As DataFaturaRowChangeEventHandler
        
        Public Event DataFaturaRowChanged As DataFaturaRowChangeEventHandler
        
        Public Event DataFaturaRowDeleting As DataFaturaRowChangeEventHandler
        
        Public Event DataFaturaRowDeleted As DataFaturaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataFatura"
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
        
    End Class
    
End Class
