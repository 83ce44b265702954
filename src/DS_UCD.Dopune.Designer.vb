' The pieces of the typed DataSet DS_UCD that its other pieces name but do not declare (row,
' row-event and handler types, column members, InitClass/InitVars, row events), in the form the
' DataSet designer gives them; the columns are those the tables' InitClass or the rows' properties name.
' DS_UCD's own part (its tables DTRevers and DTSpedicija) and the DTSpedicija table are written here too.
Option Strict Off
Option Explicit On

Partial Public Class DS_UCD
    Inherits Global.System.Data.DataSet

    ' The data set's own part: its two tables, made with it.
    Private tableDTRevers As DTReversDataTable

    Private tableDTSpedicija As DTSpedicijaDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DS_UCD"
        Me.tableDTRevers = New DTReversDataTable()
        MyBase.Tables.Add(Me.tableDTRevers)
        Me.tableDTSpedicija = New DTSpedicijaDataTable()
        MyBase.Tables.Add(Me.tableDTSpedicija)
    End Sub

    Public ReadOnly Property DTRevers() As DTReversDataTable
        Get
            Return Me.tableDTRevers
        End Get
    End Property

    Public ReadOnly Property DTSpedicija() As DTSpedicijaDataTable
        Get
            Return Me.tableDTSpedicija
        End Get
    End Property

    Partial Public Class DTReversDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTRevers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class DTSpedicijaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTSpedicijaRow)

        Private columnRBR As Global.System.Data.DataColumn

        Private columnTARIFA As Global.System.Data.DataColumn

        Private columnNAZIV As Global.System.Data.DataColumn

        Private columnJM As Global.System.Data.DataColumn

        Private columnKOL As Global.System.Data.DataColumn

        Private columnVRIJEDNOST As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTSpedicija"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property RBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBR
            End Get
        End Property

        Public ReadOnly Property TARIFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIFA
            End Get
        End Property

        Public ReadOnly Property NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV
            End Get
        End Property

        Public ReadOnly Property JMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJM
            End Get
        End Property

        Public ReadOnly Property KOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOL
            End Get
        End Property

        Public ReadOnly Property VRIJEDNOSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVRIJEDNOST
            End Get
        End Property

        Public Function NewDTSpedicijaRow() As DTSpedicijaRow
            Return CType(Me.NewRow, DTSpedicijaRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTSpedicijaDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTSpedicijaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTSpedicijaRow)
        End Function

        Private Sub InitClass()
            Me.columnRBR = New Global.System.Data.DataColumn("RBR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBR)
            Me.columnTARIFA = New Global.System.Data.DataColumn("TARIFA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTARIFA)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnJM = New Global.System.Data.DataColumn("JM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJM)
            Me.columnKOL = New Global.System.Data.DataColumn("KOL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOL)
            Me.columnVRIJEDNOST = New Global.System.Data.DataColumn("VRIJEDNOST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVRIJEDNOST)
        End Sub
    End Class

    Partial Public Class DTReversDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_SKLADISTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_SKLADISTE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SKLADISTE_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSKLADISTE_OPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_DOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_DOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_DATDOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_DATDOK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_OBRJED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_VDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_VD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VD_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVD_OPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_PodVDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_PodVD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_OTAC_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_OTAC_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_NAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_NAPOMENA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_NAPOMENA2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_PARTNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_PARTNER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNER_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER_OPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_PRIMALACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_PRIMALAC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_PRIMALACOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_PRIMALACOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_DPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_DPO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_DOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_DOKPRATECI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_DATDOKPRATECIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_DATDOKPRATECI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_USERID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JUZERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUZER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_ISPORUKA_NACINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_ISPORUKA_NACIN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_ISPORUKA_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_ISPORUKA_STATUS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_ISPORUKA_BESPLATNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_ISPORUKA_BESPLATNA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_ISPORUKA_BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_ISPORUKA_BROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REZ_OVLASTENISERVISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREZ_OVLASTENISERVIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OVLASTENISERIVS_OPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVLASTENISERIVS_OPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_SIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_SIFRAOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_SIFRAOPIS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ART_KATBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_KATBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_KOLICINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_KOLICINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_VPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_VPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_MPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_MPC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_VPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_VPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_MPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_MPV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_SERBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_SERBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_GARANCIJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_GARANCIJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_ROKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_ROK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RES_DODATNIOPISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_DODATNIOPIS
            End Get
        End Property

        Public Event DTReversRowChanged As DTReversRowChangeEventHandler

        Public Event DTReversRowChanging As DTReversRowChangeEventHandler
    End Class

    Public Delegate Sub DTReversRowChangeEventHandler(ByVal sender As Object, ByVal e As DTReversRowChangeEvent)

    Partial Public Class DTReversRow
        Inherits Global.System.Data.DataRow
        Private tableDTRevers As DTReversDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTRevers = CType(Me.Table,DTReversDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_ID' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_IDNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_IDNull()
            Me(Me.tableDTRevers.REZ_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_SKLADISTE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_SKLADISTEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_SKLADISTE' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_SKLADISTEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_SKLADISTENull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_SKLADISTEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_SKLADISTENull()
            Me(Me.tableDTRevers.REZ_SKLADISTEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SKLADISTE_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.SKLADISTE_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SKLADISTE_OPIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.SKLADISTE_OPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSKLADISTE_OPISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.SKLADISTE_OPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSKLADISTE_OPISNull()
            Me(Me.tableDTRevers.SKLADISTE_OPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_DOK' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_DOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_DOKNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_DOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_DOKNull()
            Me(Me.tableDTRevers.REZ_DOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_DATDOK() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_DATDOKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_DATDOK' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_DATDOKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_DATDOKNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_DATDOKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_DATDOKNull()
            Me(Me.tableDTRevers.REZ_DATDOKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_OBRJED' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_OBRJEDNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_OBRJEDNull()
            Me(Me.tableDTRevers.REZ_OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_VD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_VDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_VD' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_VDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_VDNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_VDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_VDNull()
            Me(Me.tableDTRevers.REZ_VDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VD_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.VD_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VD_OPIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.VD_OPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVD_OPISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.VD_OPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVD_OPISNull()
            Me(Me.tableDTRevers.VD_OPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_PodVD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_PodVDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_PodVD' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_PodVDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_PodVDNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_PodVDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_PodVDNull()
            Me(Me.tableDTRevers.REZ_PodVDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_OTAC_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_OTAC_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_OTAC_ID' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_OTAC_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_OTAC_IDNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_OTAC_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_OTAC_IDNull()
            Me(Me.tableDTRevers.REZ_OTAC_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_NAPOMENA' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_NAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_NAPOMENANull()
            Me(Me.tableDTRevers.REZ_NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_NAPOMENA2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_NAPOMENA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_NAPOMENA2' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_NAPOMENA2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_NAPOMENA2Null() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_NAPOMENA2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_NAPOMENA2Null()
            Me(Me.tableDTRevers.REZ_NAPOMENA2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_PARTNER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_PARTNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_PARTNER' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_PARTNERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_PARTNERNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_PARTNERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_PARTNERNull()
            Me(Me.tableDTRevers.REZ_PARTNERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTNER_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.PARTNER_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER_OPIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.PARTNER_OPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNER_OPISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.PARTNER_OPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNER_OPISNull()
            Me(Me.tableDTRevers.PARTNER_OPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_PRIMALAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_PRIMALACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_PRIMALAC' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_PRIMALACColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_PRIMALACNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_PRIMALACColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_PRIMALACNull()
            Me(Me.tableDTRevers.REZ_PRIMALACColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_PRIMALACOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_PRIMALACOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_PRIMALACOPIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_PRIMALACOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_PRIMALACOPISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_PRIMALACOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_PRIMALACOPISNull()
            Me(Me.tableDTRevers.REZ_PRIMALACOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_DPO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_DPOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_DPO' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_DPOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_DPONull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_DPOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_DPONull()
            Me(Me.tableDTRevers.REZ_DPOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_DOKPRATECI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_DOKPRATECIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_DOKPRATECI' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_DOKPRATECIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_DOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_DOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_DOKPRATECINull()
            Me(Me.tableDTRevers.REZ_DOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_DATDOKPRATECI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_DATDOKPRATECIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_DATDOKPRATECI' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_DATDOKPRATECIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_DATDOKPRATECINull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_DATDOKPRATECIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_DATDOKPRATECINull()
            Me(Me.tableDTRevers.REZ_DATDOKPRATECIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_USERID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_USERIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_USERID' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_USERIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_USERIDNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_USERIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_USERIDNull()
            Me(Me.tableDTRevers.REZ_USERIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUZER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.JUZERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUZER' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.JUZERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJUZERNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.JUZERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJUZERNull()
            Me(Me.tableDTRevers.JUZERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_ISPORUKA_NACIN() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_ISPORUKA_NACINColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_ISPORUKA_NACIN' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_ISPORUKA_NACINColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_ISPORUKA_NACINNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_ISPORUKA_NACINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_ISPORUKA_NACINNull()
            Me(Me.tableDTRevers.REZ_ISPORUKA_NACINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_ISPORUKA_STATUS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_ISPORUKA_STATUSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_ISPORUKA_STATUS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_ISPORUKA_STATUSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_ISPORUKA_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_ISPORUKA_STATUSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_ISPORUKA_STATUSNull()
            Me(Me.tableDTRevers.REZ_ISPORUKA_STATUSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_ISPORUKA_BESPLATNA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_ISPORUKA_BESPLATNAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_ISPORUKA_BESPLATNA' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_ISPORUKA_BESPLATNAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_ISPORUKA_BESPLATNANull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_ISPORUKA_BESPLATNAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_ISPORUKA_BESPLATNANull()
            Me(Me.tableDTRevers.REZ_ISPORUKA_BESPLATNAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_ISPORUKA_BROJ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_ISPORUKA_BROJColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_ISPORUKA_BROJ' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_ISPORUKA_BROJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_ISPORUKA_BROJNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_ISPORUKA_BROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_ISPORUKA_BROJNull()
            Me(Me.tableDTRevers.REZ_ISPORUKA_BROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REZ_OVLASTENISERVIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.REZ_OVLASTENISERVISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REZ_OVLASTENISERVIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.REZ_OVLASTENISERVISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREZ_OVLASTENISERVISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.REZ_OVLASTENISERVISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREZ_OVLASTENISERVISNull()
            Me(Me.tableDTRevers.REZ_OVLASTENISERVISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OVLASTENISERIVS_OPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.OVLASTENISERIVS_OPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVLASTENISERIVS_OPIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.OVLASTENISERIVS_OPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOVLASTENISERIVS_OPISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.OVLASTENISERIVS_OPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOVLASTENISERIVS_OPISNull()
            Me(Me.tableDTRevers.OVLASTENISERIVS_OPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_SIFRA' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_SIFRANull()
            Me(Me.tableDTRevers.RES_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_SIFRAOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_SIFRAOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_SIFRAOPIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_SIFRAOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_SIFRAOPISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_SIFRAOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_SIFRAOPISNull()
            Me(Me.tableDTRevers.RES_SIFRAOPISColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ART_KATBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.ART_KATBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_KATBR' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.ART_KATBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsART_KATBRNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.ART_KATBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetART_KATBRNull()
            Me(Me.tableDTRevers.ART_KATBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_KOLICINA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_KOLICINAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_KOLICINA' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_KOLICINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_KOLICINANull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_KOLICINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_KOLICINANull()
            Me(Me.tableDTRevers.RES_KOLICINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_VPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_VPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_VPC' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_VPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_VPCNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_VPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_VPCNull()
            Me(Me.tableDTRevers.RES_VPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_MPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_MPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_MPC' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_MPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_MPCNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_MPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_MPCNull()
            Me(Me.tableDTRevers.RES_MPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_VPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_VPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_VPV' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_VPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_VPVNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_VPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_VPVNull()
            Me(Me.tableDTRevers.RES_VPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_MPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_MPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_MPV' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_MPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_MPVNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_MPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_MPVNull()
            Me(Me.tableDTRevers.RES_MPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_SERBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_SERBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_SERBR' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_SERBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_SERBRNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_SERBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_SERBRNull()
            Me(Me.tableDTRevers.RES_SERBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_GARANCIJA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_GARANCIJAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_GARANCIJA' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_GARANCIJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_GARANCIJANull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_GARANCIJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_GARANCIJANull()
            Me(Me.tableDTRevers.RES_GARANCIJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_ROK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_ROKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ROK' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_ROKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_ROKNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_ROKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_ROKNull()
            Me(Me.tableDTRevers.RES_ROKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RES_DODATNIOPIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRevers.RES_DODATNIOPISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RES_DODATNIOPIS' in table 'DTRevers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRevers.RES_DODATNIOPISColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRES_DODATNIOPISNull() As Boolean
            Return Me.IsNull(Me.tableDTRevers.RES_DODATNIOPISColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRES_DODATNIOPISNull()
            Me(Me.tableDTRevers.RES_DODATNIOPISColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTReversRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DTReversRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTReversRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTReversRow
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
End Class
