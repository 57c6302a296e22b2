Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataFaturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataFaturaRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataFaturaRow
            Get
                Return CType(Me.Rows(index),DataFaturaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDataFaturaRow(ByVal row As DataFaturaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDataFaturaRow( _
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
                    ByVal KULLANICI_ADI As String) As DataFaturaRow
            Dim rowDataFaturaRow As DataFaturaRow = CType(Me.NewRow,DataFaturaRow)
            Dim columnValuesArray() As Object = New Object() {BIRIM_ADRES, REF_KODU, ATF_TARIH, ATF_SERI, ATF_NO, FATURA_SERI, FATURA_NO, GN_UNVANI, GN_ADRES, GN_ILCE, GN_IL, GN_EPOSTA, GN_TEL, GN_VERGID, GN_VERGIN, AL_UNVANI, AL_ADRES, AL_ILCE, AL_IL, AL_EPOSTA, AL_TEL, AL_VERGID, AL_VERGIN, IRSALIYE_TARIHI, IRSALIYE_NO, EMTIA_TIPI, KARGO_TIPI, ODEME_TIPI, VADE_TARIHI, PAKET_TIPI, PARCA_ADET, KARGO_HACMI, SIGORTA_ORAN, KDV_ORAN, ISKONTO_ORAN, TASIMA_TUTARI, SIGORTA_PRIMI, ISKONTO_TUTARI, KDV_TUTARI, MATRAH_TUTARI, FATURA_TUTARI, CIKIS_SUBE, VARIS_SUBE, AKTARMA_ADI, BOLGE_ADI, HAT_ADI, FIRMA_ADI, TUTAR_YAZIYLA, KULLANICI_ADI}
            rowDataFaturaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataFaturaRow)
            Return rowDataFaturaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataFaturaDataTable = CType(MyBase.Clone,DataFaturaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataFaturaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
        Public Function NewDataFaturaRow() As DataFaturaRow
            Return CType(Me.NewRow,DataFaturaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataFaturaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataFaturaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataFaturaRowChanged(Me, New DataFaturaRowChangeEvent(CType(e.Row,DataFaturaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataFaturaRowChanging(Me, New DataFaturaRowChangeEvent(CType(e.Row,DataFaturaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataFaturaRowDeleted(Me, New DataFaturaRowChangeEvent(CType(e.Row,DataFaturaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataFaturaRowDeleting(Me, New DataFaturaRowChangeEvent(CType(e.Row,DataFaturaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDataFaturaRow(ByVal row As DataFaturaRow)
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
            attribute2.FixedValue = "DataFaturaDataTable"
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
    
End Class
