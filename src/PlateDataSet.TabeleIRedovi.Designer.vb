' The pieces of the typed DataSet PlateDataSet that its other pieces name but do not declare (row,
' row-event and handler types, column members, InitClass/InitVars, row events), in the form the
' DataSet designer gives them; the columns are those the tables' InitClass or the rows' properties name.
Option Strict Off
Option Explicit On

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet

    ' The data set's own part: its tables, made with it.

    Private tableSpecifikacijaFBiH As SpecifikacijaFBiHDataTable

    Private tableMIP1023 As MIP1023DataTable

    Private tablePlatnaLista As PlatnaListaDataTable

    Private tableUgovorOD As UgovorODDataTable

    Private tableUgovoriODGod As UgovoriODGodDataTable

    Private tableDTObrazacPP812 As DTObrazacPP812DataTable

    Private tableDTEvidencijaNova As DTEvidencijaNovaDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "PlateDataSet"
        Me.tableSpecifikacijaFBiH = New SpecifikacijaFBiHDataTable()
        MyBase.Tables.Add(Me.tableSpecifikacijaFBiH)
        Me.tableMIP1023 = New MIP1023DataTable()
        MyBase.Tables.Add(Me.tableMIP1023)
        Me.tablePlatnaLista = New PlatnaListaDataTable()
        MyBase.Tables.Add(Me.tablePlatnaLista)
        Me.tableUgovorOD = New UgovorODDataTable()
        MyBase.Tables.Add(Me.tableUgovorOD)
        Me.tableUgovoriODGod = New UgovoriODGodDataTable()
        MyBase.Tables.Add(Me.tableUgovoriODGod)
        Me.tableDTObrazacPP812 = New DTObrazacPP812DataTable()
        MyBase.Tables.Add(Me.tableDTObrazacPP812)
        Me.tableDTEvidencijaNova = New DTEvidencijaNovaDataTable()
        MyBase.Tables.Add(Me.tableDTEvidencijaNova)
    End Sub

    Public ReadOnly Property SpecifikacijaFBiH() As SpecifikacijaFBiHDataTable
        Get
            Return Me.tableSpecifikacijaFBiH
        End Get
    End Property

    Public ReadOnly Property MIP1023() As MIP1023DataTable
        Get
            Return Me.tableMIP1023
        End Get
    End Property

    Public ReadOnly Property PlatnaLista() As PlatnaListaDataTable
        Get
            Return Me.tablePlatnaLista
        End Get
    End Property

    Public ReadOnly Property UgovorOD() As UgovorODDataTable
        Get
            Return Me.tableUgovorOD
        End Get
    End Property

    Public ReadOnly Property UgovoriODGod() As UgovoriODGodDataTable
        Get
            Return Me.tableUgovoriODGod
        End Get
    End Property

    Public ReadOnly Property DTObrazacPP812() As DTObrazacPP812DataTable
        Get
            Return Me.tableDTObrazacPP812
        End Get
    End Property

    Public ReadOnly Property DTEvidencijaNova() As DTEvidencijaNovaDataTable
        Get
            Return Me.tableDTEvidencijaNova
        End Get
    End Property

    Partial Public Class SpecifikacijaFBiHDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SpecifikacijaFBiH"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class MIP1023DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MIP1023"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class UgovorODDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UgovorOD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class DTEvidencijaNovaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DTEvidencijaNova"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class

    Partial Public Class SpecifikacijaFBiHDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLZ_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIOF_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIOF_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDRF_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDRF_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NEZF_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEZF_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIOR_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIOR_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDRR_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDRR_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NEZR_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEZR_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZ_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZ_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIOF_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIOF_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDRF_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDRF_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NEZF_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEZF_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZN_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZN_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZV_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZV_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIOR_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIOR_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDRR_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDRR_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NEZR_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEZR_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DJER_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDJER_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POR_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BrojRadnikaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrojRadnika
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRUTOYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTOY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRUTOXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTOX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIO_DOD_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIO_DOD_POSTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIO_DOD_IZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIO_DOD_IZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDR_DOD_POSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDR_DOD_POSTO
            End Get
        End Property
    End Class

    Public Delegate Sub SpecifikacijaFBiHRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecifikacijaFBiHRowChangeEvent)

    Partial Public Class SpecifikacijaFBiHRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLZ_IDNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.PLZ_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLZ_IDNull()
            Me(Me.tableSpecifikacijaFBiH.PLZ_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIOF_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.PIOF_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIOF_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.PIOF_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRF_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.ZDRF_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRF_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.ZDRF_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEZF_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.NEZF_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEZF_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.NEZF_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIOR_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.PIOR_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIOR_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.PIOR_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRR_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.ZDRR_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRR_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.ZDRR_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEZR_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.NEZR_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEZR_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.NEZR_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZ_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.POREZ_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZ_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.POREZ_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIOF_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.PIOF_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIOF_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.PIOF_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRF_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.ZDRF_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRF_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.ZDRF_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEZF_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.NEZF_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEZF_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.NEZF_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZN_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.POREZN_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZN_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.POREZN_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZV_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.POREZV_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZV_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.POREZV_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIOR_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.PIOR_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIOR_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.PIOR_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDRR_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.ZDRR_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDRR_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.ZDRR_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRR_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.ZDRR_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRR_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.ZDRR_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEZR_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.NEZR_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEZR_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.NEZR_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEZR_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.NEZR_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEZR_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.NEZR_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DJER_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.DJER_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DJER_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.DJER_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDJER_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.DJER_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDJER_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.DJER_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POR_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.POR_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.POR_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOR_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.POR_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOR_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.POR_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BrojRadnika() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.BrojRadnikaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrojRadnika' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.BrojRadnikaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrojRadnikaNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.BrojRadnikaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrojRadnikaNull()
            Me(Me.tableSpecifikacijaFBiH.BrojRadnikaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.BRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.BRUTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.BRUTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTONull()
            Me(Me.tableSpecifikacijaFBiH.BRUTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRUTOY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.BRUTOYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTOY' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.BRUTOYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTOYNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.BRUTOYColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTOYNull()
            Me(Me.tableSpecifikacijaFBiH.BRUTOYColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRUTOX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.BRUTOXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTOX' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.BRUTOXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTOXNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.BRUTOXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTOXNull()
            Me(Me.tableSpecifikacijaFBiH.BRUTOXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIO_DOD_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.PIO_DOD_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIO_DOD_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.PIO_DOD_POSTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIO_DOD_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.PIO_DOD_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIO_DOD_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.PIO_DOD_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIO_DOD_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.PIO_DOD_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIO_DOD_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.PIO_DOD_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIO_DOD_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.PIO_DOD_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIO_DOD_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.PIO_DOD_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDR_DOD_POSTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.ZDR_DOD_POSTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDR_DOD_POSTO' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.ZDR_DOD_POSTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDR_DOD_POSTONull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.ZDR_DOD_POSTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDR_DOD_POSTONull()
            Me(Me.tableSpecifikacijaFBiH.ZDR_DOD_POSTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDR_DOD_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.ZDR_DOD_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDR_DOD_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.ZDR_DOD_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDR_DOD_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.ZDR_DOD_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDR_DOD_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.ZDR_DOD_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlasnikNaziv() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.VlasnikNazivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlasnikNaziv' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.VlasnikNazivColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlasnikNazivNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.VlasnikNazivColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlasnikNazivNull()
            Me(Me.tableSpecifikacijaFBiH.VlasnikNazivColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlasnikJMB() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.VlasnikJMBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlasnikJMB' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.VlasnikJMBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlasnikJMBNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.VlasnikJMBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlasnikJMBNull()
            Me(Me.tableSpecifikacijaFBiH.VlasnikJMBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlasnikAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.VlasnikAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlasnikAdresa' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.VlasnikAdresaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlasnikAdresaNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.VlasnikAdresaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlasnikAdresaNull()
            Me(Me.tableSpecifikacijaFBiH.VlasnikAdresaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VlasnikOpcina() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.VlasnikOpcinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VlasnikOpcina' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.VlasnikOpcinaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVlasnikOpcinaNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.VlasnikOpcinaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVlasnikOpcinaNull()
            Me(Me.tableSpecifikacijaFBiH.VlasnikOpcinaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SATI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.SATIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATI' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.SATIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSATINull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.SATIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSATINull()
            Me(Me.tableSpecifikacijaFBiH.SATIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SATBOLOVANJE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.SATBOLOVANJEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATBOLOVANJE' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.SATBOLOVANJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSATBOLOVANJENull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.SATBOLOVANJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSATBOLOVANJENull()
            Me(Me.tableSpecifikacijaFBiH.SATBOLOVANJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUMISPLATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.DATUMISPLATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMISPLATE' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.DATUMISPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMISPLATENull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.DATUMISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMISPLATENull()
            Me(Me.tableSpecifikacijaFBiH.DATUMISPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUMISPLATEKOCKICE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.DATUMISPLATEKOCKICEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMISPLATEKOCKICE' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.DATUMISPLATEKOCKICEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMISPLATEKOCKICENull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.DATUMISPLATEKOCKICEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMISPLATEKOCKICENull()
            Me(Me.tableSpecifikacijaFBiH.DATUMISPLATEKOCKICEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F20A_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.F20A_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F20A_STOPA' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.F20A_STOPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF20A_STOPANull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.F20A_STOPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF20A_STOPANull()
            Me(Me.tableSpecifikacijaFBiH.F20A_STOPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F20A_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.F20A_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F20A_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.F20A_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF20A_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.F20A_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF20A_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.F20A_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F21A_STOPA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.F21A_STOPAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F21A_STOPA' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.F21A_STOPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF21A_STOPANull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.F21A_STOPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF21A_STOPANull()
            Me(Me.tableSpecifikacijaFBiH.F21A_STOPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F21A_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.F21A_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F21A_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.F21A_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF21A_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.F21A_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF21A_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.F21A_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F22A_IZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSpecifikacijaFBiH.F22A_IZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F22A_IZNOS' in table 'SpecifikacijaFBiH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecifikacijaFBiH.F22A_IZNOSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF22A_IZNOSNull() As Boolean
            Return Me.IsNull(Me.tableSpecifikacijaFBiH.F22A_IZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF22A_IZNOSNull()
            Me(Me.tableSpecifikacijaFBiH.F22A_IZNOSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class SpecifikacijaFBiHRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SpecifikacijaFBiHRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SpecifikacijaFBiHRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SpecifikacijaFBiHRow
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

    Partial Public Class MIP1023DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F02_VRSTAISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF02_VRSTAISPLATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F03_JMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF03_JMB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F04_OPCINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF04_OPCINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F05_DATUM_ISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF05_DATUM_ISPLATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F06_SATIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF06_SATI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F07_BOLOVANJEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF07_BOLOVANJE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F08_BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF08_BRUTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F09_KORISTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF09_KORISTI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F10_UKUPAN_PRIHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF10_UKUPAN_PRIHOD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F11_PIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF11_PIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F12_IME_PREZIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF12_IME_PREZIME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F13_ZDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF13_ZDR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F14_NEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF14_NEZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F15_DOPRINOSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF15_DOPRINOSI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F16_PRIHOD_UMANJENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF16_PRIHOD_UMANJEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F17_FAKTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF17_FAKTOR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F18_LICNI_ODBITAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF18_LICNI_ODBITAK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F19_OSNOVICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF19_OSNOVICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F20_POREZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF20_POREZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F21_SATI_UVECANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF21_SATI_UVECANI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F22_STEPEN_UVECANJAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF22_STEPEN_UVECANJA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F23_SIFRA_RADNOG_MJESTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF23_SIFRA_RADNOG_MJESTA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F24_PIO_UVECANIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF24_PIO_UVECANI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F25_PIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF25_PIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F26_ZDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF26_ZDR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F27_NEZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF27_NEZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F28_DOD_ZDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF28_DOD_ZDR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRRADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRRAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnF02_VRSTAISPLATE = MyBase.Columns("F02_VRSTAISPLATE")
            Me.columnF03_JMB = MyBase.Columns("F03_JMB")
            Me.columnF04_OPCINA = MyBase.Columns("F04_OPCINA")
            Me.columnF05_DATUM_ISPLATE = MyBase.Columns("F05_DATUM_ISPLATE")
            Me.columnF06_SATI = MyBase.Columns("F06_SATI")
            Me.columnF07_BOLOVANJE = MyBase.Columns("F07_BOLOVANJE")
            Me.columnF08_BRUTO = MyBase.Columns("F08_BRUTO")
            Me.columnF09_KORISTI = MyBase.Columns("F09_KORISTI")
            Me.columnF10_UKUPAN_PRIHOD = MyBase.Columns("F10_UKUPAN_PRIHOD")
            Me.columnF11_PIO = MyBase.Columns("F11_PIO")
            Me.columnF12_IME_PREZIME = MyBase.Columns("F12_IME_PREZIME")
            Me.columnF13_ZDR = MyBase.Columns("F13_ZDR")
            Me.columnF14_NEZ = MyBase.Columns("F14_NEZ")
            Me.columnF15_DOPRINOSI = MyBase.Columns("F15_DOPRINOSI")
            Me.columnF16_PRIHOD_UMANJEN = MyBase.Columns("F16_PRIHOD_UMANJEN")
            Me.columnF17_FAKTOR = MyBase.Columns("F17_FAKTOR")
            Me.columnF18_LICNI_ODBITAK = MyBase.Columns("F18_LICNI_ODBITAK")
            Me.columnF19_OSNOVICA = MyBase.Columns("F19_OSNOVICA")
            Me.columnF20_POREZ = MyBase.Columns("F20_POREZ")
            Me.columnF21_SATI_UVECANI = MyBase.Columns("F21_SATI_UVECANI")
            Me.columnF22_STEPEN_UVECANJA = MyBase.Columns("F22_STEPEN_UVECANJA")
            Me.columnF23_SIFRA_RADNOG_MJESTA = MyBase.Columns("F23_SIFRA_RADNOG_MJESTA")
            Me.columnF24_PIO_UVECANI = MyBase.Columns("F24_PIO_UVECANI")
            Me.columnF25_PIO = MyBase.Columns("F25_PIO")
            Me.columnF26_ZDR = MyBase.Columns("F26_ZDR")
            Me.columnF27_NEZ = MyBase.Columns("F27_NEZ")
            Me.columnF28_DOD_ZDR = MyBase.Columns("F28_DOD_ZDR")
            Me.columnBRRAD = MyBase.Columns("BRRAD")
        End Sub

        Public Event MIP1023RowChanged As MIP1023RowChangeEventHandler

        Public Event MIP1023RowChanging As MIP1023RowChangeEventHandler

        Public Event MIP1023RowDeleted As MIP1023RowChangeEventHandler

        Public Event MIP1023RowDeleting As MIP1023RowChangeEventHandler
    End Class

    Public Delegate Sub MIP1023RowChangeEventHandler(ByVal sender As Object, ByVal e As MIP1023RowChangeEvent)

    Partial Public Class MIP1023Row
        Inherits Global.System.Data.DataRow
        Private tableMIP1023 As MIP1023DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMIP1023 = CType(Me.Table,MIP1023DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableMIP1023.IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F02_VRSTAISPLATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F02_VRSTAISPLATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F02_VRSTAISPLATE' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F02_VRSTAISPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF02_VRSTAISPLATENull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F02_VRSTAISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF02_VRSTAISPLATENull()
            Me(Me.tableMIP1023.F02_VRSTAISPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F03_JMB() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F03_JMBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F03_JMB' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F03_JMBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF03_JMBNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F03_JMBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF03_JMBNull()
            Me(Me.tableMIP1023.F03_JMBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F04_OPCINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F04_OPCINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F04_OPCINA' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F04_OPCINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF04_OPCINANull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F04_OPCINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF04_OPCINANull()
            Me(Me.tableMIP1023.F04_OPCINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F05_DATUM_ISPLATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F05_DATUM_ISPLATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F05_DATUM_ISPLATE' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F05_DATUM_ISPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF05_DATUM_ISPLATENull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F05_DATUM_ISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF05_DATUM_ISPLATENull()
            Me(Me.tableMIP1023.F05_DATUM_ISPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F06_SATI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F06_SATIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F06_SATI' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F06_SATIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF06_SATINull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F06_SATIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF06_SATINull()
            Me(Me.tableMIP1023.F06_SATIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F07_BOLOVANJE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F07_BOLOVANJEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F07_BOLOVANJE' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F07_BOLOVANJEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF07_BOLOVANJENull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F07_BOLOVANJEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF07_BOLOVANJENull()
            Me(Me.tableMIP1023.F07_BOLOVANJEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F08_BRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F08_BRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F08_BRUTO' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F08_BRUTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF08_BRUTONull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F08_BRUTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF08_BRUTONull()
            Me(Me.tableMIP1023.F08_BRUTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F09_KORISTI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F09_KORISTIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F09_KORISTI' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F09_KORISTIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF09_KORISTINull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F09_KORISTIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF09_KORISTINull()
            Me(Me.tableMIP1023.F09_KORISTIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F10_UKUPAN_PRIHOD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F10_UKUPAN_PRIHODColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F10_UKUPAN_PRIHOD' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F10_UKUPAN_PRIHODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF10_UKUPAN_PRIHODNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F10_UKUPAN_PRIHODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF10_UKUPAN_PRIHODNull()
            Me(Me.tableMIP1023.F10_UKUPAN_PRIHODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F11_PIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F11_PIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F11_PIO' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F11_PIOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF11_PIONull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F11_PIOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF11_PIONull()
            Me(Me.tableMIP1023.F11_PIOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F12_IME_PREZIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F12_IME_PREZIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F12_IME_PREZIME' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F12_IME_PREZIMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF12_IME_PREZIMENull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F12_IME_PREZIMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF12_IME_PREZIMENull()
            Me(Me.tableMIP1023.F12_IME_PREZIMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F13_ZDR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F13_ZDRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F13_ZDR' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F13_ZDRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF13_ZDRNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F13_ZDRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF13_ZDRNull()
            Me(Me.tableMIP1023.F13_ZDRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F14_NEZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F14_NEZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F14_NEZ' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F14_NEZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF14_NEZNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F14_NEZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF14_NEZNull()
            Me(Me.tableMIP1023.F14_NEZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F15_DOPRINOSI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F15_DOPRINOSIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F15_DOPRINOSI' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F15_DOPRINOSIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF15_DOPRINOSINull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F15_DOPRINOSIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF15_DOPRINOSINull()
            Me(Me.tableMIP1023.F15_DOPRINOSIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F16_PRIHOD_UMANJEN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F16_PRIHOD_UMANJENColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F16_PRIHOD_UMANJEN' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F16_PRIHOD_UMANJENColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF16_PRIHOD_UMANJENNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F16_PRIHOD_UMANJENColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF16_PRIHOD_UMANJENNull()
            Me(Me.tableMIP1023.F16_PRIHOD_UMANJENColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F17_FAKTOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F17_FAKTORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F17_FAKTOR' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F17_FAKTORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF17_FAKTORNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F17_FAKTORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF17_FAKTORNull()
            Me(Me.tableMIP1023.F17_FAKTORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F18_LICNI_ODBITAK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F18_LICNI_ODBITAKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F18_LICNI_ODBITAK' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F18_LICNI_ODBITAKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF18_LICNI_ODBITAKNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F18_LICNI_ODBITAKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF18_LICNI_ODBITAKNull()
            Me(Me.tableMIP1023.F18_LICNI_ODBITAKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F19_OSNOVICA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F19_OSNOVICAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F19_OSNOVICA' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F19_OSNOVICAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF19_OSNOVICANull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F19_OSNOVICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF19_OSNOVICANull()
            Me(Me.tableMIP1023.F19_OSNOVICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F20_POREZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F20_POREZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F20_POREZ' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F20_POREZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF20_POREZNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F20_POREZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF20_POREZNull()
            Me(Me.tableMIP1023.F20_POREZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F21_SATI_UVECANI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F21_SATI_UVECANIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F21_SATI_UVECANI' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F21_SATI_UVECANIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF21_SATI_UVECANINull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F21_SATI_UVECANIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF21_SATI_UVECANINull()
            Me(Me.tableMIP1023.F21_SATI_UVECANIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F22_STEPEN_UVECANJA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F22_STEPEN_UVECANJAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F22_STEPEN_UVECANJA' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F22_STEPEN_UVECANJAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF22_STEPEN_UVECANJANull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F22_STEPEN_UVECANJAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF22_STEPEN_UVECANJANull()
            Me(Me.tableMIP1023.F22_STEPEN_UVECANJAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F23_SIFRA_RADNOG_MJESTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F23_SIFRA_RADNOG_MJESTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F23_SIFRA_RADNOG_MJESTA' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F23_SIFRA_RADNOG_MJESTAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF23_SIFRA_RADNOG_MJESTANull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F23_SIFRA_RADNOG_MJESTAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF23_SIFRA_RADNOG_MJESTANull()
            Me(Me.tableMIP1023.F23_SIFRA_RADNOG_MJESTAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F24_PIO_UVECANI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F24_PIO_UVECANIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F24_PIO_UVECANI' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F24_PIO_UVECANIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF24_PIO_UVECANINull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F24_PIO_UVECANIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF24_PIO_UVECANINull()
            Me(Me.tableMIP1023.F24_PIO_UVECANIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F25_PIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F25_PIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F25_PIO' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F25_PIOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF25_PIONull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F25_PIOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF25_PIONull()
            Me(Me.tableMIP1023.F25_PIOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F26_ZDR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F26_ZDRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F26_ZDR' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F26_ZDRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF26_ZDRNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F26_ZDRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF26_ZDRNull()
            Me(Me.tableMIP1023.F26_ZDRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F27_NEZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F27_NEZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F27_NEZ' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F27_NEZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF27_NEZNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F27_NEZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF27_NEZNull()
            Me(Me.tableMIP1023.F27_NEZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F28_DOD_ZDR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.F28_DOD_ZDRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F28_DOD_ZDR' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.F28_DOD_ZDRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF28_DOD_ZDRNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.F28_DOD_ZDRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF28_DOD_ZDRNull()
            Me(Me.tableMIP1023.F28_DOD_ZDRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRRAD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMIP1023.BRRADColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRRAD' in table 'MIP1023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMIP1023.BRRADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRRADNull() As Boolean
            Return Me.IsNull(Me.tableMIP1023.BRRADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRRADNull()
            Me(Me.tableMIP1023.BRRADColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class MIP1023RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MIP1023Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MIP1023Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MIP1023Row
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

    Partial Public Class PlatnaListaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DODACIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDODACI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBUSTAVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBUSTAVE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CASHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCASH
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DODPIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDODPIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PERIODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERIOD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRUTOIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTOII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GRUPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUPA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LICNIODBITAKIZNOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLICNIODBITAKIZNOS
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUMISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUMISPLATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAPOMENAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAPOMENA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F41_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF41_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F41_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF41_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F41_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF41_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F41_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF41_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F42_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF42_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F42_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF42_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F42_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF42_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F42_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF42_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F421_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF421_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F421_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF421_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F421_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF421_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F421_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF421_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F422_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF422_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F422_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF422_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F422_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF422_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F422_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF422_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F423_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF423_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F423_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF423_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F423_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF423_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F423_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF423_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F424_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF424_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F424_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF424_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F424_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF424_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F424_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF424_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F425_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF425_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F425_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF425_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F425_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF425_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F425_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF425_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F426_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF426_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F426_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF426_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F426_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF426_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F426_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF426_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F427_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF427_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F427_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF427_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F427_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF427_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F427_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF427_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F43_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF43_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F43_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF43_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F43_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF43_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F43_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF43_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F431_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF431_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F431_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF431_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F431_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF431_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F431_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF431_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F432_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF432_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F432_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF432_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F432_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF432_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F432_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF432_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F433_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF433_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F433_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF433_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F433_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF433_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F433_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF433_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F434_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF434_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F434_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF434_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F434_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF434_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F434_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF434_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F435_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF435_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F435_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF435_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F435_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF435_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F435_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF435_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F436_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF436_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F436_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF436_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F436_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF436_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F436_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF436_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F437_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF437_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F437_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF437_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F437_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF437_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F437_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF437_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F44_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF44_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F44_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF44_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F44_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF44_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F44_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF44_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F441_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF441_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F441_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF441_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F441_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF441_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F441_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF441_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F442_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF442_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F442_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF442_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F442_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF442_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F442_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF442_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F443_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF443_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F443_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF443_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F443_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF443_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F443_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF443_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F444_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF444_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F444_OColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF444_O
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F444_SColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF444_S
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F444_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF444_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F5_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF5_C
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F5_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF5_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property F10_IColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF10_I
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PLZ_OSNOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ_OSNOV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LO_OSNOVNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLO_OSNOVNI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LO_PKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLO_PK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOPRINOSIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOPRINOSIF
            End Get
        End Property
    End Class

    Public Delegate Sub PlatnaListaRowChangeEventHandler(ByVal sender As Object, ByVal e As PlatnaListaRowChangeEvent)

    Partial Public Class PlatnaListaRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlatnaLista = CType(Me.Table,PlatnaListaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLS_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.PLS_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLS_ID' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.PLS_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLS_IDNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.PLS_IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLS_IDNull()
            Me(Me.tablePlatnaLista.PLS_IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GODINA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.GODINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GODINA' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.GODINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGODINANull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.GODINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGODINANull()
            Me(Me.tablePlatnaLista.GODINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJESEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.MJESECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESEC' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.MJESECColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJESECNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.MJESECColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJESECNull()
            Me(Me.tablePlatnaLista.MJESECColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIO' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DIOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DIOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIONull()
            Me(Me.tablePlatnaLista.DIOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.IMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IME' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.IMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMENull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.IMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMENull()
            Me(Me.tablePlatnaLista.IMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JMBG() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.JMBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JMBG' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.JMBGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMBGNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.JMBGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMBGNull()
            Me(Me.tablePlatnaLista.JMBGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RADNOMJESTO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.RADNOMJESTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RADNOMJESTO' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.RADNOMJESTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRADNOMJESTONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.RADNOMJESTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRADNOMJESTONull()
            Me(Me.tablePlatnaLista.RADNOMJESTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRESA' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESANull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESANull()
            Me(Me.tablePlatnaLista.ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPCINA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.OPCINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPCINA' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.OPCINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPCINANull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.OPCINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPCINANull()
            Me(Me.tablePlatnaLista.OPCINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBRJED' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJEDNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJEDNull()
            Me(Me.tablePlatnaLista.OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOEF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.KOEFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOEF' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.KOEFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOEFNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.KOEFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOEFNull()
            Me(Me.tablePlatnaLista.KOEFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DODKOEF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DODKOEFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DODKOEF' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DODKOEFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDODKOEFNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DODKOEFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDODKOEFNull()
            Me(Me.tablePlatnaLista.DODKOEFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJESTOISPLATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.MJESTOISPLATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESTOISPLATE' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.MJESTOISPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJESTOISPLATENull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.MJESTOISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJESTOISPLATENull()
            Me(Me.tablePlatnaLista.MJESTOISPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BROJRACUNA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.BROJRACUNAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BROJRACUNA' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.BROJRACUNAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBROJRACUNANull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.BROJRACUNAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBROJRACUNANull()
            Me(Me.tablePlatnaLista.BROJRACUNAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEKUCIRACUN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.TEKUCIRACUNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEKUCIRACUN' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.TEKUCIRACUNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEKUCIRACUNNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.TEKUCIRACUNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEKUCIRACUNNull()
            Me(Me.tablePlatnaLista.TEKUCIRACUNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MINULIGODINE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.MINULIGODINEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MINULIGODINE' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.MINULIGODINEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMINULIGODINENull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.MINULIGODINEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMINULIGODINENull()
            Me(Me.tablePlatnaLista.MINULIGODINEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BENEFICIRANI() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.BENEFICIRANIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BENEFICIRANI' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.BENEFICIRANIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBENEFICIRANINull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.BENEFICIRANIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBENEFICIRANINull()
            Me(Me.tablePlatnaLista.BENEFICIRANIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BENEFICIRANISIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.BENEFICIRANISIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BENEFICIRANISIFRA' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.BENEFICIRANISIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBENEFICIRANISIFRANull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.BENEFICIRANISIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBENEFICIRANISIFRANull()
            Me(Me.tablePlatnaLista.BENEFICIRANISIFRAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BENEFICIRANIKOEF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.BENEFICIRANIKOEFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BENEFICIRANIKOEF' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.BENEFICIRANIKOEFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBENEFICIRANIKOEFNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.BENEFICIRANIKOEFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBENEFICIRANIKOEFNull()
            Me(Me.tablePlatnaLista.BENEFICIRANIKOEFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.PIORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIOR' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.PIORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIORNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.PIORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIORNull()
            Me(Me.tablePlatnaLista.PIORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDRR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.ZDRRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDRR' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.ZDRRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRRNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.ZDRRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRRNull()
            Me(Me.tablePlatnaLista.ZDRRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEZR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.NEZRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEZR' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.NEZRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEZRNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.NEZRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEZRNull()
            Me(Me.tablePlatnaLista.NEZRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DJER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DJERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DJER' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DJERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDJERNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DJERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDJERNull()
            Me(Me.tablePlatnaLista.DJERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOPRINOSIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DOPRINOSIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOPRINOSIR' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DOPRINOSIRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOPRINOSIRNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DOPRINOSIRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOPRINOSIRNull()
            Me(Me.tablePlatnaLista.DOPRINOSIRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.BRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTO' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.BRUTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.BRUTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTONull()
            Me(Me.tablePlatnaLista.BRUTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICNIKOEF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.LICNIKOEFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LICNIKOEF' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.LICNIKOEFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICNIKOEFNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.LICNIKOEFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICNIKOEFNull()
            Me(Me.tablePlatnaLista.LICNIKOEFColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETOSAPOREZOM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.NETOSAPOREZOMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETOSAPOREZOM' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.NETOSAPOREZOMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETOSAPOREZOMNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.NETOSAPOREZOMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETOSAPOREZOMNull()
            Me(Me.tablePlatnaLista.NETOSAPOREZOMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.NETOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETO' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.NETOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.NETOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETONull()
            Me(Me.tablePlatnaLista.NETOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DODACI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DODACIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DODACI' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DODACIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDODACINull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DODACIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDODACINull()
            Me(Me.tablePlatnaLista.DODACIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBUSTAVE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.OBUSTAVEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBUSTAVE' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.OBUSTAVEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBUSTAVENull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.OBUSTAVEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBUSTAVENull()
            Me(Me.tablePlatnaLista.OBUSTAVEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.CASHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CASH' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.CASHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCASHNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.CASHColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCASHNull()
            Me(Me.tablePlatnaLista.CASHColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DODPIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DODPIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DODPIO' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DODPIOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDODPIONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DODPIOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDODPIONull()
            Me(Me.tablePlatnaLista.DODPIOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPERIODNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.PERIODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPERIODNull()
            Me(Me.tablePlatnaLista.PERIODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTOIINull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.BRUTOIIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTOIINull()
            Me(Me.tablePlatnaLista.BRUTOIIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPANull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPANull()
            Me(Me.tablePlatnaLista.GRUPAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLICNIODBITAKIZNOSNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.LICNIODBITAKIZNOSColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLICNIODBITAKIZNOSNull()
            Me(Me.tablePlatnaLista.LICNIODBITAKIZNOSColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.POREZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZNull()
            Me(Me.tablePlatnaLista.POREZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMISPLATENull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DATUMISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMISPLATENull()
            Me(Me.tablePlatnaLista.DATUMISPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAPOMENANull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.NAPOMENAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAPOMENANull()
            Me(Me.tablePlatnaLista.NAPOMENAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.EMAILColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tablePlatnaLista.EMAILColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF41_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F41_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF41_CNull()
            Me(Me.tablePlatnaLista.F41_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF41_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F41_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF41_ONull()
            Me(Me.tablePlatnaLista.F41_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF41_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F41_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF41_SNull()
            Me(Me.tablePlatnaLista.F41_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF41_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F41_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF41_INull()
            Me(Me.tablePlatnaLista.F41_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF42_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F42_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF42_CNull()
            Me(Me.tablePlatnaLista.F42_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF42_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F42_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF42_ONull()
            Me(Me.tablePlatnaLista.F42_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF42_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F42_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF42_SNull()
            Me(Me.tablePlatnaLista.F42_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF42_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F42_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF42_INull()
            Me(Me.tablePlatnaLista.F42_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF421_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F421_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF421_CNull()
            Me(Me.tablePlatnaLista.F421_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF421_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F421_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF421_ONull()
            Me(Me.tablePlatnaLista.F421_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF421_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F421_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF421_SNull()
            Me(Me.tablePlatnaLista.F421_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF421_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F421_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF421_INull()
            Me(Me.tablePlatnaLista.F421_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF422_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F422_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF422_CNull()
            Me(Me.tablePlatnaLista.F422_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF422_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F422_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF422_ONull()
            Me(Me.tablePlatnaLista.F422_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF422_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F422_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF422_SNull()
            Me(Me.tablePlatnaLista.F422_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF422_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F422_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF422_INull()
            Me(Me.tablePlatnaLista.F422_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF423_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F423_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF423_CNull()
            Me(Me.tablePlatnaLista.F423_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF423_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F423_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF423_ONull()
            Me(Me.tablePlatnaLista.F423_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF423_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F423_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF423_SNull()
            Me(Me.tablePlatnaLista.F423_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF423_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F423_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF423_INull()
            Me(Me.tablePlatnaLista.F423_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF424_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F424_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF424_CNull()
            Me(Me.tablePlatnaLista.F424_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF424_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F424_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF424_ONull()
            Me(Me.tablePlatnaLista.F424_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF424_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F424_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF424_SNull()
            Me(Me.tablePlatnaLista.F424_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF424_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F424_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF424_INull()
            Me(Me.tablePlatnaLista.F424_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF425_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F425_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF425_CNull()
            Me(Me.tablePlatnaLista.F425_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF425_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F425_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF425_ONull()
            Me(Me.tablePlatnaLista.F425_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF425_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F425_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF425_SNull()
            Me(Me.tablePlatnaLista.F425_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF425_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F425_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF425_INull()
            Me(Me.tablePlatnaLista.F425_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF426_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F426_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF426_CNull()
            Me(Me.tablePlatnaLista.F426_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF426_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F426_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF426_ONull()
            Me(Me.tablePlatnaLista.F426_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF426_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F426_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF426_SNull()
            Me(Me.tablePlatnaLista.F426_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF426_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F426_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF426_INull()
            Me(Me.tablePlatnaLista.F426_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF427_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F427_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF427_CNull()
            Me(Me.tablePlatnaLista.F427_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF427_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F427_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF427_ONull()
            Me(Me.tablePlatnaLista.F427_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF427_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F427_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF427_SNull()
            Me(Me.tablePlatnaLista.F427_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF427_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F427_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF427_INull()
            Me(Me.tablePlatnaLista.F427_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF43_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F43_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF43_CNull()
            Me(Me.tablePlatnaLista.F43_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF43_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F43_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF43_ONull()
            Me(Me.tablePlatnaLista.F43_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF43_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F43_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF43_SNull()
            Me(Me.tablePlatnaLista.F43_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF43_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F43_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF43_INull()
            Me(Me.tablePlatnaLista.F43_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF431_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F431_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF431_CNull()
            Me(Me.tablePlatnaLista.F431_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF431_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F431_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF431_ONull()
            Me(Me.tablePlatnaLista.F431_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF431_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F431_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF431_SNull()
            Me(Me.tablePlatnaLista.F431_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF431_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F431_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF431_INull()
            Me(Me.tablePlatnaLista.F431_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF432_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F432_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF432_CNull()
            Me(Me.tablePlatnaLista.F432_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF432_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F432_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF432_ONull()
            Me(Me.tablePlatnaLista.F432_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF432_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F432_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF432_SNull()
            Me(Me.tablePlatnaLista.F432_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF432_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F432_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF432_INull()
            Me(Me.tablePlatnaLista.F432_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF433_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F433_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF433_CNull()
            Me(Me.tablePlatnaLista.F433_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF433_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F433_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF433_ONull()
            Me(Me.tablePlatnaLista.F433_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF433_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F433_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF433_SNull()
            Me(Me.tablePlatnaLista.F433_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF433_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F433_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF433_INull()
            Me(Me.tablePlatnaLista.F433_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF434_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F434_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF434_CNull()
            Me(Me.tablePlatnaLista.F434_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF434_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F434_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF434_ONull()
            Me(Me.tablePlatnaLista.F434_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF434_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F434_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF434_SNull()
            Me(Me.tablePlatnaLista.F434_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF434_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F434_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF434_INull()
            Me(Me.tablePlatnaLista.F434_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF435_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F435_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF435_CNull()
            Me(Me.tablePlatnaLista.F435_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF435_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F435_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF435_ONull()
            Me(Me.tablePlatnaLista.F435_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF435_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F435_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF435_SNull()
            Me(Me.tablePlatnaLista.F435_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF435_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F435_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF435_INull()
            Me(Me.tablePlatnaLista.F435_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF436_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F436_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF436_CNull()
            Me(Me.tablePlatnaLista.F436_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF436_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F436_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF436_ONull()
            Me(Me.tablePlatnaLista.F436_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF436_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F436_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF436_SNull()
            Me(Me.tablePlatnaLista.F436_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF436_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F436_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF436_INull()
            Me(Me.tablePlatnaLista.F436_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF437_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F437_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF437_CNull()
            Me(Me.tablePlatnaLista.F437_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF437_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F437_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF437_ONull()
            Me(Me.tablePlatnaLista.F437_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF437_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F437_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF437_SNull()
            Me(Me.tablePlatnaLista.F437_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF437_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F437_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF437_INull()
            Me(Me.tablePlatnaLista.F437_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F44_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F44_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F44_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F44_CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF44_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F44_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF44_CNull()
            Me(Me.tablePlatnaLista.F44_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F44_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F44_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F44_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F44_OColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF44_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F44_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF44_ONull()
            Me(Me.tablePlatnaLista.F44_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F44_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F44_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F44_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F44_SColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF44_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F44_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF44_SNull()
            Me(Me.tablePlatnaLista.F44_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F44_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F44_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F44_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F44_IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF44_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F44_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF44_INull()
            Me(Me.tablePlatnaLista.F44_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F441_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F441_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F441_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F441_CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF441_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F441_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF441_CNull()
            Me(Me.tablePlatnaLista.F441_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F441_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F441_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F441_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F441_OColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF441_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F441_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF441_ONull()
            Me(Me.tablePlatnaLista.F441_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F441_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F441_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F441_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F441_SColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF441_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F441_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF441_SNull()
            Me(Me.tablePlatnaLista.F441_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F441_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F441_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F441_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F441_IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF441_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F441_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF441_INull()
            Me(Me.tablePlatnaLista.F441_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F442_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F442_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F442_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F442_CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF442_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F442_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF442_CNull()
            Me(Me.tablePlatnaLista.F442_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F442_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F442_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F442_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F442_OColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF442_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F442_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF442_ONull()
            Me(Me.tablePlatnaLista.F442_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F442_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F442_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F442_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F442_SColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF442_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F442_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF442_SNull()
            Me(Me.tablePlatnaLista.F442_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F442_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F442_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F442_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F442_IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF442_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F442_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF442_INull()
            Me(Me.tablePlatnaLista.F442_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F443_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F443_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F443_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F443_CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF443_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F443_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF443_CNull()
            Me(Me.tablePlatnaLista.F443_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F443_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F443_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F443_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F443_OColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF443_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F443_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF443_ONull()
            Me(Me.tablePlatnaLista.F443_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F443_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F443_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F443_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F443_SColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF443_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F443_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF443_SNull()
            Me(Me.tablePlatnaLista.F443_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F443_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F443_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F443_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F443_IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF443_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F443_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF443_INull()
            Me(Me.tablePlatnaLista.F443_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F444_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F444_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F444_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F444_CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF444_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F444_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF444_CNull()
            Me(Me.tablePlatnaLista.F444_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F444_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F444_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F444_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F444_OColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF444_ONull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F444_OColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF444_ONull()
            Me(Me.tablePlatnaLista.F444_OColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F444_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F444_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F444_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F444_SColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF444_SNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F444_SColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF444_SNull()
            Me(Me.tablePlatnaLista.F444_SColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F444_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F444_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F444_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F444_IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF444_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F444_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF444_INull()
            Me(Me.tablePlatnaLista.F444_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F5_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F5_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F5_CColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF5_CNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F5_CColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF5_CNull()
            Me(Me.tablePlatnaLista.F5_CColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F5_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F5_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F5_IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF5_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F5_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF5_INull()
            Me(Me.tablePlatnaLista.F5_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F10_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F10_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F10_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F10_IColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF10_INull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.F10_IColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF10_INull()
            Me(Me.tablePlatnaLista.F10_IColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLZ_OSNOV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.PLZ_OSNOVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLZ_OSNOV' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.PLZ_OSNOVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLZ_OSNOVNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.PLZ_OSNOVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLZ_OSNOVNull()
            Me(Me.tablePlatnaLista.PLZ_OSNOVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LO_OSNOVNI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.LO_OSNOVNIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LO_OSNOVNI' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.LO_OSNOVNIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLO_OSNOVNINull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.LO_OSNOVNIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLO_OSNOVNINull()
            Me(Me.tablePlatnaLista.LO_OSNOVNIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LO_PK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.LO_PKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LO_PK' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.LO_PKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLO_PKNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.LO_PKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLO_PKNull()
            Me(Me.tablePlatnaLista.LO_PKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOPRINOSIF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DOPRINOSIFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOPRINOSIF' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DOPRINOSIFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOPRINOSIFNull() As Boolean
            Return Me.IsNull(Me.tablePlatnaLista.DOPRINOSIFColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOPRINOSIFNull()
            Me(Me.tablePlatnaLista.DOPRINOSIFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class PlatnaListaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlatnaListaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlatnaListaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlatnaListaRow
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

    Partial Public Class UgovorODDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BROJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROJ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ENTITETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENTITET
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PARTNERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTNER
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBRJEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBRJED
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRUTOIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTOII
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PORNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PORVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPORV
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BRUTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRUTO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OLAKSICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOLAKSICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSNOVICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOVICA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSNOVICAPOREZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOVICAPOREZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NETOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNETO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartnerImeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerIme
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartnerJMBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerJMB
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartnerAdresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartnerAdresa
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaslovIsplateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaslovIsplate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSNOVICA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOVICA2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZDR2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIO2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSNOVICAPOREZ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSNOVICAPOREZ2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POREZ2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOREZ2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUMDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUMDO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUMISPLATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUMISPLATE
            End Get
        End Property

        Public Event UgovorODRowChanged As UgovorODRowChangeEventHandler

        Public Event UgovorODRowChanging As UgovorODRowChangeEventHandler

        Public Event UgovorODRowDeleting As UgovorODRowChangeEventHandler
    End Class

    Public Delegate Sub UgovorODRowChangeEventHandler(ByVal sender As Object, ByVal e As UgovorODRowChangeEvent)

    Partial Public Class UgovorODRow
        Inherits Global.System.Data.DataRow
        Private tableUgovorOD As UgovorODDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUgovorOD = CType(Me.Table,UgovorODDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.IDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableUgovorOD.IDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BROJ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.BROJColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BROJ' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.BROJColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBROJNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.BROJColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBROJNull()
            Me(Me.tableUgovorOD.BROJColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.DATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.DATUMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.DATUMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMNull()
            Me(Me.tableUgovorOD.DATUMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.VDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VD' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.VDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVDNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.VDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVDNull()
            Me(Me.tableUgovorOD.VDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ENTITET() As Short
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.ENTITETColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENTITET' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.ENTITETColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsENTITETNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.ENTITETColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetENTITETNull()
            Me(Me.tableUgovorOD.ENTITETColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PARTNER() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PARTNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTNER' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PARTNERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPARTNERNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PARTNERColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPARTNERNull()
            Me(Me.tableUgovorOD.PARTNERColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBRJED() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.OBRJEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBRJED' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.OBRJEDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBRJEDNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.OBRJEDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBRJEDNull()
            Me(Me.tableUgovorOD.OBRJEDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRUTOII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.BRUTOIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTOII' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.BRUTOIIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTOIINull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.BRUTOIIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTOIINull()
            Me(Me.tableUgovorOD.BRUTOIIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PORN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PORNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PORN' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PORNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPORNNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PORNColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPORNNull()
            Me(Me.tableUgovorOD.PORNColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PORV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PORVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PORV' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PORVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPORVNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PORVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPORVNull()
            Me(Me.tableUgovorOD.PORVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIO' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PIOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIONull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PIOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIONull()
            Me(Me.tableUgovorOD.PIOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.BRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTO' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.BRUTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTONull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.BRUTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTONull()
            Me(Me.tableUgovorOD.BRUTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OLAKSICA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.OLAKSICAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OLAKSICA' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.OLAKSICAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOLAKSICANull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.OLAKSICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOLAKSICANull()
            Me(Me.tableUgovorOD.OLAKSICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSNOVICA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.OSNOVICAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNOVICA' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.OSNOVICAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNOVICANull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.OSNOVICAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNOVICANull()
            Me(Me.tableUgovorOD.OSNOVICAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.ZDRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDR' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.ZDRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.ZDRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRNull()
            Me(Me.tableUgovorOD.ZDRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSNOVICAPOREZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.OSNOVICAPOREZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNOVICAPOREZ' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.OSNOVICAPOREZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNOVICAPOREZNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.OSNOVICAPOREZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNOVICAPOREZNull()
            Me(Me.tableUgovorOD.OSNOVICAPOREZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POREZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.POREZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZ' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.POREZColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.POREZColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZNull()
            Me(Me.tableUgovorOD.POREZColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.NETOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETO' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.NETOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETONull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.NETOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETONull()
            Me(Me.tableUgovorOD.NETOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartnerIme() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PartnerImeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartnerIme' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PartnerImeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartnerImeNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PartnerImeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartnerImeNull()
            Me(Me.tableUgovorOD.PartnerImeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartnerJMB() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PartnerJMBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartnerJMB' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PartnerJMBColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartnerJMBNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PartnerJMBColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartnerJMBNull()
            Me(Me.tableUgovorOD.PartnerJMBColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartnerAdresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PartnerAdresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartnerAdresa' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PartnerAdresaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartnerAdresaNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PartnerAdresaColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartnerAdresaNull()
            Me(Me.tableUgovorOD.PartnerAdresaColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NaslovIsplate() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.NaslovIsplateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NaslovIsplate' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.NaslovIsplateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaslovIsplateNull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.NaslovIsplateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaslovIsplateNull()
            Me(Me.tableUgovorOD.NaslovIsplateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSNOVICA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.OSNOVICA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNOVICA2' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.OSNOVICA2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNOVICA2Null() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.OSNOVICA2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNOVICA2Null()
            Me(Me.tableUgovorOD.OSNOVICA2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDR2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.ZDR2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDR2' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.ZDR2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDR2Null() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.ZDR2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDR2Null()
            Me(Me.tableUgovorOD.ZDR2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIO2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.PIO2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIO2' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.PIO2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIO2Null() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.PIO2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIO2Null()
            Me(Me.tableUgovorOD.PIO2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSNOVICAPOREZ2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.OSNOVICAPOREZ2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNOVICAPOREZ2' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.OSNOVICAPOREZ2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNOVICAPOREZ2Null() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.OSNOVICAPOREZ2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNOVICAPOREZ2Null()
            Me(Me.tableUgovorOD.OSNOVICAPOREZ2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POREZ2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.POREZ2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZ2' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.POREZ2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOREZ2Null() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.POREZ2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOREZ2Null()
            Me(Me.tableUgovorOD.POREZ2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUMDO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.DATUMDOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMDO' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.DATUMDOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMDONull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.DATUMDOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMDONull()
            Me(Me.tableUgovorOD.DATUMDOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUMISPLATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUgovorOD.DATUMISPLATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMISPLATE' in table 'UgovorOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovorOD.DATUMISPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMISPLATENull() As Boolean
            Return Me.IsNull(Me.tableUgovorOD.DATUMISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMISPLATENull()
            Me(Me.tableUgovorOD.DATUMISPLATEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class UgovorODRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UgovorODRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As UgovorODRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As UgovorODRow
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

    Partial Public Class UgovoriODGodDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJMBG = MyBase.Columns("JMBG")
            Me.columnNAZIV = MyBase.Columns("NAZIV")
            Me.columnADRESA = MyBase.Columns("ADRESA")
            Me.columnRBR = MyBase.Columns("RBR")
            Me.columnOSNOV = MyBase.Columns("OSNOV")
            Me.columnPRIHOD = MyBase.Columns("PRIHOD")
            Me.columnRASHOD = MyBase.Columns("RASHOD")
            Me.columnDOHODAK = MyBase.Columns("DOHODAK")
            Me.columnZDR = MyBase.Columns("ZDR")
            Me.columnOSNPOR = MyBase.Columns("OSNPOR")
            Me.columnPOR = MyBase.Columns("POR")
            Me.columnNETO = MyBase.Columns("NETO")
            Me.columnPIO = MyBase.Columns("PIO")
            Me.columnDATUMISPLATE = MyBase.Columns("DATUMISPLATE")
            Me.columnSIFRA = MyBase.Columns("SIFRA")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJMBG = New Global.System.Data.DataColumn("JMBG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJMBG)
            Me.columnNAZIV = New Global.System.Data.DataColumn("NAZIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAZIV)
            Me.columnADRESA = New Global.System.Data.DataColumn("ADRESA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADRESA)
            Me.columnRBR = New Global.System.Data.DataColumn("RBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRBR)
            Me.columnOSNOV = New Global.System.Data.DataColumn("OSNOV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNOV)
            Me.columnPRIHOD = New Global.System.Data.DataColumn("PRIHOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIHOD)
            Me.columnRASHOD = New Global.System.Data.DataColumn("RASHOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRASHOD)
            Me.columnDOHODAK = New Global.System.Data.DataColumn("DOHODAK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOHODAK)
            Me.columnZDR = New Global.System.Data.DataColumn("ZDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZDR)
            Me.columnOSNPOR = New Global.System.Data.DataColumn("OSNPOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSNPOR)
            Me.columnPOR = New Global.System.Data.DataColumn("POR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR)
            Me.columnNETO = New Global.System.Data.DataColumn("NETO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNETO)
            Me.columnPIO = New Global.System.Data.DataColumn("PIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIO)
            Me.columnDATUMISPLATE = New Global.System.Data.DataColumn("DATUMISPLATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATUMISPLATE)
            Me.columnSIFRA = New Global.System.Data.DataColumn("SIFRA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRA)
        End Sub
    End Class

    Public Delegate Sub UgovoriODGodRowChangeEventHandler(ByVal sender As Object, ByVal e As UgovoriODGodRowChangeEvent)

    Partial Public Class UgovoriODGodRow
        Inherits Global.System.Data.DataRow
        Private tableUgovoriODGod As UgovoriODGodDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUgovoriODGod = CType(Me.Table,UgovoriODGodDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JMBG() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.JMBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JMBG' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.JMBGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMBGNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.JMBGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMBGNull()
            Me(Me.tableUgovoriODGod.JMBGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAZIV' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.NAZIVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAZIVNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.NAZIVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAZIVNull()
            Me(Me.tableUgovoriODGod.NAZIVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADRESA() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.ADRESAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADRESA' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.ADRESAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESANull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.ADRESAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESANull()
            Me(Me.tableUgovoriODGod.ADRESAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.RBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.RBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRBRNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.RBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRBRNull()
            Me(Me.tableUgovoriODGod.RBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSNOV() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.OSNOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNOV' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.OSNOVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNOVNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.OSNOVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNOVNull()
            Me(Me.tableUgovoriODGod.OSNOVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIHOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.PRIHODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIHOD' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.PRIHODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIHODNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.PRIHODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIHODNull()
            Me(Me.tableUgovoriODGod.PRIHODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RASHOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.RASHODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RASHOD' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.RASHODColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRASHODNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.RASHODColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRASHODNull()
            Me(Me.tableUgovoriODGod.RASHODColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOHODAK() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.DOHODAKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOHODAK' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.DOHODAKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOHODAKNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.DOHODAKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOHODAKNull()
            Me(Me.tableUgovoriODGod.DOHODAKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZDR() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.ZDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZDR' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.ZDRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZDRNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.ZDRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZDRNull()
            Me(Me.tableUgovoriODGod.ZDRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSNPOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.OSNPORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNPOR' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.OSNPORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSNPORNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.OSNPORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSNPORNull()
            Me(Me.tableUgovoriODGod.OSNPORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POR() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.PORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.PORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPORNull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.PORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPORNull()
            Me(Me.tableUgovoriODGod.PORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETO() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.NETOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETO' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.NETOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETONull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.NETOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETONull()
            Me(Me.tableUgovoriODGod.NETOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.PIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PIO' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.PIOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPIONull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.PIOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPIONull()
            Me(Me.tableUgovoriODGod.PIOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUMISPLATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.DATUMISPLATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMISPLATE' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.DATUMISPLATEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMISPLATENull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.DATUMISPLATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMISPLATENull()
            Me(Me.tableUgovoriODGod.DATUMISPLATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIFRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableUgovoriODGod.SIFRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIFRA' in table 'UgovoriODGod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUgovoriODGod.SIFRAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRANull() As Boolean
            Return Me.IsNull(Me.tableUgovoriODGod.SIFRAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRANull()
            Me(Me.tableUgovoriODGod.SIFRAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class UgovoriODGodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As UgovoriODGodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As UgovoriODGodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As UgovoriODGodRow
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

    Public Delegate Sub DTObrazacPP812RowChangeEventHandler(ByVal sender As Object, ByVal e As DTObrazacPP812RowChangeEvent)

    Partial Public Class DTObrazacPP812Row
        Inherits Global.System.Data.DataRow
        Private tableDTObrazacPP812 As DTObrazacPP812DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTObrazacPP812 = CType(Me.Table,DTObrazacPP812DataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RBR() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.RBRColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.RBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRBRNull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.RBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRBRNull()
            Me(Me.tableDTObrazacPP812.RBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JMBG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.JMBGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JMBG' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.JMBGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJMBGNull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.JMBGColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJMBGNull()
            Me(Me.tableDTObrazacPP812.JMBGColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.IMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IME' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.IMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMENull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.IMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMENull()
            Me(Me.tableDTObrazacPP812.IMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.DATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.DATUMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMNull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.DATUMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMNull()
            Me(Me.tableDTObrazacPP812.DATUMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UGOVOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.UGOVORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UGOVOR' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.UGOVORColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUGOVORNull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.UGOVORColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUGOVORNull()
            Me(Me.tableDTObrazacPP812.UGOVORColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NETO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.NETOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NETO' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.NETOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNETONull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.NETOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNETONull()
            Me(Me.tableDTObrazacPP812.NETOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOPRINOSI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.DOPRINOSIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOPRINOSI' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.DOPRINOSIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOPRINOSINull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.DOPRINOSIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOPRINOSINull()
            Me(Me.tableDTObrazacPP812.DOPRINOSIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRUTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.BRUTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTO' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.BRUTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRUTONull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.BRUTOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRUTONull()
            Me(Me.tableDTObrazacPP812.BRUTOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTObrazacPP812.GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA' in table 'DTObrazacPP812' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTObrazacPP812.GRUPAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRUPANull() As Boolean
            Return Me.IsNull(Me.tableDTObrazacPP812.GRUPAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRUPANull()
            Me(Me.tableDTObrazacPP812.GRUPAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTObrazacPP812RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DTObrazacPP812Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTObrazacPP812Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTObrazacPP812Row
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

    Partial Public Class DTEvidencijaNovaDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJESECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJESEC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GODINAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGODINA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRBR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATUM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POCETAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOCETAK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZAVRSETAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZAVRSETAK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PREKIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREKID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UKUPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUKUPNO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERENSKIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERENSKI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PRIPRAVNOSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIPRAVNOST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NEPRISUSTVOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNEPRISUSTVO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OSTALIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOSTALI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SATIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATI
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RADNIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRADNIK
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN11
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN12
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN13
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN14
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN15
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN16
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN17
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN18
            End Get
        End Property
    End Class

    Public Delegate Sub DTEvidencijaNovaRowChangeEventHandler(ByVal sender As Object, ByVal e As DTEvidencijaNovaRowChangeEvent)

    Partial Public Class DTEvidencijaNovaRow
        Inherits Global.System.Data.DataRow
        Private tableDTEvidencijaNova As DTEvidencijaNovaDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTEvidencijaNova = CType(Me.Table,DTEvidencijaNovaDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJESEC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.MJESECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJESEC' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.MJESECColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJESECNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.MJESECColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJESECNull()
            Me(Me.tableDTEvidencijaNova.MJESECColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GODINA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.GODINAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GODINA' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.GODINAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGODINANull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.GODINAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGODINANull()
            Me(Me.tableDTEvidencijaNova.GODINAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.DIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIO' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.DIOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIONull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.DIOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIONull()
            Me(Me.tableDTEvidencijaNova.DIOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.IMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IME' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.IMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMENull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.IMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMENull()
            Me(Me.tableDTEvidencijaNova.IMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.RBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBR' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.RBRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRBRNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.RBRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRBRNull()
            Me(Me.tableDTEvidencijaNova.RBRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.DATUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUM' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.DATUMColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATUMNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.DATUMColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATUMNull()
            Me(Me.tableDTEvidencijaNova.DATUMColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POCETAK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.POCETAKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POCETAK' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.POCETAKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOCETAKNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.POCETAKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOCETAKNull()
            Me(Me.tableDTEvidencijaNova.POCETAKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZAVRSETAK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.ZAVRSETAKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZAVRSETAK' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.ZAVRSETAKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZAVRSETAKNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.ZAVRSETAKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZAVRSETAKNull()
            Me(Me.tableDTEvidencijaNova.ZAVRSETAKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREKID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.PREKIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREKID' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.PREKIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREKIDNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.PREKIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREKIDNull()
            Me(Me.tableDTEvidencijaNova.PREKIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UKUPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.UKUPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UKUPNO' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.UKUPNOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUKUPNONull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.UKUPNOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUKUPNONull()
            Me(Me.tableDTEvidencijaNova.UKUPNOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TERENSKI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.TERENSKIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERENSKI' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.TERENSKIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERENSKINull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.TERENSKIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERENSKINull()
            Me(Me.tableDTEvidencijaNova.TERENSKIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIPRAVNOST() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.PRIPRAVNOSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIPRAVNOST' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.PRIPRAVNOSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIPRAVNOSTNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.PRIPRAVNOSTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIPRAVNOSTNull()
            Me(Me.tableDTEvidencijaNova.PRIPRAVNOSTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEPRISUSTVO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.NEPRISUSTVOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEPRISUSTVO' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.NEPRISUSTVOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEPRISUSTVONull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.NEPRISUSTVOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEPRISUSTVONull()
            Me(Me.tableDTEvidencijaNova.NEPRISUSTVOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OSTALI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.OSTALIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSTALI' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.OSTALIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOSTALINull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.OSTALIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOSTALINull()
            Me(Me.tableDTEvidencijaNova.OSTALIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SATI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.SATIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SATI' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.SATIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSATINull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.SATIColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSATINull()
            Me(Me.tableDTEvidencijaNova.SATIColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RADNIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.RADNIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RADNIK' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.RADNIKColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRADNIKNull() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.RADNIKColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRADNIKNull()
            Me(Me.tableDTEvidencijaNova.RADNIKColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N11' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN11Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN11Null()
            Me(Me.tableDTEvidencijaNova.N11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N12' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN12Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN12Null()
            Me(Me.tableDTEvidencijaNova.N12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N13' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN13Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN13Null()
            Me(Me.tableDTEvidencijaNova.N13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N14' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN14Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN14Null()
            Me(Me.tableDTEvidencijaNova.N14Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N15' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN15Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN15Null()
            Me(Me.tableDTEvidencijaNova.N15Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N16() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N16' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N16Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN16Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N16Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN16Null()
            Me(Me.tableDTEvidencijaNova.N16Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N17() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N17' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N17Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN17Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N17Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN17Null()
            Me(Me.tableDTEvidencijaNova.N17Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N18() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEvidencijaNova.N18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N18' in table 'DTEvidencijaNova' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEvidencijaNova.N18Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN18Null() As Boolean
            Return Me.IsNull(Me.tableDTEvidencijaNova.N18Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN18Null()
            Me(Me.tableDTEvidencijaNova.N18Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTEvidencijaNovaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DTEvidencijaNovaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTEvidencijaNovaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTEvidencijaNovaRow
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
