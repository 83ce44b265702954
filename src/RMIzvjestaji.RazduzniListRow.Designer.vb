Option Strict Off
Option Explicit On

Partial Public Class RMIzvjestaji
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrijenosniceRow
        Inherits Global.System.Data.DataRow
        
        Private tablePrijenosnice As PrijenosniceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsMASANETONull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.MASANETOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetMASANETONull()
            Me(Me.tablePrijenosnice.MASANETOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsMASABRUTONull() As Boolean
            Return Me.IsNull(Me.tablePrijenosnice.MASABRUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetMASABRUTONull()
            Me(Me.tablePrijenosnice.MASABRUTOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RazduzniListRow
        Inherits Global.System.Data.DataRow
        
        Private tableRazduzniList As RazduzniListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRazduzniList = CType(Me.Table,RazduzniListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C_NAZIVTARIFE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.C_NAZIVTARIFEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_NAZIVTARIFE' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.C_NAZIVTARIFEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C_TARIFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.C_TARIFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_TARIFA' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.C_TARIFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C_NAIMENOVANJE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.C_NAIMENOVANJEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_NAIMENOVANJE' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.C_NAIMENOVANJEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property R_EX() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.R_EXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_EX' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.R_EXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property D_JM() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.D_JMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_JM' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.D_JMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property D_ULAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.D_ULAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_ULAZ' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.D_ULAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property D_CIJENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.D_CIJENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_CIJENA' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.D_CIJENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property D_IZLAZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.D_IZLAZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_IZLAZ' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.D_IZLAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property R_NAZIV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.R_NAZIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_NAZIV' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.R_NAZIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property D_VRIJEDNOST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.D_VRIJEDNOSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_VRIJEDNOST' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.D_VRIJEDNOSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property K_RMZ_DOK() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.K_RMZ_DOKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_RMZ_DOK' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.K_RMZ_DOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property K_RMZ_DATDOK() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.K_RMZ_DATDOKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_RMZ_DATDOK' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.K_RMZ_DATDOKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property K_RMZ_PRIMALAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.K_RMZ_PRIMALACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_RMZ_PRIMALAC' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.K_RMZ_PRIMALACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property K_RMZ_DOKPRATECI() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.K_RMZ_DOKPRATECIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_RMZ_DOKPRATECI' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.K_RMZ_DOKPRATECIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property K_RMZ_DATDOKPRATECI() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.K_RMZ_DATDOKPRATECIColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K_RMZ_DATDOKPRATECI' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.K_RMZ_DATDOKPRATECIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F_RMZ_PARTNER() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.F_RMZ_PARTNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F_RMZ_PARTNER' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.F_RMZ_PARTNERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UG_BROJUGOVORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.UG_BROJUGOVORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_BROJUGOVORA' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.UG_BROJUGOVORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UG_DATUMUGOVORA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.UG_DATUMUGOVORAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_DATUMUGOVORA' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.UG_DATUMUGOVORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UG_NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.UG_NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_NAPOMENA' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.UG_NAPOMENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UG_NASLOV() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.UG_NASLOVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_NASLOV' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.UG_NASLOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UG_TOTALVRIJEDNOST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.UG_TOTALVRIJEDNOSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_TOTALVRIJEDNOST' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.UG_TOTALVRIJEDNOSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property R_EXGRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.R_EXGRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'R_EXGRUPA' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.R_EXGRUPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property C_NAIMENOVANJEINT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.C_NAIMENOVANJEINTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_NAIMENOVANJEINT' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.C_NAIMENOVANJEINTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UG_ZAVRSETKA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.UG_ZAVRSETKAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG_ZAVRSETKA' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.UG_ZAVRSETKAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMOUCD() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOUCDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOUCD' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOUCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMORBR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMORBRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMORBR' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMORBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMOKOL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOKOLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOKOL' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOKOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMOUCD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOUCD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOUCD2' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOUCD2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMORBR2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMORBR2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMORBR2' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMORBR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMOKOL2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOKOL2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOKOL2' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOKOL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMOUCD3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOUCD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOUCD3' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOUCD3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMORBR3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMORBR3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMORBR3' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMORBR3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMOKOL3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOKOL3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOKOL3' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOKOL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property P_SAMOUCD4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRazduzniList.P_SAMOUCD4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_SAMOUCD4' in table 'RazduzniList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRazduzniList.P_SAMOUCD4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
