Option Strict Off
Option Explicit On

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlatnaListaRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlatnaLista As PlatnaListaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PERIOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.PERIODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERIOD' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.PERIODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BRUTOII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.BRUTOIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRUTOII' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.BRUTOIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GRUPA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.GRUPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.GRUPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LICNIODBITAKIZNOS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.LICNIODBITAKIZNOSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LICNIODBITAKIZNOS' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.LICNIODBITAKIZNOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property POREZ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.POREZColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POREZ' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.POREZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DATUMISPLATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.DATUMISPLATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATUMISPLATE' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.DATUMISPLATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NAPOMENA() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.NAPOMENAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAPOMENA' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.NAPOMENAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F41_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F41_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F41_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F41_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F41_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F41_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F41_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F41_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F41_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F41_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F41_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F41_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F41_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F41_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F41_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F41_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F42_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F42_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F42_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F42_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F42_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F42_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F42_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F42_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F42_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F42_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F42_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F42_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F42_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F42_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F42_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F42_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F421_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F421_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F421_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F421_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F421_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F421_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F421_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F421_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F421_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F421_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F421_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F421_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F421_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F421_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F421_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F421_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F422_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F422_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F422_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F422_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F422_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F422_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F422_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F422_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F422_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F422_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F422_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F422_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F422_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F422_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F422_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F422_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F423_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F423_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F423_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F423_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F423_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F423_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F423_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F423_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F423_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F423_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F423_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F423_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F423_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F423_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F423_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F423_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F424_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F424_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F424_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F424_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F424_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F424_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F424_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F424_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F424_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F424_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F424_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F424_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F424_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F424_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F424_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F424_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F425_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F425_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F425_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F425_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F425_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F425_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F425_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F425_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F425_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F425_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F425_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F425_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F425_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F425_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F425_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F425_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F426_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F426_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F426_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F426_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F426_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F426_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F426_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F426_OColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
