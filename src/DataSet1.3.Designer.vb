Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DataSeferDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataSeferRow)
        
        Private columnSEFERDY_REF As Global.System.Data.DataColumn
        
        Private columnKISA_ACIKLAMA As Global.System.Data.DataColumn
        
        Private columnSEFER_REF As Global.System.Data.DataColumn
        
        Private columnREF_KODU As Global.System.Data.DataColumn
        
        Private columnATF_TARIH As Global.System.Data.DataColumn
        
        Private columnATF_NUMARA As Global.System.Data.DataColumn
        
        Private columnFAT_NUMARA As Global.System.Data.DataColumn
        
        Private columnGN_UNVANI As Global.System.Data.DataColumn
        
        Private columnGN_IL As Global.System.Data.DataColumn
        
        Private columnGN_ILCE As Global.System.Data.DataColumn
        
        Private columnGN_ADRES As Global.System.Data.DataColumn
        
        Private columnGN_TEL As Global.System.Data.DataColumn
        
        Private columnGN_VERGID As Global.System.Data.DataColumn
        
        Private columnGN_VERGIN As Global.System.Data.DataColumn
        
        Private columnAL_UNVANI As Global.System.Data.DataColumn
        
        Private columnAL_IL As Global.System.Data.DataColumn
        
        Private columnAL_ILCE As Global.System.Data.DataColumn
        
        Private columnAL_ADRES As Global.System.Data.DataColumn
        
        Private columnAL_TEL As Global.System.Data.DataColumn
        
        Private columnAL_VERGID As Global.System.Data.DataColumn
        
        Private columnAL_VERGIN As Global.System.Data.DataColumn
        
        Private columnKARGO_TIPI As Global.System.Data.DataColumn
        
        Private columnODEME_TIPI As Global.System.Data.DataColumn
        
        Private columnPAKET_TIPI As Global.System.Data.DataColumn
        
        Private columnKARGO_HACMI As Global.System.Data.DataColumn
        
        Private columnPARCA_ADET As Global.System.Data.DataColumn
        
        Private columnIRSALIYE_TARIHI As Global.System.Data.DataColumn
        
        Private columnEMTIA_TIPI As Global.System.Data.DataColumn
        
        Private columnCIKIS_SUBE As Global.System.Data.DataColumn
        
        Private columnVARIS_SUBE As Global.System.Data.DataColumn
        
        Private columnSEFER_CIKIS As Global.System.Data.DataColumn
        
        Private columnSEFER_VARIS As Global.System.Data.DataColumn
        
        Private columnTTI_NO As Global.System.Data.DataColumn
        
        Private columnMUHUR_NO As Global.System.Data.DataColumn
        
        Private columnSEFER_TIPI As Global.System.Data.DataColumn
        
        Private columnSEFER_TARIHI As Global.System.Data.DataColumn
        
        Private columnSOFOR_ADI As Global.System.Data.DataColumn
        
        Private columnTASIMA_TUTARI As Global.System.Data.DataColumn
        
        Private columnFATURA_TUTARI As Global.System.Data.DataColumn
        
        Private columnMATRAH_TUTARI As Global.System.Data.DataColumn
        
        Private columnKDV_TUTARI As Global.System.Data.DataColumn
        
        Private columnSIGORTA_PRIMI_ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataSefer"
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
        Public ReadOnly Property SEFERDY_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEFERDY_REF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KISA_ACIKLAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKISA_ACIKLAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEFER_REFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEFER_REF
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
        Public ReadOnly Property ATF_NUMARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATF_NUMARA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAT_NUMARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAT_NUMARA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_UNVANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_UNVANI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_ILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_IL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_ILCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_ILCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_ADRES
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
        Public ReadOnly Property AL_ILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_IL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_ILCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_ILCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AL_ADRESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_ADRES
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
        Public ReadOnly Property PAKET_TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAKET_TIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KARGO_HACMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKARGO_HACMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARCA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARCA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IRSALIYE_TARIHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIRSALIYE_TARIHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMTIA_TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMTIA_TIPI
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
        Public ReadOnly Property SEFER_CIKISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEFER_CIKIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEFER_VARISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEFER_VARIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TTI_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTTI_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MUHUR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUHUR_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEFER_TIPIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEFER_TIPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEFER_TARIHIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEFER_TARIHI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOFOR_ADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOFOR_ADI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASIMA_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASIMA_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FATURA_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFATURA_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATRAH_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATRAH_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KDV_TUTARIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKDV_TUTARI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIGORTA_PRIMI_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIGORTA_PRIMI_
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataSeferRow
            Get
                Return CType(Me.Rows(index),DataSeferRow)
            End Get
        End Property
        
        Public Event DataSeferRowChanging As DataSeferRowChangeEventHandler
        
        Public Event DataSeferRowChanged As DataSeferRowChangeEventHandler
        
        Public Event DataSeferRowDeleting As DataSeferRowChangeEventHandler
        
        Public Event DataSeferRowDeleted As DataSeferRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDataSeferRow(ByVal row As DataSeferRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDataSeferRow( _
                    ByVal SEFERDY_REF As String,  _
                    ByVal KISA_ACIKLAMA As String,  _
                    ByVal SEFER_REF As String,  _
                    ByVal REF_KODU As String,  _
                    ByVal ATF_TARIH As Date,  _
                    ByVal ATF_NUMARA As String,  _
                    ByVal FAT_NUMARA As String,  _
                    ByVal GN_UNVANI As String,  _
                    ByVal GN_IL As String,  _
                    ByVal GN_ILCE As String,  _
                    ByVal GN_ADRES As String,  _
                    ByVal GN_TEL As String,  _
                    ByVal GN_VERGID As String,  _
                    ByVal GN_VERGIN As String,  _
                    ByVal AL_UNVANI As String,  _
                    ByVal AL_IL As String,  _
                    ByVal AL_ILCE As String,  _
                    ByVal AL_ADRES As String,  _
                    ByVal AL_TEL As String,  _
                    ByVal AL_VERGID As String,  _
                    ByVal AL_VERGIN As String,  _
                    ByVal KARGO_TIPI As String,  _
                    ByVal ODEME_TIPI As String,  _
                    ByVal PAKET_TIPI As String,  _
                    ByVal KARGO_HACMI As Short,  _
                    ByVal PARCA_ADET As Short,  _
                    ByVal IRSALIYE_TARIHI As Date,  _
                    ByVal EMTIA_TIPI As String,  _
                    ByVal CIKIS_SUBE As String,  _
                    ByVal VARIS_SUBE As String,  _
                    ByVal SEFER_CIKIS As String,  _
                    ByVal SEFER_VARIS As String,  _
                    ByVal TTI_NO As String,  _
                    ByVal MUHUR_NO As String,  _
                    ByVal SEFER_TIPI As String,  _
                    ByVal SEFER_TARIHI As Date,  _
                    ByVal SOFOR_ADI As String,  _
                    ByVal TASIMA_TUTARI As Short,  _
                    ByVal FATURA_TUTARI As Short,  _
                    ByVal MATRAH_TUTARI As Short,  _
                    ByVal KDV_TUTARI As Short,  _
                    ByVal SIGORTA_PRIMI_ As Short) As DataSeferRow
            Dim rowDataSeferRow As DataSeferRow = CType(Me.NewRow,DataSeferRow)
            Dim columnValuesArray() As Object = New Object() {SEFERDY_REF, KISA_ACIKLAMA, SEFER_REF, REF_KODU, ATF_TARIH, ATF_NUMARA, FAT_NUMARA, GN_UNVANI, GN_IL, GN_ILCE, GN_ADRES, GN_TEL, GN_VERGID, GN_VERGIN, AL_UNVANI, AL_IL, AL_ILCE, AL_ADRES, AL_TEL, AL_VERGID, AL_VERGIN, KARGO_TIPI, ODEME_TIPI, PAKET_TIPI, KARGO_HACMI, PARCA_ADET, IRSALIYE_TARIHI, EMTIA_TIPI, CIKIS_SUBE, VARIS_SUBE, SEFER_CIKIS, SEFER_VARIS, TTI_NO, MUHUR_NO, SEFER_TIPI, SEFER_TARIHI, SOFOR_ADI, TASIMA_TUTARI, FATURA_TUTARI, MATRAH_TUTARI, KDV_TUTARI, SIGORTA_PRIMI_}
            rowDataSeferRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataSeferRow)
            Return rowDataSeferRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataSeferDataTable = CType(MyBase.Clone,DataSeferDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataSeferDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSEFERDY_REF = MyBase.Columns("SEFERDY_REF")
            Me.columnKISA_ACIKLAMA = MyBase.Columns("KISA_ACIKLAMA")
            Me.columnSEFER_REF = MyBase.Columns("SEFER_REF")
            Me.columnREF_KODU = MyBase.Columns("REF_KODU")
            Me.columnATF_TARIH = MyBase.Columns("ATF_TARIH")
            Me.columnATF_NUMARA = MyBase.Columns("ATF_NUMARA")
            Me.columnFAT_NUMARA = MyBase.Columns("FAT_NUMARA")
            Me.columnGN_UNVANI = MyBase.Columns("GN_UNVANI")
            Me.columnGN_IL = MyBase.Columns("GN_IL")
            Me.columnGN_ILCE = MyBase.Columns("GN_ILCE")
            Me.columnGN_ADRES = MyBase.Columns("GN_ADRES")
            Me.columnGN_TEL = MyBase.Columns("GN_TEL")
            Me.columnGN_VERGID = MyBase.Columns("GN_VERGID")
            Me.columnGN_VERGIN = MyBase.Columns("GN_VERGIN")
            Me.columnAL_UNVANI = MyBase.Columns("AL_UNVANI")
            Me.columnAL_IL = MyBase.Columns("AL_IL")
            Me.columnAL_ILCE = MyBase.Columns("AL_ILCE")
            Me.columnAL_ADRES = MyBase.Columns("AL_ADRES")
            Me.columnAL_TEL = MyBase.Columns("AL_TEL")
            Me.columnAL_VERGID = MyBase.Columns("AL_VERGID")
            Me.columnAL_VERGIN = MyBase.Columns("AL_VERGIN")
            Me.columnKARGO_TIPI = MyBase.Columns("KARGO_TIPI")
            Me.columnODEME_TIPI = MyBase.Columns("ODEME_TIPI")
            Me.columnPAKET_TIPI = MyBase.Columns("PAKET_TIPI")
            Me.columnKARGO_HACMI = MyBase.Columns("KARGO_HACMI")
            Me.columnPARCA_ADET = MyBase.Columns("PARCA_ADET")
            Me.columnIRSALIYE_TARIHI = MyBase.Columns("IRSALIYE_TARIHI")
            Me.columnEMTIA_TIPI = MyBase.Columns("EMTIA_TIPI")
            Me.columnCIKIS_SUBE = MyBase.Columns("CIKIS_SUBE")
            Me.columnVARIS_SUBE = MyBase.Columns("VARIS_SUBE")
            Me.columnSEFER_CIKIS = MyBase.Columns("SEFER_CIKIS")
            Me.columnSEFER_VARIS = MyBase.Columns("SEFER_VARIS")
            Me.columnTTI_NO = MyBase.Columns("TTI_NO")
            Me.columnMUHUR_NO = MyBase.Columns("MUHUR_NO")
            Me.columnSEFER_TIPI = MyBase.Columns("SEFER_TIPI")
            Me.columnSEFER_TARIHI = MyBase.Columns("SEFER_TARIHI")
            Me.columnSOFOR_ADI = MyBase.Columns("SOFOR_ADI")
            Me.columnTASIMA_TUTARI = MyBase.Columns("TASIMA_TUTARI")
            Me.columnFATURA_TUTARI = MyBase.Columns("FATURA_TUTARI")
            Me.columnMATRAH_TUTARI = MyBase.Columns("MATRAH_TUTARI")
            Me.columnKDV_TUTARI = MyBase.Columns("KDV_TUTARI")
            Me.columnSIGORTA_PRIMI_ = MyBase.Columns("SIGORTA_PRIMI ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSEFERDY_REF = New Global.System.Data.DataColumn("SEFERDY_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEFERDY_REF)
            Me.columnKISA_ACIKLAMA = New Global.System.Data.DataColumn("KISA_ACIKLAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKISA_ACIKLAMA)
            Me.columnSEFER_REF = New Global.System.Data.DataColumn("SEFER_REF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEFER_REF)
            Me.columnREF_KODU = New Global.System.Data.DataColumn("REF_KODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREF_KODU)
            Me.columnATF_TARIH = New Global.System.Data.DataColumn("ATF_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATF_TARIH)
            Me.columnATF_NUMARA = New Global.System.Data.DataColumn("ATF_NUMARA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATF_NUMARA)
            Me.columnFAT_NUMARA = New Global.System.Data.DataColumn("FAT_NUMARA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAT_NUMARA)
            Me.columnGN_UNVANI = New Global.System.Data.DataColumn("GN_UNVANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_UNVANI)
            Me.columnGN_IL = New Global.System.Data.DataColumn("GN_IL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_IL)
            Me.columnGN_ILCE = New Global.System.Data.DataColumn("GN_ILCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_ILCE)
            Me.columnGN_ADRES = New Global.System.Data.DataColumn("GN_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_ADRES)
            Me.columnGN_TEL = New Global.System.Data.DataColumn("GN_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_TEL)
            Me.columnGN_VERGID = New Global.System.Data.DataColumn("GN_VERGID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_VERGID)
            Me.columnGN_VERGIN = New Global.System.Data.DataColumn("GN_VERGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_VERGIN)
            Me.columnAL_UNVANI = New Global.System.Data.DataColumn("AL_UNVANI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_UNVANI)
            Me.columnAL_IL = New Global.System.Data.DataColumn("AL_IL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_IL)
            Me.columnAL_ILCE = New Global.System.Data.DataColumn("AL_ILCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_ILCE)
            Me.columnAL_ADRES = New Global.System.Data.DataColumn("AL_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_ADRES)
            Me.columnAL_TEL = New Global.System.Data.DataColumn("AL_TEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_TEL)
            Me.columnAL_VERGID = New Global.System.Data.DataColumn("AL_VERGID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_VERGID)
            Me.columnAL_VERGIN = New Global.System.Data.DataColumn("AL_VERGIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL_VERGIN)
            Me.columnKARGO_TIPI = New Global.System.Data.DataColumn("KARGO_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARGO_TIPI)
            Me.columnODEME_TIPI = New Global.System.Data.DataColumn("ODEME_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnODEME_TIPI)
            Me.columnPAKET_TIPI = New Global.System.Data.DataColumn("PAKET_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAKET_TIPI)
            Me.columnKARGO_HACMI = New Global.System.Data.DataColumn("KARGO_HACMI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKARGO_HACMI)
            Me.columnPARCA_ADET = New Global.System.Data.DataColumn("PARCA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARCA_ADET)
            Me.columnIRSALIYE_TARIHI = New Global.System.Data.DataColumn("IRSALIYE_TARIHI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIRSALIYE_TARIHI)
            Me.columnEMTIA_TIPI = New Global.System.Data.DataColumn("EMTIA_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMTIA_TIPI)
            Me.columnCIKIS_SUBE = New Global.System.Data.DataColumn("CIKIS_SUBE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIKIS_SUBE)
            Me.columnVARIS_SUBE = New Global.System.Data.DataColumn("VARIS_SUBE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVARIS_SUBE)
            Me.columnSEFER_CIKIS = New Global.System.Data.DataColumn("SEFER_CIKIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEFER_CIKIS)
            Me.columnSEFER_VARIS = New Global.System.Data.DataColumn("SEFER_VARIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEFER_VARIS)
            Me.columnTTI_NO = New Global.System.Data.DataColumn("TTI_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTTI_NO)
            Me.columnMUHUR_NO = New Global.System.Data.DataColumn("MUHUR_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUHUR_NO)
            Me.columnSEFER_TIPI = New Global.System.Data.DataColumn("SEFER_TIPI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEFER_TIPI)
            Me.columnSEFER_TARIHI = New Global.System.Data.DataColumn("SEFER_TARIHI", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEFER_TARIHI)
            Me.columnSOFOR_ADI = New Global.System.Data.DataColumn("SOFOR_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOFOR_ADI)
            Me.columnTASIMA_TUTARI = New Global.System.Data.DataColumn("TASIMA_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASIMA_TUTARI)
            Me.columnFATURA_TUTARI = New Global.System.Data.DataColumn("FATURA_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFATURA_TUTARI)
            Me.columnMATRAH_TUTARI = New Global.System.Data.DataColumn("MATRAH_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATRAH_TUTARI)
            Me.columnKDV_TUTARI = New Global.System.Data.DataColumn("KDV_TUTARI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKDV_TUTARI)
            Me.columnSIGORTA_PRIMI_ = New Global.System.Data.DataColumn("SIGORTA_PRIMI ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIGORTA_PRIMI_)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDataSeferRow() As DataSeferRow
            Return CType(Me.NewRow,DataSeferRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataSeferRow(builder)
        End Function
        
    End Class
    
End Class
