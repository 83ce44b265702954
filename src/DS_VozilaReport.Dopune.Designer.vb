' The pieces of the typed DataSet DS_VozilaReport that its other pieces name but do not declare (row,
' row-event and handler types, column members, InitClass/InitVars, row events), in the form the
' DataSet designer gives them; the columns are those the tables' InitClass or the rows' properties name.
Option Strict Off
Option Explicit On

Partial Public Class DS_VozilaReport
    Inherits Global.System.Data.DataSet

    ' The data set's own part: its tables, made with it.

    Private tableDT_TUS As DT_TUSDataTable

    Private tableDT_RadniNalog As DT_RadniNalogDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DS_VozilaReport"
        Me.tableDT_TUS = New DT_TUSDataTable()
        MyBase.Tables.Add(Me.tableDT_TUS)
        Me.tableDT_RadniNalog = New DT_RadniNalogDataTable()
        MyBase.Tables.Add(Me.tableDT_RadniNalog)
    End Sub

    Public ReadOnly Property DT_TUS() As DT_TUSDataTable
        Get
            Return Me.tableDT_TUS
        End Get
    End Property

    Public ReadOnly Property DT_RadniNalog() As DT_RadniNalogDataTable
        Get
            Return Me.tableDT_RadniNalog
        End Get
    End Property

    Partial Public Class DT_RadniNalogDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DT_RadniNalog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class DT_RadniNalogDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNEROPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNEROPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOZILOOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOZILOOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKLADISTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKLADISTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VOZACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOZAC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUMUGRADNJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUMUGRADNJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GODINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGODINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KUBIKAZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUBIKAZA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNAGAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNAGA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJESTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJESTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBLIK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VRSTAVOZILAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRSTAVOZILA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERVISERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVISER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VRSTASERVISAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRSTASERVISA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IZDATNICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIZDATNICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEZ_DIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEZ_DIZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MV_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMV_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MO_NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMO_NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEZ_BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEZ_BROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AUT_SASIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUT_SASIJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TA_BROJTABLICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTA_BROJTABLICE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEZ_PRIJEMKMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEZ_PRIJEMKM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEZ_NAPOMENAKUPACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEZ_NAPOMENAKUPAC
            End Get
        End Property

        Public Event DT_RadniNalogRowChanged As DT_RadniNalogRowChangeEventHandler

        Public Event DT_RadniNalogRowChanging As DT_RadniNalogRowChangeEventHandler
    End Class

    Public Delegate Sub DT_RadniNalogRowChangeEventHandler(ByVal sender As Object, ByVal e As DT_RadniNalogRowChangeEvent)

    Partial Public Class DT_RadniNalogRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKLADISTENull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SKLADISTEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKLADISTENull()
            Me(Me.tableDT_RadniNalog.SKLADISTEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.DATUMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMNull()
            Me(Me.tableDT_RadniNalog.DATUMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOZACNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.VOZACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOZACNull()
            Me(Me.tableDT_RadniNalog.VOZACColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMUGRADNJENull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.DATUMUGRADNJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMUGRADNJENull()
            Me(Me.tableDT_RadniNalog.DATUMUGRADNJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGODINANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.GODINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGODINANull()
            Me(Me.tableDT_RadniNalog.GODINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKUBIKAZANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.KUBIKAZAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKUBIKAZANull()
            Me(Me.tableDT_RadniNalog.KUBIKAZAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNAGANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SNAGAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNAGANull()
            Me(Me.tableDT_RadniNalog.SNAGAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJESTANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.MJESTAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJESTANull()
            Me(Me.tableDT_RadniNalog.MJESTAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBLIKNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.OBLIKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBLIKNull()
            Me(Me.tableDT_RadniNalog.OBLIKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVRSTAVOZILANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.VRSTAVOZILAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVRSTAVOZILANull()
            Me(Me.tableDT_RadniNalog.VRSTAVOZILAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERVISERNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SERVISERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERVISERNull()
            Me(Me.tableDT_RadniNalog.SERVISERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRANull()
            Me(Me.tableDT_RadniNalog.SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAZIVNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAZIVNull()
            Me(Me.tableDT_RadniNalog.NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.JMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMNull()
            Me(Me.tableDT_RadniNalog.JMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.KOLColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLNull()
            Me(Me.tableDT_RadniNalog.KOLColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERBRNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SERBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERBRNull()
            Me(Me.tableDT_RadniNalog.SERBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVRSTASERVISANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.VRSTASERVISAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVRSTASERVISANull()
            Me(Me.tableDT_RadniNalog.VRSTASERVISAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIZDATNICANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.IZDATNICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIZDATNICANull()
            Me(Me.tableDT_RadniNalog.IZDATNICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAPOMENANull()
            Me(Me.tableDT_RadniNalog.NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBROJNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.BROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBROJNull()
            Me(Me.tableDT_RadniNalog.BROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEZ_DIZNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SEZ_DIZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEZ_DIZNull()
            Me(Me.tableDT_RadniNalog.SEZ_DIZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMV_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.MV_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMV_NAZIVNull()
            Me(Me.tableDT_RadniNalog.MV_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMO_NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.MO_NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMO_NAZIVNull()
            Me(Me.tableDT_RadniNalog.MO_NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEZ_BROJNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SEZ_BROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEZ_BROJNull()
            Me(Me.tableDT_RadniNalog.SEZ_BROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAUT_SASIJANull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.AUT_SASIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAUT_SASIJANull()
            Me(Me.tableDT_RadniNalog.AUT_SASIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTA_BROJTABLICENull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.TA_BROJTABLICEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTA_BROJTABLICENull()
            Me(Me.tableDT_RadniNalog.TA_BROJTABLICEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEZ_PRIJEMKMNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SEZ_PRIJEMKMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEZ_PRIJEMKMNull()
            Me(Me.tableDT_RadniNalog.SEZ_PRIJEMKMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEZ_NAPOMENAKUPACNull() As Boolean
            Return Me.IsNull(Me.tableDT_RadniNalog.SEZ_NAPOMENAKUPACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEZ_NAPOMENAKUPACNull()
            Me(Me.tableDT_RadniNalog.SEZ_NAPOMENAKUPACColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DT_RadniNalogRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DT_RadniNalogRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DT_RadniNalogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DT_RadniNalogRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DT_TUSDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG01
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG02
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG03
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG04
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG05
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG06
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG08
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG09
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG10
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property M07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM07
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnD01 = MyBase.Columns("D01")
            Me.columnD02 = MyBase.Columns("D02")
            Me.columnD03 = MyBase.Columns("D03")
            Me.columnD04 = MyBase.Columns("D04")
            Me.columnD05 = MyBase.Columns("D05")
            Me.columnD06 = MyBase.Columns("D06")
            Me.columnD07 = MyBase.Columns("D07")
            Me.columnD08 = MyBase.Columns("D08")
            Me.columnD09 = MyBase.Columns("D09")
            Me.columnD10 = MyBase.Columns("D10")
            Me.columnD11 = MyBase.Columns("D11")
            Me.columnD12 = MyBase.Columns("D12")
            Me.columnD13 = MyBase.Columns("D13")
            Me.columnD14 = MyBase.Columns("D14")
            Me.columnD15 = MyBase.Columns("D15")
            Me.columnM01 = MyBase.Columns("M01")
            Me.columnM02 = MyBase.Columns("M02")
            Me.columnM03 = MyBase.Columns("M03")
            Me.columnM04 = MyBase.Columns("M04")
            Me.columnM05 = MyBase.Columns("M05")
            Me.columnM06 = MyBase.Columns("M06")
            Me.columnM08 = MyBase.Columns("M08")
            Me.columnM09 = MyBase.Columns("M09")
            Me.columnM10 = MyBase.Columns("M10")
            Me.columnM11 = MyBase.Columns("M11")
            Me.columnM12 = MyBase.Columns("M12")
            Me.columnM13 = MyBase.Columns("M13")
            Me.columnM14 = MyBase.Columns("M14")
            Me.columnM15 = MyBase.Columns("M15")
            Me.columnG01 = MyBase.Columns("G01")
            Me.columnG02 = MyBase.Columns("G02")
            Me.columnG03 = MyBase.Columns("G03")
            Me.columnG04 = MyBase.Columns("G04")
            Me.columnG05 = MyBase.Columns("G05")
            Me.columnG06 = MyBase.Columns("G06")
            Me.columnG07 = MyBase.Columns("G07")
            Me.columnG08 = MyBase.Columns("G08")
            Me.columnG09 = MyBase.Columns("G09")
            Me.columnG10 = MyBase.Columns("G10")
            Me.columnG11 = MyBase.Columns("G11")
            Me.columnG12 = MyBase.Columns("G12")
            Me.columnG13 = MyBase.Columns("G13")
            Me.columnG14 = MyBase.Columns("G14")
            Me.columnG15 = MyBase.Columns("G15")
            Me.columnM07 = MyBase.Columns("M07")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnD01 = New Global.System.Data.DataColumn("D01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD01)
            Me.columnD02 = New Global.System.Data.DataColumn("D02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD02)
            Me.columnD03 = New Global.System.Data.DataColumn("D03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD03)
            Me.columnD04 = New Global.System.Data.DataColumn("D04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD04)
            Me.columnD05 = New Global.System.Data.DataColumn("D05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD05)
            Me.columnD06 = New Global.System.Data.DataColumn("D06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD06)
            Me.columnD07 = New Global.System.Data.DataColumn("D07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD07)
            Me.columnD08 = New Global.System.Data.DataColumn("D08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD08)
            Me.columnD09 = New Global.System.Data.DataColumn("D09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD09)
            Me.columnD10 = New Global.System.Data.DataColumn("D10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD10)
            Me.columnD11 = New Global.System.Data.DataColumn("D11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD11)
            Me.columnD12 = New Global.System.Data.DataColumn("D12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD12)
            Me.columnD13 = New Global.System.Data.DataColumn("D13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD13)
            Me.columnD14 = New Global.System.Data.DataColumn("D14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD14)
            Me.columnD15 = New Global.System.Data.DataColumn("D15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD15)
            Me.columnM01 = New Global.System.Data.DataColumn("M01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM01)
            Me.columnM02 = New Global.System.Data.DataColumn("M02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM02)
            Me.columnM03 = New Global.System.Data.DataColumn("M03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM03)
            Me.columnM04 = New Global.System.Data.DataColumn("M04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM04)
            Me.columnM05 = New Global.System.Data.DataColumn("M05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM05)
            Me.columnM06 = New Global.System.Data.DataColumn("M06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM06)
            Me.columnM08 = New Global.System.Data.DataColumn("M08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM08)
            Me.columnM09 = New Global.System.Data.DataColumn("M09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM09)
            Me.columnM10 = New Global.System.Data.DataColumn("M10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM10)
            Me.columnM11 = New Global.System.Data.DataColumn("M11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM11)
            Me.columnM12 = New Global.System.Data.DataColumn("M12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM12)
            Me.columnM13 = New Global.System.Data.DataColumn("M13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM13)
            Me.columnM14 = New Global.System.Data.DataColumn("M14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM14)
            Me.columnM15 = New Global.System.Data.DataColumn("M15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM15)
            Me.columnG01 = New Global.System.Data.DataColumn("G01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG01)
            Me.columnG02 = New Global.System.Data.DataColumn("G02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG02)
            Me.columnG03 = New Global.System.Data.DataColumn("G03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG03)
            Me.columnG04 = New Global.System.Data.DataColumn("G04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG04)
            Me.columnG05 = New Global.System.Data.DataColumn("G05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG05)
            Me.columnG06 = New Global.System.Data.DataColumn("G06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG06)
            Me.columnG07 = New Global.System.Data.DataColumn("G07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG07)
            Me.columnG08 = New Global.System.Data.DataColumn("G08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG08)
            Me.columnG09 = New Global.System.Data.DataColumn("G09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG09)
            Me.columnG10 = New Global.System.Data.DataColumn("G10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG10)
            Me.columnG11 = New Global.System.Data.DataColumn("G11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG11)
            Me.columnG12 = New Global.System.Data.DataColumn("G12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG12)
            Me.columnG13 = New Global.System.Data.DataColumn("G13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG13)
            Me.columnG14 = New Global.System.Data.DataColumn("G14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG14)
            Me.columnG15 = New Global.System.Data.DataColumn("G15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG15)
            Me.columnM07 = New Global.System.Data.DataColumn("M07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnM07)
        End Sub
    End Class

    Partial Public Class DT_TUSRow
        Inherits Global.System.Data.DataRow
        Private tableDT_TUS As DT_TUSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDT_TUS = CType(Me.Table,DT_TUSDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D01' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD01Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD01Null()
            Me(Me.tableDT_TUS.D01Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D02' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD02Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD02Null()
            Me(Me.tableDT_TUS.D02Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D03' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD03Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD03Null()
            Me(Me.tableDT_TUS.D03Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D04() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D04' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D04Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD04Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD04Null()
            Me(Me.tableDT_TUS.D04Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D05() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D05' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD05Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD05Null()
            Me(Me.tableDT_TUS.D05Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D06() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D06' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D06Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD06Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D06Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD06Null()
            Me(Me.tableDT_TUS.D06Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D07() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D07' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D07Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD07Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D07Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD07Null()
            Me(Me.tableDT_TUS.D07Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D08() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D08' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D08Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD08Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D08Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD08Null()
            Me(Me.tableDT_TUS.D08Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D09() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D09' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D09Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD09Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D09Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD09Null()
            Me(Me.tableDT_TUS.D09Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D10' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD10Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD10Null()
            Me(Me.tableDT_TUS.D10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D11' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD11Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD11Null()
            Me(Me.tableDT_TUS.D11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D12' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD12Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD12Null()
            Me(Me.tableDT_TUS.D12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D13' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD13Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD13Null()
            Me(Me.tableDT_TUS.D13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D14' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD14Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD14Null()
            Me(Me.tableDT_TUS.D14Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.D15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D15' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.D15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD15Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.D15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD15Null()
            Me(Me.tableDT_TUS.D15Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M01' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM01Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM01Null()
            Me(Me.tableDT_TUS.M01Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M02' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM02Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM02Null()
            Me(Me.tableDT_TUS.M02Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M03' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM03Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM03Null()
            Me(Me.tableDT_TUS.M03Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M04() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M04' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M04Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM04Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM04Null()
            Me(Me.tableDT_TUS.M04Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M05() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M05' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM05Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM05Null()
            Me(Me.tableDT_TUS.M05Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M06() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M06' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M06Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM06Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M06Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM06Null()
            Me(Me.tableDT_TUS.M06Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M08() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M08' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M08Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM08Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M08Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM08Null()
            Me(Me.tableDT_TUS.M08Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M09() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M09' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M09Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM09Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M09Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM09Null()
            Me(Me.tableDT_TUS.M09Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M10' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM10Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM10Null()
            Me(Me.tableDT_TUS.M10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M11' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM11Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM11Null()
            Me(Me.tableDT_TUS.M11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M12' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM12Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM12Null()
            Me(Me.tableDT_TUS.M12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M13' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM13Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM13Null()
            Me(Me.tableDT_TUS.M13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M14' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM14Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM14Null()
            Me(Me.tableDT_TUS.M14Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M15' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM15Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM15Null()
            Me(Me.tableDT_TUS.M15Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G01() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G01' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG01Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG01Null()
            Me(Me.tableDT_TUS.G01Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G02() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G02' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG02Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG02Null()
            Me(Me.tableDT_TUS.G02Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G03() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G03' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG03Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG03Null()
            Me(Me.tableDT_TUS.G03Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G04() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G04' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G04Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG04Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG04Null()
            Me(Me.tableDT_TUS.G04Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G05() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G05' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG05Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG05Null()
            Me(Me.tableDT_TUS.G05Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G06() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G06' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G06Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG06Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G06Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG06Null()
            Me(Me.tableDT_TUS.G06Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G07() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G07' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G07Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG07Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G07Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG07Null()
            Me(Me.tableDT_TUS.G07Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G08() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G08' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G08Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG08Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G08Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG08Null()
            Me(Me.tableDT_TUS.G08Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G09() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G09' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G09Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG09Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G09Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG09Null()
            Me(Me.tableDT_TUS.G09Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G10' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG10Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG10Null()
            Me(Me.tableDT_TUS.G10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G11' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG11Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG11Null()
            Me(Me.tableDT_TUS.G11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G12' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG12Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG12Null()
            Me(Me.tableDT_TUS.G12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G13' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG13Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG13Null()
            Me(Me.tableDT_TUS.G13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G14' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG14Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG14Null()
            Me(Me.tableDT_TUS.G14Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.G15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G15' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.G15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG15Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.G15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG15Null()
            Me(Me.tableDT_TUS.G15Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property M07() As String
            Get
                Try 
                    Return CType(Me(Me.tableDT_TUS.M07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'M07' in table 'DT_TUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDT_TUS.M07Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsM07Null() As Boolean
            Return Me.IsNull(Me.tableDT_TUS.M07Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetM07Null()
            Me(Me.tableDT_TUS.M07Column) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
