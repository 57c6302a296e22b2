Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DataKasaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataKasaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATH_PO_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATH_PO_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATH_UA_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATH_UA_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATH_PO_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATH_PO_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATH_UA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATH_UA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATH_TP_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATH_TP_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATH_TP_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATH_TP_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_PO_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_PO_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_UA_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_UA_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_PO_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_PO_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_UA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_UA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_TP_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_TP_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_TP_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_TP_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GN_TAH_TP_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGN_TAH_TP_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GNTH_PO_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGNTH_PO_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GNTH_UA_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGNTH_UA_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GNTH_PO_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGNTH_PO_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GNTH_UA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGNTH_UA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GNTH_TP_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGNTH_TP_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GNTH_TP_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGNTH_TP_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DE_PO_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_PO_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DE_UA_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_UA_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DE_PO_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_PO_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DE_UA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_UA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DE_TP_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_TP_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DE_TP_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_TP_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DE_NAKIT_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_NAKIT_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETH_PO_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETH_PO_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETH_UA_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETH_UA_TUTAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETH_PO_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETH_PO_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETH_UA_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETH_UA_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETH_TP_ADETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETH_TP_ADET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DETH_TP_TUTARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDETH_TP_TUTAR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataKasaRow
            Get
                Return CType(Me.Rows(index),DataKasaRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDataKasaRow(ByVal row As DataKasaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDataKasaRow( _
                    ByVal RAPOR_BASLIK As String,  _
                    ByVal BASLA_TARIH As Date,  _
                    ByVal BITTIS_TARIH As Date,  _
                    ByVal BIRIM_ADI As String,  _
                    ByVal BIRIM_ADRES As String,  _
                    ByVal GIRIS_TUTARIDA As Short,  _
                    ByVal CIKIS_TUTARIDA As Short,  _
                    ByVal GIRIS_TUTARIGN As Short,  _
                    ByVal CIKIS_TUTARIGN As Short,  _
                    ByVal GIRIS_TUTARIDE As Short,  _
                    ByVal CIKIS_TUTARIDE As Short,  _
                    ByVal DA_PO_TUTAR As Short,  _
                    ByVal DA_UA_TUTAR As Short,  _
                    ByVal DA_PO_ADET As Short,  _
                    ByVal DA_UA_ADET As Short,  _
                    ByVal DA_TP_TUTAR As Short,  _
                    ByVal DA_TP_ADET As Short,  _
                    ByVal DA_NAKIT_TUTAR As Short,  _
                    ByVal DATH_PO_TUTAR As Short,  _
                    ByVal DATH_UA_TUTAR As Short,  _
                    ByVal DATH_PO_ADET As Short,  _
                    ByVal DATH_UA_ADET As Short,  _
                    ByVal DATH_TP_ADET As Short,  _
                    ByVal DATH_TP_TUTAR As Short,  _
                    ByVal GN_PO_TUTAR As Short,  _
                    ByVal GN_UA_TUTAR As Short,  _
                    ByVal GN_PO_ADET As Short,  _
                    ByVal GN_UA_ADET As Short,  _
                    ByVal GN_TP_TUTAR As Short,  _
                    ByVal GN_TP_ADET As Short,  _
                    ByVal GN_TAH_TP_TUTAR As Short,  _
                    ByVal GNTH_PO_TUTAR As Short,  _
                    ByVal GNTH_UA_TUTAR As Short,  _
                    ByVal GNTH_PO_ADET As Short,  _
                    ByVal GNTH_UA_ADET As Short,  _
                    ByVal GNTH_TP_ADET As Short,  _
                    ByVal GNTH_TP_TUTAR As Short,  _
                    ByVal DE_PO_TUTAR As Short,  _
                    ByVal DE_UA_TUTAR As Short,  _
                    ByVal DE_PO_ADET As Short,  _
                    ByVal DE_UA_ADET As Short,  _
                    ByVal DE_TP_TUTAR As Short,  _
                    ByVal DE_TP_ADET As Short,  _
                    ByVal DE_NAKIT_TUTAR As Short,  _
                    ByVal DETH_PO_TUTAR As Short,  _
                    ByVal DETH_UA_TUTAR As Short,  _
                    ByVal DETH_PO_ADET As Short,  _
                    ByVal DETH_UA_ADET As Short,  _
                    ByVal DETH_TP_ADET As Short,  _
                    ByVal DETH_TP_TUTAR As Short) As DataKasaRow
            Dim rowDataKasaRow As DataKasaRow = CType(Me.NewRow,DataKasaRow)
            Dim columnValuesArray() As Object = New Object() {RAPOR_BASLIK, BASLA_TARIH, BITTIS_TARIH, BIRIM_ADI, BIRIM_ADRES, GIRIS_TUTARIDA, CIKIS_TUTARIDA, GIRIS_TUTARIGN, CIKIS_TUTARIGN, GIRIS_TUTARIDE, CIKIS_TUTARIDE, DA_PO_TUTAR, DA_UA_TUTAR, DA_PO_ADET, DA_UA_ADET, DA_TP_TUTAR, DA_TP_ADET, DA_NAKIT_TUTAR, DATH_PO_TUTAR, DATH_UA_TUTAR, DATH_PO_ADET, DATH_UA_ADET, DATH_TP_ADET, DATH_TP_TUTAR, GN_PO_TUTAR, GN_UA_TUTAR, GN_PO_ADET, GN_UA_ADET, GN_TP_TUTAR, GN_TP_ADET, GN_TAH_TP_TUTAR, GNTH_PO_TUTAR, GNTH_UA_TUTAR, GNTH_PO_ADET, GNTH_UA_ADET, GNTH_TP_ADET, GNTH_TP_TUTAR, DE_PO_TUTAR, DE_UA_TUTAR, DE_PO_ADET, DE_UA_ADET, DE_TP_TUTAR, DE_TP_ADET, DE_NAKIT_TUTAR, DETH_PO_TUTAR, DETH_UA_TUTAR, DETH_PO_ADET, DETH_UA_ADET, DETH_TP_ADET, DETH_TP_TUTAR}
            rowDataKasaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataKasaRow)
            Return rowDataKasaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataKasaDataTable = CType(MyBase.Clone,DataKasaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataKasaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRAPOR_BASLIK = MyBase.Columns("RAPOR_BASLIK")
            Me.columnBASLA_TARIH = MyBase.Columns("BASLA_TARIH")
            Me.columnBITTIS_TARIH = MyBase.Columns("BITTIS_TARIH")
            Me.columnBIRIM_ADI = MyBase.Columns("BIRIM_ADI")
            Me.columnBIRIM_ADRES = MyBase.Columns("BIRIM_ADRES")
            Me.columnGIRIS_TUTARIDA = MyBase.Columns("GIRIS_TUTARIDA")
            Me.columnCIKIS_TUTARIDA = MyBase.Columns("CIKIS_TUTARIDA")
            Me.columnGIRIS_TUTARIGN = MyBase.Columns("GIRIS_TUTARIGN")
            Me.columnCIKIS_TUTARIGN = MyBase.Columns("CIKIS_TUTARIGN")
            Me.columnGIRIS_TUTARIDE = MyBase.Columns("GIRIS_TUTARIDE")
            Me.columnCIKIS_TUTARIDE = MyBase.Columns("CIKIS_TUTARIDE")
            Me.columnDA_PO_TUTAR = MyBase.Columns("DA_PO_TUTAR")
            Me.columnDA_UA_TUTAR = MyBase.Columns("DA_UA_TUTAR")
            Me.columnDA_PO_ADET = MyBase.Columns("DA_PO_ADET")
            Me.columnDA_UA_ADET = MyBase.Columns("DA_UA_ADET")
            Me.columnDA_TP_TUTAR = MyBase.Columns("DA_TP_TUTAR")
            Me.columnDA_TP_ADET = MyBase.Columns("DA_TP_ADET")
            Me.columnDA_NAKIT_TUTAR = MyBase.Columns("DA_NAKIT_TUTAR")
            Me.columnDATH_PO_TUTAR = MyBase.Columns("DATH_PO_TUTAR")
            Me.columnDATH_UA_TUTAR = MyBase.Columns("DATH_UA_TUTAR")
            Me.columnDATH_PO_ADET = MyBase.Columns("DATH_PO_ADET")
            Me.columnDATH_UA_ADET = MyBase.Columns("DATH_UA_ADET")
            Me.columnDATH_TP_ADET = MyBase.Columns("DATH_TP_ADET")
            Me.columnDATH_TP_TUTAR = MyBase.Columns("DATH_TP_TUTAR")
            Me.columnGN_PO_TUTAR = MyBase.Columns("GN_PO_TUTAR")
            Me.columnGN_UA_TUTAR = MyBase.Columns("GN_UA_TUTAR")
            Me.columnGN_PO_ADET = MyBase.Columns("GN_PO_ADET")
            Me.columnGN_UA_ADET = MyBase.Columns("GN_UA_ADET")
            Me.columnGN_TP_TUTAR = MyBase.Columns("GN_TP_TUTAR")
            Me.columnGN_TP_ADET = MyBase.Columns("GN_TP_ADET")
            Me.columnGN_TAH_TP_TUTAR = MyBase.Columns("GN_TAH_TP_TUTAR")
            Me.columnGNTH_PO_TUTAR = MyBase.Columns("GNTH_PO_TUTAR")
            Me.columnGNTH_UA_TUTAR = MyBase.Columns("GNTH_UA_TUTAR")
            Me.columnGNTH_PO_ADET = MyBase.Columns("GNTH_PO_ADET")
            Me.columnGNTH_UA_ADET = MyBase.Columns("GNTH_UA_ADET")
            Me.columnGNTH_TP_ADET = MyBase.Columns("GNTH_TP_ADET")
            Me.columnGNTH_TP_TUTAR = MyBase.Columns("GNTH_TP_TUTAR")
            Me.columnDE_PO_TUTAR = MyBase.Columns("DE_PO_TUTAR")
            Me.columnDE_UA_TUTAR = MyBase.Columns("DE_UA_TUTAR")
            Me.columnDE_PO_ADET = MyBase.Columns("DE_PO_ADET")
            Me.columnDE_UA_ADET = MyBase.Columns("DE_UA_ADET")
            Me.columnDE_TP_TUTAR = MyBase.Columns("DE_TP_TUTAR")
            Me.columnDE_TP_ADET = MyBase.Columns("DE_TP_ADET")
            Me.columnDE_NAKIT_TUTAR = MyBase.Columns("DE_NAKIT_TUTAR")
            Me.columnDETH_PO_TUTAR = MyBase.Columns("DETH_PO_TUTAR")
            Me.columnDETH_UA_TUTAR = MyBase.Columns("DETH_UA_TUTAR")
            Me.columnDETH_PO_ADET = MyBase.Columns("DETH_PO_ADET")
            Me.columnDETH_UA_ADET = MyBase.Columns("DETH_UA_ADET")
            Me.columnDETH_TP_ADET = MyBase.Columns("DETH_TP_ADET")
            Me.columnDETH_TP_TUTAR = MyBase.Columns("DETH_TP_TUTAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRAPOR_BASLIK = New Global.System.Data.DataColumn("RAPOR_BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAPOR_BASLIK)
            Me.columnBASLA_TARIH = New Global.System.Data.DataColumn("BASLA_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASLA_TARIH)
            Me.columnBITTIS_TARIH = New Global.System.Data.DataColumn("BITTIS_TARIH", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBITTIS_TARIH)
            Me.columnBIRIM_ADI = New Global.System.Data.DataColumn("BIRIM_ADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM_ADI)
            Me.columnBIRIM_ADRES = New Global.System.Data.DataColumn("BIRIM_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIRIM_ADRES)
            Me.columnGIRIS_TUTARIDA = New Global.System.Data.DataColumn("GIRIS_TUTARIDA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGIRIS_TUTARIDA)
            Me.columnCIKIS_TUTARIDA = New Global.System.Data.DataColumn("CIKIS_TUTARIDA", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIKIS_TUTARIDA)
            Me.columnGIRIS_TUTARIGN = New Global.System.Data.DataColumn("GIRIS_TUTARIGN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGIRIS_TUTARIGN)
            Me.columnCIKIS_TUTARIGN = New Global.System.Data.DataColumn("CIKIS_TUTARIGN", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIKIS_TUTARIGN)
            Me.columnGIRIS_TUTARIDE = New Global.System.Data.DataColumn("GIRIS_TUTARIDE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGIRIS_TUTARIDE)
            Me.columnCIKIS_TUTARIDE = New Global.System.Data.DataColumn("CIKIS_TUTARIDE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIKIS_TUTARIDE)
            Me.columnDA_PO_TUTAR = New Global.System.Data.DataColumn("DA_PO_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_PO_TUTAR)
            Me.columnDA_UA_TUTAR = New Global.System.Data.DataColumn("DA_UA_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_UA_TUTAR)
            Me.columnDA_PO_ADET = New Global.System.Data.DataColumn("DA_PO_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_PO_ADET)
            Me.columnDA_UA_ADET = New Global.System.Data.DataColumn("DA_UA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_UA_ADET)
            Me.columnDA_TP_TUTAR = New Global.System.Data.DataColumn("DA_TP_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_TP_TUTAR)
            Me.columnDA_TP_ADET = New Global.System.Data.DataColumn("DA_TP_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_TP_ADET)
            Me.columnDA_NAKIT_TUTAR = New Global.System.Data.DataColumn("DA_NAKIT_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_NAKIT_TUTAR)
            Me.columnDATH_PO_TUTAR = New Global.System.Data.DataColumn("DATH_PO_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATH_PO_TUTAR)
            Me.columnDATH_UA_TUTAR = New Global.System.Data.DataColumn("DATH_UA_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATH_UA_TUTAR)
            Me.columnDATH_PO_ADET = New Global.System.Data.DataColumn("DATH_PO_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATH_PO_ADET)
            Me.columnDATH_UA_ADET = New Global.System.Data.DataColumn("DATH_UA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATH_UA_ADET)
            Me.columnDATH_TP_ADET = New Global.System.Data.DataColumn("DATH_TP_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATH_TP_ADET)
            Me.columnDATH_TP_TUTAR = New Global.System.Data.DataColumn("DATH_TP_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATH_TP_TUTAR)
            Me.columnGN_PO_TUTAR = New Global.System.Data.DataColumn("GN_PO_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_PO_TUTAR)
            Me.columnGN_UA_TUTAR = New Global.System.Data.DataColumn("GN_UA_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_UA_TUTAR)
            Me.columnGN_PO_ADET = New Global.System.Data.DataColumn("GN_PO_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_PO_ADET)
            Me.columnGN_UA_ADET = New Global.System.Data.DataColumn("GN_UA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_UA_ADET)
            Me.columnGN_TP_TUTAR = New Global.System.Data.DataColumn("GN_TP_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_TP_TUTAR)
            Me.columnGN_TP_ADET = New Global.System.Data.DataColumn("GN_TP_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_TP_ADET)
            Me.columnGN_TAH_TP_TUTAR = New Global.System.Data.DataColumn("GN_TAH_TP_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGN_TAH_TP_TUTAR)
            Me.columnGNTH_PO_TUTAR = New Global.System.Data.DataColumn("GNTH_PO_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGNTH_PO_TUTAR)
            Me.columnGNTH_UA_TUTAR = New Global.System.Data.DataColumn("GNTH_UA_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGNTH_UA_TUTAR)
            Me.columnGNTH_PO_ADET = New Global.System.Data.DataColumn("GNTH_PO_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGNTH_PO_ADET)
            Me.columnGNTH_UA_ADET = New Global.System.Data.DataColumn("GNTH_UA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGNTH_UA_ADET)
            Me.columnGNTH_TP_ADET = New Global.System.Data.DataColumn("GNTH_TP_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGNTH_TP_ADET)
            Me.columnGNTH_TP_TUTAR = New Global.System.Data.DataColumn("GNTH_TP_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGNTH_TP_TUTAR)
            Me.columnDE_PO_TUTAR = New Global.System.Data.DataColumn("DE_PO_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_PO_TUTAR)
            Me.columnDE_UA_TUTAR = New Global.System.Data.DataColumn("DE_UA_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_UA_TUTAR)
            Me.columnDE_PO_ADET = New Global.System.Data.DataColumn("DE_PO_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_PO_ADET)
            Me.columnDE_UA_ADET = New Global.System.Data.DataColumn("DE_UA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_UA_ADET)
            Me.columnDE_TP_TUTAR = New Global.System.Data.DataColumn("DE_TP_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_TP_TUTAR)
            Me.columnDE_TP_ADET = New Global.System.Data.DataColumn("DE_TP_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_TP_ADET)
            Me.columnDE_NAKIT_TUTAR = New Global.System.Data.DataColumn("DE_NAKIT_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_NAKIT_TUTAR)
            Me.columnDETH_PO_TUTAR = New Global.System.Data.DataColumn("DETH_PO_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETH_PO_TUTAR)
            Me.columnDETH_UA_TUTAR = New Global.System.Data.DataColumn("DETH_UA_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETH_UA_TUTAR)
            Me.columnDETH_PO_ADET = New Global.System.Data.DataColumn("DETH_PO_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETH_PO_ADET)
            Me.columnDETH_UA_ADET = New Global.System.Data.DataColumn("DETH_UA_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETH_UA_ADET)
            Me.columnDETH_TP_ADET = New Global.System.Data.DataColumn("DETH_TP_ADET", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETH_TP_ADET)
            Me.columnDETH_TP_TUTAR = New Global.System.Data.DataColumn("DETH_TP_TUTAR", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDETH_TP_TUTAR)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDataKasaRow() As DataKasaRow
            Return CType(Me.NewRow,DataKasaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataKasaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataKasaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataKasaRowChanged(Me, New DataKasaRowChangeEvent(CType(e.Row,DataKasaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataKasaRowChanging(Me, New DataKasaRowChangeEvent(CType(e.Row,DataKasaRow), e.Action))
        End Sub
        
    End Class
    
End Class
