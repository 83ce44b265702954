Partial Public Class DS_Reports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RAD1GRow
        Inherits Global.System.Data.DataRow
        
        Private tableRAD1G As RAD1GDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F32() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F32' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F33() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F33' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F34() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F34' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F31Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F31ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F31Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F31ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F32Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F32ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F32Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F32ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F33Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F33ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F33Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F33ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F34Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F34ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F34Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F34ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F51() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F51Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F51' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F52() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F52Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F52' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F53() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F53Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F53' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F54() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F54Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F54' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F55() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F55Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F55' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F56() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F56Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F56' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F57() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F57Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F57' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F58() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F58Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F58' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F59() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F59Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F59' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F510() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F510Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F510' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F510Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F511() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F511Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F511' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F511Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F51Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F51ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F51Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F51ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F52Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F52ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F52Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F52ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F53Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F53ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F53Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F53ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F54Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F54ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F54Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F54ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F55Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F55ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F55Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F55ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F56Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F56ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F56Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F56ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F57Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F57ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F57Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F57ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F58Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F58ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F58Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F58ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F59Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F59ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F59Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F59ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F510Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F510ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F510Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F510ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F511Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F511ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F511Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F511ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F512() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F512Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F512' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F512Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F512Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F512ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F512Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F512ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F41() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F41' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F42() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F42' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F43() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F43' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F44() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F44' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F45() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F45' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F46() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F46Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F46' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F47() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F47Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F47' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F48() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F48Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F49() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F49Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F49' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F49Column) = value
            End Set
        End Property
        
    End Class
    
End Class
