Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataStandartDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataStandartRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRAPOR_BASLIK = MyBase.Columns("RAPOR_BASLIK")
            Me.columnYAN_BASLIK = MyBase.Columns("YAN_BASLIK")
            Me.columnBASLA_TARIH = MyBase.Columns("BASLA_TARIH")
            Me.columnBITTIS_TARIH = MyBase.Columns("BITTIS_TARIH")
            Me.columnBIRIM_ADI = MyBase.Columns("BIRIM_ADI")
            Me.columnBIRIM_ADRES = MyBase.Columns("BIRIM_ADRES")
            Me.columnREF_KODU = MyBase.Columns("REF_KODU")
            Me.columnATF_TARIH = MyBase.Columns("ATF_TARIH")
            Me.columnATF_SERI = MyBase.Columns("ATF_SERI")
            Me.columnATF_NO = MyBase.Columns("ATF_NO")
            Me.columnFATURA_SERI = MyBase.Columns("FATURA_SERI")
            Me.columnFATURA_NO = MyBase.Columns("FATURA_NO")
            Me.columnGN_UNVANI = MyBase.Columns("GN_UNVANI")
            Me.columnGN_ADRES = MyBase.Columns("GN_ADRES")
            Me.columnGN_ILCE = MyBase.Columns("GN_ILCE")
            Me.columnGN_IL = MyBase.Columns("GN_IL")
            Me.columnGN_EPOSTA = MyBase.Columns("GN_EPOSTA")
            Me.columnGN_TEL = MyBase.Columns("GN_TEL")
            Me.columnGN_VERGID = MyBase.Columns("GN_VERGID")
            Me.columnGN_VERGIN = MyBase.Columns("GN_VERGIN")
            Me.columnAL_UNVANI = MyBase.Columns("AL_UNVANI")
            Me.columnAL_ADRES = MyBase.Columns("AL_ADRES")
            Me.columnAL_ILCE = MyBase.Columns("AL_ILCE")
            Me.columnAL_IL = MyBase.Columns("AL_IL")
            Me.columnAL_EPOSTA = MyBase.Columns("AL_EPOSTA")
            Me.columnAL_TEL = MyBase.Columns("AL_TEL")
            Me.columnAL_VERGID = MyBase.Columns("AL_VERGID")
            Me.columnAL_VERGIN = MyBase.Columns("AL_VERGIN")
            Me.columnIRSALIYE_TARIHI = MyBase.Columns("IRSALIYE_TARIHI")
            Me.columnIRSALIYE_NO = MyBase.Columns("IRSALIYE_NO")
            Me.columnEMTIA_TIPI = MyBase.Columns("EMTIA_TIPI")
            Me.columnKARGO_TIPI = MyBase.Columns("KARGO_TIPI")
            Me.columnODEME_TIPI = MyBase.Columns("ODEME_TIPI")
            Me.columnVADE_TARIHI = MyBase.Columns("VADE_TARIHI")
            Me.columnPAKET_TIPI = MyBase.Columns("PAKET_TIPI")
            Me.columnPARCA_ADET = MyBase.Columns("PARCA_ADET")
            Me.columnKARGO_HACMI = MyBase.Columns("KARGO_HACMI")
            Me.columnSIGORTA_ORAN = MyBase.Columns("SIGORTA_ORAN")
            Me.columnKDV_ORAN = MyBase.Columns("KDV_ORAN")
            Me.columnISKONTO_ORAN = MyBase.Columns("ISKONTO_ORAN")
            Me.columnTASIMA_TUTARI = MyBase.Columns("TASIMA_TUTARI")
            Me.columnSIGORTA_PRIMI = MyBase.Columns("SIGORTA_PRIMI")
            Me.columnISKONTO_TUTARI = MyBase.Columns("ISKONTO_TUTARI")
            Me.columnKDV_TUTARI = MyBase.Columns("KDV_TUTARI")
            Me.columnMATRAH_TUTARI = MyBase.Columns("MATRAH_TUTARI")
            Me.columnFATURA_TUTARI = MyBase.Columns("FATURA_TUTARI")
            Me.columnCIKIS_SUBE = MyBase.Columns("CIKIS_SUBE")
            Me.columnVARIS_SUBE = MyBase.Columns("VARIS_SUBE")
            Me.columnAKTARMA_ADI = MyBase.Columns("AKTARMA_ADI")
            Me.columnBOLGE_ADI = MyBase.Columns("BOLGE_ADI")
            Me.columnHAT_ADI = MyBase.Columns("HAT_ADI")
            Me.columnFIRMA_ADI = MyBase.Columns("FIRMA_ADI")
            Me.columnTUTAR_YAZIYLA = MyBase.Columns("TUTAR_YAZIYLA")
            Me.columnKULLANICI_ADI = MyBase.Columns("KULLANICI_ADI")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRAPOR_BASLIK = New Global.System.Data.DataColumn("RAPOR_BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAPOR_BASLIK)
            Me.columnYAN_BASLIK = New Global.System.Data.DataColumn("YAN_BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYAN_BASLIK)
            Me.columnBASLA_TARIH = New Global.System.Data.DataColumn("BASLA_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASLA_TARIH)
            Me.columnBITTIS_TARIH = New Global.System.Data.DataColumn("BITTIS_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBITTIS_TARIH)
            Me.columnBIRIM_ADI = New Global.System.Data.DataColumn("BIRIM_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM_ADI)
            Me.columnBIRIM_ADRES = New Global.System.Data.DataColumn("BIRIM_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM_ADRES)
            Me.columnREF_KODU = New Global.System.Data.DataColumn("REF_KODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREF_KODU)
            Me.columnATF_TARIH = New Global.System.Data.DataColumn("ATF_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATF_TARIH)
            Me.columnATF_SERI = New Global.System.Data.DataColumn("ATF_SERI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATF_SERI)
            Me.columnATF_NO = New Global.System.Data.DataColumn("ATF_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATF_NO)
            Me.columnFATURA_SERI = New Global.System.Data.DataColumn("FATURA_SERI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATURA_SERI)
            Me.columnFATURA_NO = New Global.System.Data.DataColumn("FATURA_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATURA_NO)
            Me.columnGN_UNVANI = New Global.System.Data.DataColumn("GN_UNVANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_UNVANI)
            Me.columnGN_ADRES = New Global.System.Data.DataColumn("GN_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_ADRES)
            Me.columnGN_ILCE = New Global.System.Data.DataColumn("GN_ILCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_ILCE)
            Me.columnGN_IL = New Global.System.Data.DataColumn("GN_IL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_IL)
            Me.columnGN_EPOSTA = New Global.System.Data.DataColumn("GN_EPOSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_EPOSTA)
            Me.columnGN_TEL = New Global.System.Data.DataColumn("GN_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_TEL)
            Me.columnGN_VERGID = New Global.System.Data.DataColumn("GN_VERGID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_VERGID)
            Me.columnGN_VERGIN = New Global.System.Data.DataColumn("GN_VERGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_VERGIN)
            Me.columnAL_UNVANI = New Global.System.Data.DataColumn("AL_UNVANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_UNVANI)
            Me.columnAL_ADRES = New Global.System.Data.DataColumn("AL_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_ADRES)
            Me.columnAL_ILCE = New Global.System.Data.DataColumn("AL_ILCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_ILCE)
            Me.columnAL_IL = New Global.System.Data.DataColumn("AL_IL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_IL)
            Me.columnAL_EPOSTA = New Global.System.Data.DataColumn("AL_EPOSTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_EPOSTA)
            Me.columnAL_TEL = New Global.System.Data.DataColumn("AL_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_TEL)
            Me.columnAL_VERGID = New Global.System.Data.DataColumn("AL_VERGID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_VERGID)
            Me.columnAL_VERGIN = New Global.System.Data.DataColumn("AL_VERGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_VERGIN)
            Me.columnIRSALIYE_TARIHI = New Global.System.Data.DataColumn("IRSALIYE_TARIHI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRSALIYE_TARIHI)
            Me.columnIRSALIYE_NO = New Global.System.Data.DataColumn("IRSALIYE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRSALIYE_NO)
            Me.columnEMTIA_TIPI = New Global.System.Data.DataColumn("EMTIA_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMTIA_TIPI)
            Me.columnKARGO_TIPI = New Global.System.Data.DataColumn("KARGO_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARGO_TIPI)
            Me.columnODEME_TIPI = New Global.System.Data.DataColumn("ODEME_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODEME_TIPI)
            Me.columnVADE_TARIHI = New Global.System.Data.DataColumn("VADE_TARIHI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVADE_TARIHI)
            Me.columnPAKET_TIPI = New Global.System.Data.DataColumn("PAKET_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAKET_TIPI)
            Me.columnPARCA_ADET = New Global.System.Data.DataColumn("PARCA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARCA_ADET)
            Me.columnKARGO_HACMI = New Global.System.Data.DataColumn("KARGO_HACMI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARGO_HACMI)
            Me.columnSIGORTA_ORAN = New Global.System.Data.DataColumn("SIGORTA_ORAN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIGORTA_ORAN)
            Me.columnKDV_ORAN = New Global.System.Data.DataColumn("KDV_ORAN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDV_ORAN)
            Me.columnISKONTO_ORAN = New Global.System.Data.DataColumn("ISKONTO_ORAN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISKONTO_ORAN)
            Me.columnTASIMA_TUTARI = New Global.System.Data.DataColumn("TASIMA_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASIMA_TUTARI)
            Me.columnSIGORTA_PRIMI = New Global.System.Data.DataColumn("SIGORTA_PRIMI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIGORTA_PRIMI)
            Me.columnISKONTO_TUTARI = New Global.System.Data.DataColumn("ISKONTO_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISKONTO_TUTARI)
            Me.columnKDV_TUTARI = New Global.System.Data.DataColumn("KDV_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDV_TUTARI)
            Me.columnMATRAH_TUTARI = New Global.System.Data.DataColumn("MATRAH_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATRAH_TUTARI)
            Me.columnFATURA_TUTARI = New Global.System.Data.DataColumn("FATURA_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATURA_TUTARI)
            Me.columnCIKIS_SUBE = New Global.System.Data.DataColumn("CIKIS_SUBE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIKIS_SUBE)
            Me.columnVARIS_SUBE = New Global.System.Data.DataColumn("VARIS_SUBE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVARIS_SUBE)
            Me.columnAKTARMA_ADI = New Global.System.Data.DataColumn("AKTARMA_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKTARMA_ADI)
            Me.columnBOLGE_ADI = New Global.System.Data.DataColumn("BOLGE_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOLGE_ADI)
            Me.columnHAT_ADI = New Global.System.Data.DataColumn("HAT_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHAT_ADI)
            Me.columnFIRMA_ADI = New Global.System.Data.DataColumn("FIRMA_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRMA_ADI)
            Me.columnTUTAR_YAZIYLA = New Global.System.Data.DataColumn("TUTAR_YAZIYLA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUTAR_YAZIYLA)
            Me.columnKULLANICI_ADI = New Global.System.Data.DataColumn("KULLANICI_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKULLANICI_ADI)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDataStandartRow() As DataStandartRow
            Return CType(Me.NewRow,DataStandartRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataStandartRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataStandartRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DataStandartRowChangedEvent) Is Nothing) Then
                RaiseEvent DataStandartRowChanged(Me, New DataStandartRowChangeEvent(CType(e.Row,DataStandartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DataStandartRowChangingEvent) Is Nothing) Then
                RaiseEvent DataStandartRowChanging(Me, New DataStandartRowChangeEvent(CType(e.Row,DataStandartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DataStandartRowDeletedEvent) Is Nothing) Then
                RaiseEvent DataStandartRowDeleted(Me, New DataStandartRowChangeEvent(CType(e.Row,DataStandartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DataStandartRowDeletingEvent) Is Nothing) Then
                RaiseEvent DataStandartRowDeleting(Me, New DataStandartRowChangeEvent(CType(e.Row,DataStandartRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDataStandartRow(ByVal row As DataStandartRow)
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
            attribute2.FixedValue = "DataStandartDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataKasaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataKasaRow)
        
        Private columnRAPOR_BASLIK As Global.System.Data.DataColumn
        
        Private columnBASLA_TARIH As Global.System.Data.DataColumn
        
        Private columnBITTIS_TARIH As Global.System.Data.DataColumn
        
        Private columnBIRIM_ADI As Global.System.Data.DataColumn
        
        Private columnBIRIM_ADRES As Global.System.Data.DataColumn
        
        Private columnGIRIS_TUTARIDA As Global.System.Data.DataColumn
        
        Private columnCIKIS_TUTARIDA As Global.System.Data.DataColumn
        
        Private columnGIRIS_TUTARIGN As Global.System.Data.DataColumn
        
        Private columnCIKIS_TUTARIGN As Global.System.Data.DataColumn
        
        Private columnGIRIS_TUTARIDE As Global.System.Data.DataColumn
        
        Private columnCIKIS_TUTARIDE As Global.System.Data.DataColumn
        
        Private columnDA_PO_TUTAR As Global.System.Data.DataColumn
        
        Private columnDA_UA_TUTAR As Global.System.Data.DataColumn
        
        Private columnDA_PO_ADET As Global.System.Data.DataColumn
        
        Private columnDA_UA_ADET As Global.System.Data.DataColumn
        
        Private columnDA_TP_TUTAR As Global.System.Data.DataColumn
        
        Private columnDA_TP_ADET As Global.System.Data.DataColumn
        
        Private columnDA_NAKIT_TUTAR As Global.System.Data.DataColumn
        
        Private columnDATH_PO_TUTAR As Global.System.Data.DataColumn
        
        Private columnDATH_UA_TUTAR As Global.System.Data.DataColumn
        
        Private columnDATH_PO_ADET As Global.System.Data.DataColumn
        
        Private columnDATH_UA_ADET As Global.System.Data.DataColumn
        
        Private columnDATH_TP_ADET As Global.System.Data.DataColumn
        
        Private columnDATH_TP_TUTAR As Global.System.Data.DataColumn
        
        Private columnGN_PO_TUTAR As Global.System.Data.DataColumn
        
        Private columnGN_UA_TUTAR As Global.System.Data.DataColumn
        
        Private columnGN_PO_ADET As Global.System.Data.DataColumn
        
        Private columnGN_UA_ADET As Global.System.Data.DataColumn
        
        Private columnGN_TP_TUTAR As Global.System.Data.DataColumn
        
        Private columnGN_TP_ADET As Global.System.Data.DataColumn
        
        Private columnGN_TAH_TP_TUTAR As Global.System.Data.DataColumn
        
        Private columnGNTH_PO_TUTAR As Global.System.Data.DataColumn
        
        Private columnGNTH_UA_TUTAR As Global.System.Data.DataColumn
        
        Private columnGNTH_PO_ADET As Global.System.Data.DataColumn
        
        Private columnGNTH_UA_ADET As Global.System.Data.DataColumn
        
        Private columnGNTH_TP_ADET As Global.System.Data.DataColumn
        
        Private columnGNTH_TP_TUTAR As Global.System.Data.DataColumn
        
        Private columnDE_PO_TUTAR As Global.System.Data.DataColumn
        
        Private columnDE_UA_TUTAR As Global.System.Data.DataColumn
        
        Private columnDE_PO_ADET As Global.System.Data.DataColumn
        
        Private columnDE_UA_ADET As Global.System.Data.DataColumn
        
        Private columnDE_TP_TUTAR As Global.System.Data.DataColumn
        
        Private columnDE_TP_ADET As Global.System.Data.DataColumn
        
        Private columnDE_NAKIT_TUTAR As Global.System.Data.DataColumn
        
        Private columnDETH_PO_TUTAR As Global.System.Data.DataColumn
        
        Private columnDETH_UA_TUTAR As Global.System.Data.DataColumn
        
        Private columnDETH_PO_ADET As Global.System.Data.DataColumn
        
        Private columnDETH_UA_ADET As Global.System.Data.DataColumn
        
        Private columnDETH_TP_ADET As Global.System.Data.DataColumn
        
        Private columnDETH_TP_TUTAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataKasa"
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
        Public ReadOnly Property GIRIS_TUTARIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGIRIS_TUTARIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIKIS_TUTARIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIKIS_TUTARIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GIRIS_TUTARIGNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGIRIS_TUTARIGN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIKIS_TUTARIGNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIKIS_TUTARIGN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GIRIS_TUTARIDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGIRIS_TUTARIDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CIKIS_TUTARIDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIKIS_TUTARIDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DA_PO_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_PO_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DA_UA_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_UA_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DA_PO_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_PO_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DA_UA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_UA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DA_TP_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_TP_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DA_TP_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_TP_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DA_NAKIT_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_NAKIT_TUTAR
            End Get
        End Property
        
        Public Event DataKasaRowChanging As DataKasaRowChangeEventHandler
        
        Public Event DataKasaRowChanged As DataKasaRowChangeEventHandler
        
        Public Event DataKasaRowDeleting As DataKasaRowChangeEventHandler
        
        Public Event DataKasaRowDeleted As DataKasaRowChangeEventHandler
        
    End Class
    
End Class
