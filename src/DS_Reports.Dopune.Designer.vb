' The pieces of the typed DataSet DS_Reports that its other pieces name but do not declare (row,
' row-event and handler types, column members, InitClass/InitVars, row events), in the form the
' DataSet designer gives them; the columns are those the tables' InitClass or the rows' properties name.
Option Strict Off
Option Explicit On

Partial Public Class DS_Reports
    Inherits Global.System.Data.DataSet

    ' The data set's own part: its tables, made with it.

    Private tableRAD1 As RAD1DataTable

    Private tableRAD1G As RAD1GDataTable

    Private tableKartonZaposlenog_DT As KartonZaposlenog_DTDataTable

    Private tableDTTender As DTTenderDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DS_Reports"
        Me.tableRAD1 = New RAD1DataTable()
        MyBase.Tables.Add(Me.tableRAD1)
        Me.tableRAD1G = New RAD1GDataTable()
        MyBase.Tables.Add(Me.tableRAD1G)
        Me.tableKartonZaposlenog_DT = New KartonZaposlenog_DTDataTable()
        MyBase.Tables.Add(Me.tableKartonZaposlenog_DT)
        Me.tableDTTender = New DTTenderDataTable()
        MyBase.Tables.Add(Me.tableDTTender)
    End Sub

    Public ReadOnly Property RAD1() As RAD1DataTable
        Get
            Return Me.tableRAD1
        End Get
    End Property

    Public ReadOnly Property RAD1G() As RAD1GDataTable
        Get
            Return Me.tableRAD1G
        End Get
    End Property

    Public ReadOnly Property KartonZaposlenog_DT() As KartonZaposlenog_DTDataTable
        Get
            Return Me.tableKartonZaposlenog_DT
        End Get
    End Property

    Public ReadOnly Property DTTender() As DTTenderDataTable
        Get
            Return Me.tableDTTender
        End Get
    End Property

    Partial Public Class RAD1DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RAD1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class KartonZaposlenog_DTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KartonZaposlenog_DT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class RAD1DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBRJEDJIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJEDJIB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F11ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF11Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OPCINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPCINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KANTONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANTON
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F12ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F13ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF13Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F14ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF14Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F15ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF15Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF31
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF31A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF32
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF33
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF34
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF35
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF36
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F361Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF361
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F362Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF362
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F363Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF363
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F364Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF364
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F365Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF365
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF41
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF42
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF43
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF44
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF45
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF46
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF47
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF51
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF52
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF53
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF54
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF55
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F56Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF56
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F57Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF57
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F58Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF58
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOBRJED = MyBase.Columns("OBRJED")
            Me.columnOBRJEDJIB = MyBase.Columns("OBRJEDJIB")
            Me.columnF11 = MyBase.Columns("F11")
            Me.columnF11Z = MyBase.Columns("F11Z")
            Me.columnOPCINA = MyBase.Columns("OPCINA")
            Me.columnADRESA = MyBase.Columns("ADRESA")
            Me.columnKANTON = MyBase.Columns("KANTON")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnF12 = MyBase.Columns("F12")
            Me.columnF12Z = MyBase.Columns("F12Z")
            Me.columnF13 = MyBase.Columns("F13")
            Me.columnF13Z = MyBase.Columns("F13Z")
            Me.columnF14 = MyBase.Columns("F14")
            Me.columnF14Z = MyBase.Columns("F14Z")
            Me.columnF15 = MyBase.Columns("F15")
            Me.columnF15Z = MyBase.Columns("F15Z")
            Me.columnF31 = MyBase.Columns("F31")
            Me.columnF31A = MyBase.Columns("F31A")
            Me.columnF32 = MyBase.Columns("F32")
            Me.columnF33 = MyBase.Columns("F33")
            Me.columnF34 = MyBase.Columns("F34")
            Me.columnF35 = MyBase.Columns("F35")
            Me.columnF36 = MyBase.Columns("F36")
            Me.columnF361 = MyBase.Columns("F361")
            Me.columnF362 = MyBase.Columns("F362")
            Me.columnF363 = MyBase.Columns("F363")
            Me.columnF364 = MyBase.Columns("F364")
            Me.columnF365 = MyBase.Columns("F365")
            Me.columnF41 = MyBase.Columns("F41")
            Me.columnF42 = MyBase.Columns("F42")
            Me.columnF43 = MyBase.Columns("F43")
            Me.columnF44 = MyBase.Columns("F44")
            Me.columnF45 = MyBase.Columns("F45")
            Me.columnF46 = MyBase.Columns("F46")
            Me.columnF47 = MyBase.Columns("F47")
            Me.columnF48 = MyBase.Columns("F48")
            Me.columnF51 = MyBase.Columns("F51")
            Me.columnF52 = MyBase.Columns("F52")
            Me.columnF53 = MyBase.Columns("F53")
            Me.columnF54 = MyBase.Columns("F54")
            Me.columnF55 = MyBase.Columns("F55")
            Me.columnF56 = MyBase.Columns("F56")
            Me.columnF57 = MyBase.Columns("F57")
            Me.columnF58 = MyBase.Columns("F58")
        End Sub

        Public Event RAD1RowChanged As RAD1RowChangeEventHandler

        Public Event RAD1RowChanging As RAD1RowChangeEventHandler

        Public Event RAD1RowDeleted As RAD1RowChangeEventHandler

        Public Event RAD1RowDeleting As RAD1RowChangeEventHandler
    End Class

    Public Delegate Sub RAD1RowChangeEventHandler(ByVal sender As Object, ByVal e As RAD1RowChangeEvent)

    Partial Public Class RAD1Row
        Inherits Global.System.Data.DataRow
        Private tableRAD1 As RAD1DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRAD1 = CType(Me.Table,RAD1DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBRJED' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJEDNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJEDNull()
            Me(Me.tableRAD1.OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBRJEDJIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.OBRJEDJIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBRJEDJIB' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.OBRJEDJIBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJEDJIBNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.OBRJEDJIBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJEDJIBNull()
            Me(Me.tableRAD1.OBRJEDJIBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF11Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF11Null()
            Me(Me.tableRAD1.F11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F11Z() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F11ZColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11Z' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F11ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF11ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.F11ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF11ZNull()
            Me(Me.tableRAD1.F11ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPCINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.OPCINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPCINA' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.OPCINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPCINANull() As Boolean
            Return Me.IsNull(Me.tableRAD1.OPCINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPCINANull()
            Me(Me.tableRAD1.OPCINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRESA' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESANull() As Boolean
            Return Me.IsNull(Me.tableRAD1.ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESANull()
            Me(Me.tableRAD1.ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANTON() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.KANTONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KANTON' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.KANTONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANTONNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.KANTONColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANTONNull()
            Me(Me.tableRAD1.KANTONColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.TELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.TELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tableRAD1.TELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF12Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF12Null()
            Me(Me.tableRAD1.F12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F12Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F12ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12Z' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F12ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF12ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.F12ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF12ZNull()
            Me(Me.tableRAD1.F12ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F13() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF13Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF13Null()
            Me(Me.tableRAD1.F13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F13Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F13ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13Z' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F13ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF13ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.F13ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF13ZNull()
            Me(Me.tableRAD1.F13ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F14() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF14Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF14Null()
            Me(Me.tableRAD1.F14Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F14Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F14ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14Z' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F14ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF14ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.F14ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF14ZNull()
            Me(Me.tableRAD1.F14ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F15() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F15' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF15Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF15Null()
            Me(Me.tableRAD1.F15Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F15Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F15ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F15Z' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F15ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF15ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1.F15ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF15ZNull()
            Me(Me.tableRAD1.F15ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F31() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F31' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F31Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF31Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F31Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF31Null()
            Me(Me.tableRAD1.F31Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F31A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F31AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F31A' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F31AColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF31ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1.F31AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF31ANull()
            Me(Me.tableRAD1.F31AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F32() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F32' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F32Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF32Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F32Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF32Null()
            Me(Me.tableRAD1.F32Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F33() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F33' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F33Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF33Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F33Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF33Null()
            Me(Me.tableRAD1.F33Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F34() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F34' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F34Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF34Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F34Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF34Null()
            Me(Me.tableRAD1.F34Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F35() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F35' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F35Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF35Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F35Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF35Null()
            Me(Me.tableRAD1.F35Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F36() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F36' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F36Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF36Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F36Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF36Null()
            Me(Me.tableRAD1.F36Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F361() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F361Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F361' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F361Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF361Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F361Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF361Null()
            Me(Me.tableRAD1.F361Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F362() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F362Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F362' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F362Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF362Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F362Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF362Null()
            Me(Me.tableRAD1.F362Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F363() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F363Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F363' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F363Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF363Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F363Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF363Null()
            Me(Me.tableRAD1.F363Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F364() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F364Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F364' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F364Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF364Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F364Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF364Null()
            Me(Me.tableRAD1.F364Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F365() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F365Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F365' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F365Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF365Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F365Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF365Null()
            Me(Me.tableRAD1.F365Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F41() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F41' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F41Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF41Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F41Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF41Null()
            Me(Me.tableRAD1.F41Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F42() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F42' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F42Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF42Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F42Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF42Null()
            Me(Me.tableRAD1.F42Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F43() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F43' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F43Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF43Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F43Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF43Null()
            Me(Me.tableRAD1.F43Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F44() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F44' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F44Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF44Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F44Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF44Null()
            Me(Me.tableRAD1.F44Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F45() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F45' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F45Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF45Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F45Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF45Null()
            Me(Me.tableRAD1.F45Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F46() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F46' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F46Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF46Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F46Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF46Null()
            Me(Me.tableRAD1.F46Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F47() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F47' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F47Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF47Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F47Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF47Null()
            Me(Me.tableRAD1.F47Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F48() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F48Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF48Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F48Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF48Null()
            Me(Me.tableRAD1.F48Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F51() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F51Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F51' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F51Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF51Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F51Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF51Null()
            Me(Me.tableRAD1.F51Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F52() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F52Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F52' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F52Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF52Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F52Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF52Null()
            Me(Me.tableRAD1.F52Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F53() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F53Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F53' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F53Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF53Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F53Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF53Null()
            Me(Me.tableRAD1.F53Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F54() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F54Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F54' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F54Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF54Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F54Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF54Null()
            Me(Me.tableRAD1.F54Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F55() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F55Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F55' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F55Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF55Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F55Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF55Null()
            Me(Me.tableRAD1.F55Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F56() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F56Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F56' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F56Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF56Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F56Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF56Null()
            Me(Me.tableRAD1.F56Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F57() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F57Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F57' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F57Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF57Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F57Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF57Null()
            Me(Me.tableRAD1.F57Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F58() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRAD1.F58Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F58' in table 'RAD1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1.F58Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF58Null() As Boolean
            Return Me.IsNull(Me.tableRAD1.F58Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF58Null()
            Me(Me.tableRAD1.F58Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class RAD1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RAD1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RAD1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RAD1Row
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

    Partial Public Class RAD1GDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF34
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F31ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF31Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F32ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF32Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F33ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF33Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F34ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF34Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF51
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF52
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF53
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF54
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF55
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F56Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF56
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F57Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF57
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F58Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF58
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F59Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF59
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F510Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF510
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F511Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF511
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F51ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF51Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F52ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF52Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F53ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF53Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F54ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF54Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F55ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF55Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F56ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF56Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F57ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF57Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F58ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF58Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F59ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF59Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F510ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF510Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F511ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF511Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F512Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF512
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F512ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF512Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF41
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF42
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF43
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF44
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF45
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF46
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF47
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF49
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F410Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF410
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F411Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF411
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F41ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF41Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F42ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF42Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F43ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF43Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F44ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF44Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F45ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF45Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F46ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF46Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F47ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF47Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F48ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF48Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F49ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF49Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F410ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF410Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F411ZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF411Z
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F61Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF61
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F62Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF62
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F63Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF63
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF64
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF65
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF66
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F67Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF67
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F68Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF68
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F69Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF69
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F610Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF610
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F611Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF611
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F612Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF612
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F613Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF613
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F614Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF614
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F615Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF615
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F616Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnF616
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F71AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF71A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F72AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF72A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F73AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF73A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F74AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF74A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F75AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF75A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F76AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF76A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F77AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF77A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F78AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF78A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F79AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF79A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F710AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF710A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F711AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF711A
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F71BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF71B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F72BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF72B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F73BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF73B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F74BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF74B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F75BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF75B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F76BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF76B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F77BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF77B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F78BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF78B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F79BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF79B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F710BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF710B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F711BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF711B
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F71CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF71C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F72CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF72C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F73CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF73C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F74CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF74C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F75CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF75C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F76CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF76C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F77CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF77C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F78CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF78C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F79CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF79C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F710CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF710C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F711CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF711C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F71DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF71D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F72DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF72D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F73DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF73D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F74DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF74D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F75DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF75D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F76DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF76D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F77DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF77D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F78DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF78D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F79DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF79D
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F710DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF710D
            End Get
        End Property
    End Class

    Public Delegate Sub RAD1GRowChangeEventHandler(ByVal sender As Object, ByVal e As RAD1GRowChangeEvent)

    Partial Public Class RAD1GRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRAD1G = CType(Me.Table,RAD1GDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBRJED' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJEDNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJEDNull()
            Me(Me.tableRAD1G.OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBRJEDJIB() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.OBRJEDJIBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBRJEDJIB' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.OBRJEDJIBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJEDJIBNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.OBRJEDJIBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJEDJIBNull()
            Me(Me.tableRAD1G.OBRJEDJIBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPCINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.OPCINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPCINA' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.OPCINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPCINANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.OPCINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPCINANull()
            Me(Me.tableRAD1G.OPCINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRESA' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESANull()
            Me(Me.tableRAD1G.ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANTON() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.KANTONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KANTON' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.KANTONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANTONNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.KANTONColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANTONNull()
            Me(Me.tableRAD1G.KANTONColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.TELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.TELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tableRAD1G.TELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERIOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.PERIODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERIOD' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.PERIODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPERIODNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.PERIODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPERIODNull()
            Me(Me.tableRAD1G.PERIODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.GRUPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPANull()
            Me(Me.tableRAD1G.GRUPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F11() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF11Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF11Null()
            Me(Me.tableRAD1G.F11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F12() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF12Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF12Null()
            Me(Me.tableRAD1G.F12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F13() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF13Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF13Null()
            Me(Me.tableRAD1G.F13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F14() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF14Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF14Null()
            Me(Me.tableRAD1G.F14Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F11Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F11ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F11ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF11ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F11ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF11ZNull()
            Me(Me.tableRAD1G.F11ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F12Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F12ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F12ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF12ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F12ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF12ZNull()
            Me(Me.tableRAD1G.F12ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F13Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F13ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F13ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF13ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F13ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF13ZNull()
            Me(Me.tableRAD1G.F13ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F14Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F14ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F14ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF14ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F14ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF14ZNull()
            Me(Me.tableRAD1G.F14ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GODINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.GODINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GODINA' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.GODINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGODINANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.GODINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGODINANull()
            Me(Me.tableRAD1G.GODINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F21() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F21' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F21Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF21Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F21Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF21Null()
            Me(Me.tableRAD1G.F21Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F22() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F22' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F22Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF22Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F22Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF22Null()
            Me(Me.tableRAD1G.F22Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F23() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F23' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F23Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF23Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F23Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF23Null()
            Me(Me.tableRAD1G.F23Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F24() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F24' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F24Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF24Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F24Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF24Null()
            Me(Me.tableRAD1G.F24Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F21Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F21ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F21Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F21ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF21ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F21ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF21ZNull()
            Me(Me.tableRAD1G.F21ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F22Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F22ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F22Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F22ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF22ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F22ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF22ZNull()
            Me(Me.tableRAD1G.F22ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F23Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F23ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F23Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F23ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF23ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F23ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF23ZNull()
            Me(Me.tableRAD1G.F23ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F24Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F24ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F24Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F24ZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF24ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F24ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF24ZNull()
            Me(Me.tableRAD1G.F24ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F31() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F31' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F31Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF31Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F31Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF31Null()
            Me(Me.tableRAD1G.F31Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF32Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F32Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF32Null()
            Me(Me.tableRAD1G.F32Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF33Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F33Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF33Null()
            Me(Me.tableRAD1G.F33Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF34Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F34Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF34Null()
            Me(Me.tableRAD1G.F34Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF31ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F31ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF31ZNull()
            Me(Me.tableRAD1G.F31ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF32ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F32ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF32ZNull()
            Me(Me.tableRAD1G.F32ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF33ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F33ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF33ZNull()
            Me(Me.tableRAD1G.F33ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF34ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F34ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF34ZNull()
            Me(Me.tableRAD1G.F34ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF51Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F51Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF51Null()
            Me(Me.tableRAD1G.F51Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF52Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F52Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF52Null()
            Me(Me.tableRAD1G.F52Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF53Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F53Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF53Null()
            Me(Me.tableRAD1G.F53Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF54Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F54Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF54Null()
            Me(Me.tableRAD1G.F54Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF55Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F55Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF55Null()
            Me(Me.tableRAD1G.F55Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF56Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F56Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF56Null()
            Me(Me.tableRAD1G.F56Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF57Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F57Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF57Null()
            Me(Me.tableRAD1G.F57Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF58Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F58Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF58Null()
            Me(Me.tableRAD1G.F58Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF59Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F59Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF59Null()
            Me(Me.tableRAD1G.F59Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF510Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F510Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF510Null()
            Me(Me.tableRAD1G.F510Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF511Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F511Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF511Null()
            Me(Me.tableRAD1G.F511Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF51ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F51ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF51ZNull()
            Me(Me.tableRAD1G.F51ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF52ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F52ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF52ZNull()
            Me(Me.tableRAD1G.F52ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF53ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F53ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF53ZNull()
            Me(Me.tableRAD1G.F53ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF54ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F54ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF54ZNull()
            Me(Me.tableRAD1G.F54ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF55ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F55ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF55ZNull()
            Me(Me.tableRAD1G.F55ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF56ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F56ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF56ZNull()
            Me(Me.tableRAD1G.F56ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF57ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F57ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF57ZNull()
            Me(Me.tableRAD1G.F57ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF58ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F58ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF58ZNull()
            Me(Me.tableRAD1G.F58ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF59ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F59ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF59ZNull()
            Me(Me.tableRAD1G.F59ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF510ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F510ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF510ZNull()
            Me(Me.tableRAD1G.F510ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF511ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F511ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF511ZNull()
            Me(Me.tableRAD1G.F511ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF512Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F512Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF512Null()
            Me(Me.tableRAD1G.F512Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF512ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F512ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF512ZNull()
            Me(Me.tableRAD1G.F512ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF41Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F41Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF41Null()
            Me(Me.tableRAD1G.F41Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF42Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F42Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF42Null()
            Me(Me.tableRAD1G.F42Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF43Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F43Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF43Null()
            Me(Me.tableRAD1G.F43Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF44Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F44Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF44Null()
            Me(Me.tableRAD1G.F44Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF45Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F45Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF45Null()
            Me(Me.tableRAD1G.F45Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF46Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F46Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF46Null()
            Me(Me.tableRAD1G.F46Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF47Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F47Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF47Null()
            Me(Me.tableRAD1G.F47Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF48Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F48Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF48Null()
            Me(Me.tableRAD1G.F48Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF49Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F49Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF49Null()
            Me(Me.tableRAD1G.F49Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF410Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F410Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF410Null()
            Me(Me.tableRAD1G.F410Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF411Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F411Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF411Null()
            Me(Me.tableRAD1G.F411Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF41ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F41ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF41ZNull()
            Me(Me.tableRAD1G.F41ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF42ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F42ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF42ZNull()
            Me(Me.tableRAD1G.F42ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF43ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F43ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF43ZNull()
            Me(Me.tableRAD1G.F43ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF44ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F44ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF44ZNull()
            Me(Me.tableRAD1G.F44ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF45ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F45ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF45ZNull()
            Me(Me.tableRAD1G.F45ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF46ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F46ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF46ZNull()
            Me(Me.tableRAD1G.F46ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF47ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F47ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF47ZNull()
            Me(Me.tableRAD1G.F47ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF48ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F48ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF48ZNull()
            Me(Me.tableRAD1G.F48ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF49ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F49ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF49ZNull()
            Me(Me.tableRAD1G.F49ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF410ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F410ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF410ZNull()
            Me(Me.tableRAD1G.F410ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF411ZNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F411ZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF411ZNull()
            Me(Me.tableRAD1G.F411ZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF61Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F61Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF61Null()
            Me(Me.tableRAD1G.F61Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF62Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F62Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF62Null()
            Me(Me.tableRAD1G.F62Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF63Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F63Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF63Null()
            Me(Me.tableRAD1G.F63Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF64Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F64Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF64Null()
            Me(Me.tableRAD1G.F64Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF65Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F65Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF65Null()
            Me(Me.tableRAD1G.F65Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF66Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F66Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF66Null()
            Me(Me.tableRAD1G.F66Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF67Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F67Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF67Null()
            Me(Me.tableRAD1G.F67Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF68Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F68Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF68Null()
            Me(Me.tableRAD1G.F68Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF69Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F69Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF69Null()
            Me(Me.tableRAD1G.F69Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF610Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F610Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF610Null()
            Me(Me.tableRAD1G.F610Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF611Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F611Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF611Null()
            Me(Me.tableRAD1G.F611Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF612Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F612Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF612Null()
            Me(Me.tableRAD1G.F612Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF613Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F613Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF613Null()
            Me(Me.tableRAD1G.F613Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF614Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F614Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF614Null()
            Me(Me.tableRAD1G.F614Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF615Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F615Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF615Null()
            Me(Me.tableRAD1G.F615Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF616Null() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F616Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF616Null()
            Me(Me.tableRAD1G.F616Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF71ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F71AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF71ANull()
            Me(Me.tableRAD1G.F71AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF72ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F72AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF72ANull()
            Me(Me.tableRAD1G.F72AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF73ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F73AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF73ANull()
            Me(Me.tableRAD1G.F73AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF74ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F74AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF74ANull()
            Me(Me.tableRAD1G.F74AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF75ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F75AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF75ANull()
            Me(Me.tableRAD1G.F75AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF76ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F76AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF76ANull()
            Me(Me.tableRAD1G.F76AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF77ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F77AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF77ANull()
            Me(Me.tableRAD1G.F77AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF78ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F78AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF78ANull()
            Me(Me.tableRAD1G.F78AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF79ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F79AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF79ANull()
            Me(Me.tableRAD1G.F79AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF710ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F710AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF710ANull()
            Me(Me.tableRAD1G.F710AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF711ANull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F711AColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF711ANull()
            Me(Me.tableRAD1G.F711AColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F71B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F71BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F71B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F71BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF71BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F71BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF71BNull()
            Me(Me.tableRAD1G.F71BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F72B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F72BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F72B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F72BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF72BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F72BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF72BNull()
            Me(Me.tableRAD1G.F72BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F73B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F73BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F73B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F73BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF73BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F73BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF73BNull()
            Me(Me.tableRAD1G.F73BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F74B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F74BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F74B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F74BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF74BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F74BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF74BNull()
            Me(Me.tableRAD1G.F74BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F75B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F75BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F75B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F75BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF75BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F75BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF75BNull()
            Me(Me.tableRAD1G.F75BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F76B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F76BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F76B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F76BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF76BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F76BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF76BNull()
            Me(Me.tableRAD1G.F76BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F77B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F77BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F77B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F77BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF77BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F77BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF77BNull()
            Me(Me.tableRAD1G.F77BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F78B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F78BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F78B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F78BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF78BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F78BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF78BNull()
            Me(Me.tableRAD1G.F78BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F79B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F79BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F79B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F79BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF79BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F79BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF79BNull()
            Me(Me.tableRAD1G.F79BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F710B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F710BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F710B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F710BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF710BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F710BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF710BNull()
            Me(Me.tableRAD1G.F710BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F711B() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F711BColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F711B' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F711BColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF711BNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F711BColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF711BNull()
            Me(Me.tableRAD1G.F711BColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F71C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F71CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F71C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F71CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF71CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F71CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF71CNull()
            Me(Me.tableRAD1G.F71CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F72C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F72CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F72C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F72CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF72CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F72CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF72CNull()
            Me(Me.tableRAD1G.F72CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F73C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F73CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F73C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F73CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF73CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F73CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF73CNull()
            Me(Me.tableRAD1G.F73CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F74C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F74CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F74C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F74CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF74CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F74CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF74CNull()
            Me(Me.tableRAD1G.F74CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F75C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F75CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F75C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F75CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF75CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F75CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF75CNull()
            Me(Me.tableRAD1G.F75CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F76C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F76CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F76C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F76CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF76CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F76CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF76CNull()
            Me(Me.tableRAD1G.F76CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F77C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F77CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F77C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F77CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF77CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F77CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF77CNull()
            Me(Me.tableRAD1G.F77CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F78C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F78CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F78C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F78CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF78CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F78CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF78CNull()
            Me(Me.tableRAD1G.F78CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F79C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F79CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F79C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F79CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF79CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F79CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF79CNull()
            Me(Me.tableRAD1G.F79CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F710C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F710CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F710C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F710CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF710CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F710CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF710CNull()
            Me(Me.tableRAD1G.F710CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F711C() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F711CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F711C' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F711CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF711CNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F711CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF711CNull()
            Me(Me.tableRAD1G.F711CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F71D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F71DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F71D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F71DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF71DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F71DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF71DNull()
            Me(Me.tableRAD1G.F71DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F72D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F72DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F72D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F72DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF72DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F72DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF72DNull()
            Me(Me.tableRAD1G.F72DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F73D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F73DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F73D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F73DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF73DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F73DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF73DNull()
            Me(Me.tableRAD1G.F73DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F74D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F74DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F74D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F74DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF74DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F74DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF74DNull()
            Me(Me.tableRAD1G.F74DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F75D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F75DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F75D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F75DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF75DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F75DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF75DNull()
            Me(Me.tableRAD1G.F75DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F76D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F76DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F76D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F76DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF76DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F76DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF76DNull()
            Me(Me.tableRAD1G.F76DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F77D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F77DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F77D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F77DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF77DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F77DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF77DNull()
            Me(Me.tableRAD1G.F77DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F78D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F78DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F78D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F78DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF78DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F78DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF78DNull()
            Me(Me.tableRAD1G.F78DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F79D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F79DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F79D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F79DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF79DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F79DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF79DNull()
            Me(Me.tableRAD1G.F79DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F710D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F710DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F710D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F710DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF710DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F710DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF710DNull()
            Me(Me.tableRAD1G.F710DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F711D() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F711DColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F711D' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F711DColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF711DNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.F711DColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF711DNull()
            Me(Me.tableRAD1G.F711DColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STANJEPRE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.STANJEPREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STANJEPRE' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.STANJEPREColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTANJEPRENull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.STANJEPREColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTANJEPRENull()
            Me(Me.tableRAD1G.STANJEPREColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STANJETEK() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.STANJETEKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STANJETEK' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.STANJETEKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTANJETEKNull() As Boolean
            Return Me.IsNull(Me.tableRAD1G.STANJETEKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTANJETEKNull()
            Me(Me.tableRAD1G.STANJETEKColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class RAD1GRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RAD1GRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RAD1GRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RAD1GRow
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

    Partial Public Class KartonZaposlenog_DTDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIFRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JMBGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJMBG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADRESAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADRESA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KANTONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKANTON
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DRZAVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDRZAVA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWEB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RODITELJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRODITELJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANKA1NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKA1NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANKA1RACUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKA1RACUN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANKA2NAZIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKA2NAZIV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BANKA2RACUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANKA2RACUN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIREKTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIREKTOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZAMIMANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZAMIMANJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SRTUCNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSRTUCNA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RADNOMJESTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRADNOMJESTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ODJELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnODJEL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPOL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BROJDJECEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROJDJECE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRACNOSTANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRACNOSTANJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATRODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATROD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDRBROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDRBROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJESTOISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJESTOISPLATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEKUCIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEKUCI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KOEFPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOEFPLATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LICNIKOEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLICNIKOEF
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MRGODINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRGODINE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOSAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOSAO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTISAOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTISAO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSIFRA = MyBase.Columns("SIFRA")
            Me.columnJMBG = MyBase.Columns("JMBG")
            Me.columnLK = MyBase.Columns("LK")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnADRESA = MyBase.Columns("ADRESA")
            Me.columnGRAD = MyBase.Columns("GRAD")
            Me.columnKANTON = MyBase.Columns("KANTON")
            Me.columnDRZAVA = MyBase.Columns("DRZAVA")
            Me.columnZIP = MyBase.Columns("ZIP")
            Me.columnTEL = MyBase.Columns("TEL")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnMOB = MyBase.Columns("MOB")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnWEB = MyBase.Columns("WEB")
            Me.columnRODITELJ = MyBase.Columns("RODITELJ")
            Me.columnBANKA1NAZIV = MyBase.Columns("BANKA1NAZIV")
            Me.columnBANKA1RACUN = MyBase.Columns("BANKA1RACUN")
            Me.columnBANKA2NAZIV = MyBase.Columns("BANKA2NAZIV")
            Me.columnBANKA2RACUN = MyBase.Columns("BANKA2RACUN")
            Me.columnDIREKTOR = MyBase.Columns("DIREKTOR")
            Me.columnNAPOMENA = MyBase.Columns("NAPOMENA")
            Me.columnZAMIMANJE = MyBase.Columns("ZAMIMANJE")
            Me.columnSRTUCNA = MyBase.Columns("SRTUCNA")
            Me.columnRADNOMJESTO = MyBase.Columns("RADNOMJESTO")
            Me.columnODJEL = MyBase.Columns("ODJEL")
            Me.columnSPOL = MyBase.Columns("SPOL")
            Me.columnBROJDJECE = MyBase.Columns("BROJDJECE")
            Me.columnBRACNOSTANJE = MyBase.Columns("BRACNOSTANJE")
            Me.columnDATROD = MyBase.Columns("DATROD")
            Me.columnZDRBROJ = MyBase.Columns("ZDRBROJ")
            Me.columnMJESTOISPLATE = MyBase.Columns("MJESTOISPLATE")
            Me.columnTEKUCI = MyBase.Columns("TEKUCI")
            Me.columnKOEFPLATE = MyBase.Columns("KOEFPLATE")
            Me.columnLICNIKOEF = MyBase.Columns("LICNIKOEF")
            Me.columnMRGODINE = MyBase.Columns("MRGODINE")
            Me.columnDOSAO = MyBase.Columns("DOSAO")
            Me.columnOTISAO = MyBase.Columns("OTISAO")
            Me.columnOBRJED = MyBase.Columns("OBRJED")
        End Sub

        Public Event KartonZaposlenog_DTRowChanged As KartonZaposlenog_DTRowChangeEventHandler

        Public Event KartonZaposlenog_DTRowChanging As KartonZaposlenog_DTRowChangeEventHandler

        Public Event KartonZaposlenog_DTRowDeleted As KartonZaposlenog_DTRowChangeEventHandler

        Public Event KartonZaposlenog_DTRowDeleting As KartonZaposlenog_DTRowChangeEventHandler
    End Class

    Public Delegate Sub KartonZaposlenog_DTRowChangeEventHandler(ByVal sender As Object, ByVal e As KartonZaposlenog_DTRowChangeEvent)

    Partial Public Class KartonZaposlenog_DTRow
        Inherits Global.System.Data.DataRow
        Private tableKartonZaposlenog_DT As KartonZaposlenog_DTDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKartonZaposlenog_DT = CType(Me.Table,KartonZaposlenog_DTDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIFRA' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRANull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRANull()
            Me(Me.tableKartonZaposlenog_DT.SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JMBG() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.JMBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JMBG' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.JMBGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMBGNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.JMBGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMBGNull()
            Me(Me.tableKartonZaposlenog_DT.JMBGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LK() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.LKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LK' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.LKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLKNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.LKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLKNull()
            Me(Me.tableKartonZaposlenog_DT.LKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAZIV' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAZIVNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAZIVNull()
            Me(Me.tableKartonZaposlenog_DT.NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRESA' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESANull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESANull()
            Me(Me.tableKartonZaposlenog_DT.ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.GRADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRAD' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.GRADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRADNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.GRADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRADNull()
            Me(Me.tableKartonZaposlenog_DT.GRADColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KANTON() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.KANTONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KANTON' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.KANTONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKANTONNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.KANTONColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKANTONNull()
            Me(Me.tableKartonZaposlenog_DT.KANTONColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DRZAVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.DRZAVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DRZAVA' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.DRZAVAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDRZAVANull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.DRZAVAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDRZAVANull()
            Me(Me.tableKartonZaposlenog_DT.DRZAVAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZIP' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.ZIPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZIPNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.ZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZIPNull()
            Me(Me.tableKartonZaposlenog_DT.ZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.TELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.TELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tableKartonZaposlenog_DT.TELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.FAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.FAXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableKartonZaposlenog_DT.FAXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.MOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOB' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.MOBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOBNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.MOBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOBNull()
            Me(Me.tableKartonZaposlenog_DT.MOBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.EMAILColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.EMAILColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tableKartonZaposlenog_DT.EMAILColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WEB() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.WEBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEB' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.WEBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWEBNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.WEBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWEBNull()
            Me(Me.tableKartonZaposlenog_DT.WEBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RODITELJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.RODITELJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RODITELJ' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.RODITELJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRODITELJNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.RODITELJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRODITELJNull()
            Me(Me.tableKartonZaposlenog_DT.RODITELJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKA1NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.BANKA1NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA1NAZIV' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.BANKA1NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKA1NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.BANKA1NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKA1NAZIVNull()
            Me(Me.tableKartonZaposlenog_DT.BANKA1NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKA1RACUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.BANKA1RACUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA1RACUN' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.BANKA1RACUNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKA1RACUNNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.BANKA1RACUNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKA1RACUNNull()
            Me(Me.tableKartonZaposlenog_DT.BANKA1RACUNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKA2NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.BANKA2NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA2NAZIV' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.BANKA2NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKA2NAZIVNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.BANKA2NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKA2NAZIVNull()
            Me(Me.tableKartonZaposlenog_DT.BANKA2NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BANKA2RACUN() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.BANKA2RACUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANKA2RACUN' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.BANKA2RACUNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBANKA2RACUNNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.BANKA2RACUNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBANKA2RACUNNull()
            Me(Me.tableKartonZaposlenog_DT.BANKA2RACUNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIREKTOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.DIREKTORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIREKTOR' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.DIREKTORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIREKTORNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.DIREKTORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIREKTORNull()
            Me(Me.tableKartonZaposlenog_DT.DIREKTORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAPOMENA' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAPOMENANull()
            Me(Me.tableKartonZaposlenog_DT.NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZAMIMANJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.ZAMIMANJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZAMIMANJE' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.ZAMIMANJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZAMIMANJENull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.ZAMIMANJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZAMIMANJENull()
            Me(Me.tableKartonZaposlenog_DT.ZAMIMANJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SRTUCNA() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.SRTUCNAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRTUCNA' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.SRTUCNAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSRTUCNANull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.SRTUCNAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSRTUCNANull()
            Me(Me.tableKartonZaposlenog_DT.SRTUCNAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RADNOMJESTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.RADNOMJESTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RADNOMJESTO' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.RADNOMJESTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRADNOMJESTONull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.RADNOMJESTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRADNOMJESTONull()
            Me(Me.tableKartonZaposlenog_DT.RADNOMJESTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ODJEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.ODJELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ODJEL' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.ODJELColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsODJELNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.ODJELColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetODJELNull()
            Me(Me.tableKartonZaposlenog_DT.ODJELColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.SPOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPOL' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.SPOLColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPOLNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.SPOLColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPOLNull()
            Me(Me.tableKartonZaposlenog_DT.SPOLColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BROJDJECE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.BROJDJECEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BROJDJECE' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.BROJDJECEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBROJDJECENull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.BROJDJECEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBROJDJECENull()
            Me(Me.tableKartonZaposlenog_DT.BROJDJECEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRACNOSTANJE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.BRACNOSTANJEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRACNOSTANJE' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.BRACNOSTANJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRACNOSTANJENull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.BRACNOSTANJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRACNOSTANJENull()
            Me(Me.tableKartonZaposlenog_DT.BRACNOSTANJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATROD() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.DATRODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATROD' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.DATRODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATRODNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.DATRODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATRODNull()
            Me(Me.tableKartonZaposlenog_DT.DATRODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDRBROJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.ZDRBROJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDRBROJ' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.ZDRBROJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRBROJNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.ZDRBROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRBROJNull()
            Me(Me.tableKartonZaposlenog_DT.ZDRBROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJESTOISPLATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.MJESTOISPLATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESTOISPLATE' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.MJESTOISPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJESTOISPLATENull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.MJESTOISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJESTOISPLATENull()
            Me(Me.tableKartonZaposlenog_DT.MJESTOISPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEKUCI() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.TEKUCIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKUCI' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.TEKUCIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEKUCINull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.TEKUCIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEKUCINull()
            Me(Me.tableKartonZaposlenog_DT.TEKUCIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOEFPLATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.KOEFPLATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOEFPLATE' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.KOEFPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOEFPLATENull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.KOEFPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOEFPLATENull()
            Me(Me.tableKartonZaposlenog_DT.KOEFPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICNIKOEF() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.LICNIKOEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LICNIKOEF' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.LICNIKOEFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICNIKOEFNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.LICNIKOEFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICNIKOEFNull()
            Me(Me.tableKartonZaposlenog_DT.LICNIKOEFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MRGODINE() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.MRGODINEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRGODINE' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.MRGODINEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMRGODINENull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.MRGODINEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMRGODINENull()
            Me(Me.tableKartonZaposlenog_DT.MRGODINEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOSAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.DOSAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOSAO' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.DOSAOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOSAONull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.DOSAOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOSAONull()
            Me(Me.tableKartonZaposlenog_DT.DOSAOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTISAO() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.OTISAOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTISAO' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.OTISAOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTISAONull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.OTISAOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTISAONull()
            Me(Me.tableKartonZaposlenog_DT.OTISAOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tableKartonZaposlenog_DT.OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBRJED' in table 'KartonZaposlenog_DT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKartonZaposlenog_DT.OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJEDNull() As Boolean
            Return Me.IsNull(Me.tableKartonZaposlenog_DT.OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJEDNull()
            Me(Me.tableKartonZaposlenog_DT.OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class KartonZaposlenog_DTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As KartonZaposlenog_DTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As KartonZaposlenog_DTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As KartonZaposlenog_DTRow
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

    Partial Public Class DTTenderDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUG_BROJUGOVORA = MyBase.Columns("UG_BROJUGOVORA")
            Me.columnUG_DATUMUGOVORA = MyBase.Columns("UG_DATUMUGOVORA")
            Me.columnUG_ZAKUPACID = MyBase.Columns("UG_ZAKUPACID")
            Me.columnUG_NAPOMENA = MyBase.Columns("UG_NAPOMENA")
            Me.columnUG_ZAVRSETKA = MyBase.Columns("UG_ZAVRSETKA")
            Me.columnUG_NASLOV = MyBase.Columns("UG_NASLOV")
            Me.columnUG_TOTALVRIJEDNOST = MyBase.Columns("UG_TOTALVRIJEDNOST")
            Me.columnUG_ANEXUGOVORA = MyBase.Columns("UG_ANEXUGOVORA")
            Me.columnUG_BUDZKONTO = MyBase.Columns("UG_BUDZKONTO")
            Me.columnUGS_SIFRA = MyBase.Columns("UGS_SIFRA")
            Me.columnUGS_TRAZENAKOLICINA = MyBase.Columns("UGS_TRAZENAKOLICINA")
            Me.columnUGS_UGOVORENAVPC = MyBase.Columns("UGS_UGOVORENAVPC")
            Me.columnUGS_UGOVORENAMPC = MyBase.Columns("UGS_UGOVORENAMPC")
            Me.columnPartnerNaziv = MyBase.Columns("PartnerNaziv")
            Me.columnArtikalNaziv = MyBase.Columns("ArtikalNaziv")
            Me.columnVPV = MyBase.Columns("VPV")
            Me.columnMPV = MyBase.Columns("MPV")
            Me.columnKontoNaziv = MyBase.Columns("KontoNaziv")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUG_BROJUGOVORA = New Global.System.Data.DataColumn("UG_BROJUGOVORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_BROJUGOVORA)
            Me.columnUG_DATUMUGOVORA = New Global.System.Data.DataColumn("UG_DATUMUGOVORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_DATUMUGOVORA)
            Me.columnUG_ZAKUPACID = New Global.System.Data.DataColumn("UG_ZAKUPACID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_ZAKUPACID)
            Me.columnUG_NAPOMENA = New Global.System.Data.DataColumn("UG_NAPOMENA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_NAPOMENA)
            Me.columnUG_ZAVRSETKA = New Global.System.Data.DataColumn("UG_ZAVRSETKA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_ZAVRSETKA)
            Me.columnUG_NASLOV = New Global.System.Data.DataColumn("UG_NASLOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_NASLOV)
            Me.columnUG_TOTALVRIJEDNOST = New Global.System.Data.DataColumn("UG_TOTALVRIJEDNOST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_TOTALVRIJEDNOST)
            Me.columnUG_ANEXUGOVORA = New Global.System.Data.DataColumn("UG_ANEXUGOVORA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_ANEXUGOVORA)
            Me.columnUG_BUDZKONTO = New Global.System.Data.DataColumn("UG_BUDZKONTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG_BUDZKONTO)
            Me.columnUGS_SIFRA = New Global.System.Data.DataColumn("UGS_SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGS_SIFRA)
            Me.columnUGS_TRAZENAKOLICINA = New Global.System.Data.DataColumn("UGS_TRAZENAKOLICINA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGS_TRAZENAKOLICINA)
            Me.columnUGS_UGOVORENAVPC = New Global.System.Data.DataColumn("UGS_UGOVORENAVPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGS_UGOVORENAVPC)
            Me.columnUGS_UGOVORENAMPC = New Global.System.Data.DataColumn("UGS_UGOVORENAMPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUGS_UGOVORENAMPC)
            Me.columnPartnerNaziv = New Global.System.Data.DataColumn("PartnerNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartnerNaziv)
            Me.columnArtikalNaziv = New Global.System.Data.DataColumn("ArtikalNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikalNaziv)
            Me.columnVPV = New Global.System.Data.DataColumn("VPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPV)
            Me.columnMPV = New Global.System.Data.DataColumn("MPV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPV)
            Me.columnKontoNaziv = New Global.System.Data.DataColumn("KontoNaziv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKontoNaziv)
        End Sub
    End Class

    Public Delegate Sub DTTenderRowChangeEventHandler(ByVal sender As Object, ByVal e As DTTenderRowChangeEvent)

    Partial Public Class DTTenderRow
        Inherits Global.System.Data.DataRow
        Private tableDTTender As DTTenderDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTTender = CType(Me.Table,DTTenderDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_BROJUGOVORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_BROJUGOVORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_BROJUGOVORA' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_BROJUGOVORAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_BROJUGOVORANull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_BROJUGOVORAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_BROJUGOVORANull()
            Me(Me.tableDTTender.UG_BROJUGOVORAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_DATUMUGOVORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_DATUMUGOVORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_DATUMUGOVORA' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_DATUMUGOVORAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_DATUMUGOVORANull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_DATUMUGOVORAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_DATUMUGOVORANull()
            Me(Me.tableDTTender.UG_DATUMUGOVORAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_ZAKUPACID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_ZAKUPACIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_ZAKUPACID' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_ZAKUPACIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_ZAKUPACIDNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_ZAKUPACIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_ZAKUPACIDNull()
            Me(Me.tableDTTender.UG_ZAKUPACIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_NAPOMENA' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_NAPOMENAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_NAPOMENANull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_NAPOMENANull()
            Me(Me.tableDTTender.UG_NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_ZAVRSETKA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_ZAVRSETKAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_ZAVRSETKA' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_ZAVRSETKAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_ZAVRSETKANull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_ZAVRSETKAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_ZAVRSETKANull()
            Me(Me.tableDTTender.UG_ZAVRSETKAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_NASLOV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_NASLOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_NASLOV' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_NASLOVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_NASLOVNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_NASLOVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_NASLOVNull()
            Me(Me.tableDTTender.UG_NASLOVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_TOTALVRIJEDNOST() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_TOTALVRIJEDNOSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_TOTALVRIJEDNOST' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_TOTALVRIJEDNOSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_TOTALVRIJEDNOSTNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_TOTALVRIJEDNOSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_TOTALVRIJEDNOSTNull()
            Me(Me.tableDTTender.UG_TOTALVRIJEDNOSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_ANEXUGOVORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_ANEXUGOVORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_ANEXUGOVORA' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_ANEXUGOVORAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_ANEXUGOVORANull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_ANEXUGOVORAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_ANEXUGOVORANull()
            Me(Me.tableDTTender.UG_ANEXUGOVORAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UG_BUDZKONTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UG_BUDZKONTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_BUDZKONTO' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UG_BUDZKONTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUG_BUDZKONTONull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UG_BUDZKONTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUG_BUDZKONTONull()
            Me(Me.tableDTTender.UG_BUDZKONTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGS_SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UGS_SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGS_SIFRA' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UGS_SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGS_SIFRANull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UGS_SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGS_SIFRANull()
            Me(Me.tableDTTender.UGS_SIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGS_TRAZENAKOLICINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UGS_TRAZENAKOLICINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGS_TRAZENAKOLICINA' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UGS_TRAZENAKOLICINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGS_TRAZENAKOLICINANull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UGS_TRAZENAKOLICINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGS_TRAZENAKOLICINANull()
            Me(Me.tableDTTender.UGS_TRAZENAKOLICINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGS_UGOVORENAVPC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UGS_UGOVORENAVPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGS_UGOVORENAVPC' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UGS_UGOVORENAVPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGS_UGOVORENAVPCNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UGS_UGOVORENAVPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGS_UGOVORENAVPCNull()
            Me(Me.tableDTTender.UGS_UGOVORENAVPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGS_UGOVORENAMPC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.UGS_UGOVORENAMPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGS_UGOVORENAMPC' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.UGS_UGOVORENAMPCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGS_UGOVORENAMPCNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.UGS_UGOVORENAMPCColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGS_UGOVORENAMPCNull()
            Me(Me.tableDTTender.UGS_UGOVORENAMPCColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartnerNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.PartnerNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartnerNaziv' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.PartnerNazivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartnerNazivNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.PartnerNazivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartnerNazivNull()
            Me(Me.tableDTTender.PartnerNazivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArtikalNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.ArtikalNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArtikalNaziv' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.ArtikalNazivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArtikalNazivNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.ArtikalNazivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArtikalNazivNull()
            Me(Me.tableDTTender.ArtikalNazivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VPV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.VPVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VPV' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.VPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVPVNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.VPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVPVNull()
            Me(Me.tableDTTender.VPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MPV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.MPVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MPV' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.MPVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPVNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.MPVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPVNull()
            Me(Me.tableDTTender.MPVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KontoNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTTender.KontoNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KontoNaziv' in table 'DTTender' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTTender.KontoNazivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKontoNazivNull() As Boolean
            Return Me.IsNull(Me.tableDTTender.KontoNazivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKontoNazivNull()
            Me(Me.tableDTTender.KontoNazivColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTTenderRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DTTenderRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTTenderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTTenderRow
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
