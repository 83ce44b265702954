Option Strict Off
Option Explicit On

Partial Public Class PlateDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PlatnaListaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F426_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F426_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F426_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F426_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F426_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F426_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F426_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F426_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F427_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F427_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F427_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F427_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F427_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F427_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F427_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F427_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F427_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F427_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F427_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F427_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F427_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F427_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F427_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F427_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F43_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F43_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F43_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F43_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F43_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F43_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F43_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F43_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F43_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F43_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F43_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F43_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F43_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F43_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F43_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F43_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F431_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F431_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F431_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F431_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F431_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F431_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F431_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F431_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F431_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F431_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F431_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F431_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F431_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F431_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F431_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F431_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F432_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F432_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F432_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F432_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F432_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F432_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F432_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F432_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F432_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F432_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F432_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F432_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F432_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F432_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F432_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F432_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F433_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F433_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F433_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F433_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F433_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F433_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F433_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F433_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F433_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F433_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F433_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F433_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F433_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F433_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F433_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F433_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F434_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F434_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F434_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F434_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F434_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F434_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F434_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F434_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F434_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F434_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F434_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F434_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F434_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F434_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F434_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F434_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F435_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F435_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F435_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F435_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F435_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F435_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F435_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F435_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F435_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F435_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F435_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F435_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F435_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F435_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F435_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F435_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F436_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F436_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F436_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F436_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F436_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F436_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F436_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F436_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F436_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F436_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F436_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F436_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F436_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F436_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F436_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F436_IColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F437_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F437_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F437_C' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F437_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F437_O() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F437_OColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F437_O' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F437_OColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F437_S() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F437_SColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F437_S' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F437_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property F437_I() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlatnaLista.F437_IColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F437_I' in table 'PlatnaLista' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlatnaLista.F437_IColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
