Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataKasaListeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataKasaListeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRAPOR_BASLIK = MyBase.Columns("RAPOR_BASLIK")
            Me.columnYAN_BASLIK = MyBase.Columns("YAN_BASLIK")
            Me.columnFIRMA_ADI = MyBase.Columns("FIRMA_ADI")
            Me.columnBIRIM_ADI = MyBase.Columns("BIRIM_ADI")
            Me.columnTARIH_ARALIGI = MyBase.Columns("TARIH_ARALIGI")
            Me.columnDEVIR_TAHSILAT = MyBase.Columns("DEVIR_TAHSILAT")
            Me.columnDEVIR_GIRISLER = MyBase.Columns("DEVIR_GIRISLER")
            Me.columnDEVIR_CIKISLAR = MyBase.Columns("DEVIR_CIKISLAR")
            Me.columnGUNLUK_TAHSILAT = MyBase.Columns("GUNLUK_TAHSILAT")
            Me.columnGUNLUK_GIRISLER = MyBase.Columns("GUNLUK_GIRISLER")
            Me.columnGUNLUK_CIKISLAR = MyBase.Columns("GUNLUK_CIKISLAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRAPOR_BASLIK = New Global.System.Data.DataColumn("RAPOR_BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAPOR_BASLIK)
            Me.columnYAN_BASLIK = New Global.System.Data.DataColumn("YAN_BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYAN_BASLIK)
            Me.columnFIRMA_ADI = New Global.System.Data.DataColumn("FIRMA_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_ADI)
            Me.columnBIRIM_ADI = New Global.System.Data.DataColumn("BIRIM_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM_ADI)
            Me.columnTARIH_ARALIGI = New Global.System.Data.DataColumn("TARIH_ARALIGI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIH_ARALIGI)
            Me.columnDEVIR_TAHSILAT = New Global.System.Data.DataColumn("DEVIR_TAHSILAT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVIR_TAHSILAT)
            Me.columnDEVIR_GIRISLER = New Global.System.Data.DataColumn("DEVIR_GIRISLER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVIR_GIRISLER)
            Me.columnDEVIR_CIKISLAR = New Global.System.Data.DataColumn("DEVIR_CIKISLAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEVIR_CIKISLAR)
            Me.columnGUNLUK_TAHSILAT = New Global.System.Data.DataColumn("GUNLUK_TAHSILAT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUNLUK_TAHSILAT)
            Me.columnGUNLUK_GIRISLER = New Global.System.Data.DataColumn("GUNLUK_GIRISLER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUNLUK_GIRISLER)
            Me.columnGUNLUK_CIKISLAR = New Global.System.Data.DataColumn("GUNLUK_CIKISLAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUNLUK_CIKISLAR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDataKasaListeRow() As DataKasaListeRow
            Return CType(Me.NewRow,DataKasaListeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataKasaListeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataKasaListeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataKasaListeRowChanged(Me, New DataKasaListeRowChangeEvent(CType(e.Row,DataKasaListeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataKasaListeRowChanging(Me, New DataKasaListeRowChangeEvent(CType(e.Row,DataKasaListeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataKasaListeRowDeleted(Me, New DataKasaListeRowChangeEvent(CType(e.Row,DataKasaListeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataKasaListeRowDeleting(Me, New DataKasaListeRowChangeEvent(CType(e.Row,DataKasaListeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDataKasaListeRow(ByVal row As DataKasaListeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DataKasaListeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class BirimHareketDataTable
        Inherits Global.System.Data.TypedTableBase(Of BirimHareketRow)
        
        Private columnRAPOR_BASLIK As Global.System.Data.DataColumn
        
        Private columnFIRMA_ADI As Global.System.Data.DataColumn
        
        Private columnYAN_BASLIK As Global.System.Data.DataColumn
        
        Private columnTARIH_ARALIGI As Global.System.Data.DataColumn
        
        Private columnBIRIM_ADI As Global.System.Data.DataColumn
        
        Private columnTARIH As Global.System.Data.DataColumn
        
        Private columnHESAP_ADI As Global.System.Data.DataColumn
        
        Private columnFIS_ACIKLAMA As Global.System.Data.DataColumn
        
        Private columnGIRIS_TUTARI As Global.System.Data.DataColumn
        
        Private columnCIKIS_TUTARI As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BirimHareket"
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
        Public ReadOnly Property FIRMA_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRMA_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YAN_BASLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYAN_BASLIK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TARIH_ARALIGIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIH_ARALIGI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BIRIM_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIRIM_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TARIHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HESAP_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHESAP_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIS_ACIKLAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIS_ACIKLAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GIRIS_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGIRIS_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIKIS_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIKIS_TUTARI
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BirimHareketRow
            Get
                Return CType(Me.Rows(index),BirimHareketRow)
            End Get
        End Property
        
        Public Event BirimHareketRowChanging As BirimHareketRowChangeEventHandler
        
        Public Event BirimHareketRowChanged As BirimHareketRowChangeEventHandler
        
        Public Event BirimHareketRowDeleting As BirimHareketRowChangeEventHandler
        
        Public Event BirimHareketRowDeleted As BirimHareketRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBirimHareketRow(ByVal row As BirimHareketRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBirimHareketRow(ByVal RAPOR_BASLIK As String, ByVal FIRMA_ADI As String, ByVal YAN_BASLIK As String, ByVal TARIH_ARALIGI As String, ByVal BIRIM_ADI As String, ByVal TARIH As Date, ByVal HESAP_ADI As String, ByVal FIS_ACIKLAMA As String, ByVal GIRIS_TUTARI As Short, ByVal CIKIS_TUTARI As Short) As BirimHareketRow
            Dim rowBirimHareketRow As BirimHareketRow = CType(Me.NewRow,BirimHareketRow)
            Dim columnValuesArray() As Object = New Object() {RAPOR_BASLIK, FIRMA_ADI, YAN_BASLIK, TARIH_ARALIGI, BIRIM_ADI, TARIH, HESAP_ADI, FIS_ACIKLAMA, GIRIS_TUTARI, CIKIS_TUTARI}
            rowBirimHareketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBirimHareketRow)
            Return rowBirimHareketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BirimHareketDataTable = CType(MyBase.Clone,BirimHareketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BirimHareketDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRAPOR_BASLIK = MyBase.Columns("RAPOR_BASLIK")
            Me.columnFIRMA_ADI = MyBase.Columns("FIRMA_ADI")
            Me.columnYAN_BASLIK = MyBase.Columns("YAN_BASLIK")
            Me.columnTARIH_ARALIGI = MyBase.Columns("TARIH_ARALIGI")
            Me.columnBIRIM_ADI = MyBase.Columns("BIRIM_ADI")
            Me.columnTARIH = MyBase.Columns("TARIH")
            Me.columnHESAP_ADI = MyBase.Columns("HESAP_ADI")
            Me.columnFIS_ACIKLAMA = MyBase.Columns("FIS_ACIKLAMA")
            Me.columnGIRIS_TUTARI = MyBase.Columns("GIRIS_TUTARI")
            Me.columnCIKIS_TUTARI = MyBase.Columns("CIKIS_TUTARI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRAPOR_BASLIK = New Global.System.Data.DataColumn("RAPOR_BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAPOR_BASLIK)
            Me.columnFIRMA_ADI = New Global.System.Data.DataColumn("FIRMA_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_ADI)
            Me.columnYAN_BASLIK = New Global.System.Data.DataColumn("YAN_BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYAN_BASLIK)
            Me.columnTARIH_ARALIGI = New Global.System.Data.DataColumn("TARIH_ARALIGI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIH_ARALIGI)
            Me.columnBIRIM_ADI = New Global.System.Data.DataColumn("BIRIM_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM_ADI)
            Me.columnTARIH = New Global.System.Data.DataColumn("TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIH)
            Me.columnHESAP_ADI = New Global.System.Data.DataColumn("HESAP_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHESAP_ADI)
            Me.columnFIS_ACIKLAMA = New Global.System.Data.DataColumn("FIS_ACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIS_ACIKLAMA)
            Me.columnGIRIS_TUTARI = New Global.System.Data.DataColumn("GIRIS_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGIRIS_TUTARI)
            Me.columnCIKIS_TUTARI = New Global.System.Data.DataColumn("CIKIS_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIKIS_TUTARI)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBirimHareketRow() As BirimHareketRow
            Return CType(Me.NewRow,BirimHareketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BirimHareketRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BirimHareketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BirimHareketRowChanged(Me, New BirimHareketRowChangeEvent(CType(e.Row,BirimHareketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BirimHareketRowChanging(Me, New BirimHareketRowChangeEvent(CType(e.Row,BirimHareketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BirimHareketRowDeleted(Me, New BirimHareketRowChangeEvent(CType(e.Row,BirimHareketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BirimHareketRowDeleting(Me, New BirimHareketRowChangeEvent(CType(e.Row,BirimHareketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBirimHareketRow(ByVal row As BirimHareketRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BirimHareketDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DataFaturaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDataFatura As DataFaturaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataFatura = CType(Me.Table,DataFaturaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BIRIM_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDataFatura.BIRIM_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIRIM_ADRES' in table 'DataFatura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDataFatura.BIRIM_ADRESColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
