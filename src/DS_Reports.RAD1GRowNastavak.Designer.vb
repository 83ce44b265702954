Option Strict Off
Option Explicit On

Partial Public Class DS_Reports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RAD1GRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F410() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F410Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F410' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F410Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F411() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F411Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F411' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F411Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F41Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F41ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F41Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F41ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F42Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F42ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F42Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F42ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F43Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F43ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F43Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F43ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F44Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F44ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F44Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F44ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F45Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F45ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F45Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F45ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F46Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F46ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F46Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F46ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F47Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F47ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F47Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F47ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F48Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F48ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F48Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F48ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F49Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F49ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F49Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F49ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F410Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F410ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F410Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F410ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F411Z() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F411ZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F411Z' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F411ZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F61() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F61Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F61' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F62() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F62Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F62' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F63() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F63Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F63' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F64() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F64Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F64' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F65() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F65' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F66() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F66Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F66' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F67() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F67Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F67' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F67Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F68() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F68Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F68' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F68Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F69() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F69Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F69' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F69Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F610() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F610Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F610' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F610Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F611() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F611Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F611' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F611Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F612() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F612Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F612' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F612Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F613() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F613Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F613' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F613Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F614() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F614Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F614' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F614Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F615() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F615Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F615' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F615Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F616() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F616Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F616' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F616Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F71A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F71AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F71A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F71AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F72A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F72AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F72A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F72AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F73A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F73AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F73A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F73AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F74A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F74AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F74A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F74AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F75A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F75AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F75A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F75AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F76A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F76AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F76A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F76AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F77A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F77AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F77A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F77AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F78A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F78AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F78A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F78AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F79A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F79AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F79A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F79AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F710A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F710AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F710A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F710AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F711A() As String
            Get
                Try 
                    Return CType(Me(Me.tableRAD1G.F711AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F711A' in table 'RAD1G' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRAD1G.F711AColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
