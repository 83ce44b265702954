' Each class holds the outcome of one finished asynchronous service call. The constructor passes
' the error, the cancel flag and the user state to AsyncCompletedEventArgs and keeps the object
' array of returned values. Each typed property reads one fixed slot of that array. Every getter
' calls RaiseExceptionIfNecessary before it touches the array, so a read after a failed call
' throws a TargetInvocationException wrapping Error, and a read after a cancelled call throws an
' InvalidOperationException, instead of returning a default. The slot order in each class is the
' only agreement between the code that fills the array and these getters, and values come back as
' String, Integer, DataTable, DataSet or Byte().
Namespace CloudRMServisi

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them. The
    ''' slots are odgovor, an Integer at index 0, and Result, a String at index 1, so a successful
    ''' call must supply at least two elements.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SkladCijene_Servis_SperovanjeCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array is stored by reference, not copied, so later writes to it by the code that
        ''' built it show through the getters. Nothing in this class reassigns it after
        ''' construction.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The base constructor runs first, so Error, Cancelled and UserState are set before the
        ''' array is stored. A Nothing array is accepted here and fails, with a
        ''' NullReferenceException, only when a getter reaches the index on a call that neither
        ''' failed nor was cancelled.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property odgovor() As Integer
            Get
                ' The check comes before the index so that a faulted call reports its own error,
                ' not an index or cast error from an array that may be empty or Nothing.
                Me.RaiseExceptionIfNecessary
                ' Object to Integer goes through Visual Basic's runtime conversion. A Nothing slot
                ' gives 0, a boxed 42 gives 42, and a non-numeric string throws
                ' InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Conversion to String returns Nothing for a Nothing slot and text for other
                ' primitives, so a boxed 3 in slot 1 would read as "3".
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Result at index 0 is the only value read, so a one-element array is enough and any extra
    ''' elements are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CD_AzurirajSamoSifru_i_StatusCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The same constructor shape recurs in every class, so a caller builds each of them the
        ''' same way and only the array contents differ.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This has the same one-slot String layout as CD_AzurirajSamoSifru_i_StatusCompletedEventArgs.
    ''' A change to the index must be matched wherever this array is filled.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CD_AzurirajJedanArtikal_Sifra_NC_statusCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is one String slot. Nothing is cached, so reading Result twice repeats both the
    ''' exception check and the conversion.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CD_AzuriranjeJednogArtiklaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {"x", 9}, Result gives "x", and the 9 is never exposed by this
                ' class.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' An empty array passes construction. On a successful call, the first Result read then throws
    ''' IndexOutOfRangeException at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CD_ImportCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is one String slot at index 0, read only after the error and cancel checks pass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsvjeziNCnaFakturiCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' If cancelled was True at construction, this throws InvalidOperationException
                ' even when slot 0 holds a valid string.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is a single String Result at index 0, the same as the other one-value classes in
    ''' this namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PrenesiFakturuNaNovoSkladisteCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' userState goes to the base UserState unchanged, which lets a handler tell overlapping calls
    ''' apart. Result is the single String at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PromjenaPartneraNaDokumentuCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is a pair: sOdgovor, a String at index 0, then Result, a DataTable at index 1.
    ''' Each getter checks errors on its own, so either one may be read first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadZavisniTrosakCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataTable cast is a plain reference cast. A Nothing slot gives Nothing, an
                ' object of another type throws InvalidCastException, and the table returned is
                ' the same instance stored in the array.
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is the same String-then-DataTable pair. For results = {"msg", tbl}, sOdgovor
    ''' returns "msg" and Result returns tbl itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridOstaliZagCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This uses the two-slot String/DataTable layout. A one-element array still lets sOdgovor be
    ''' read, but Result then throws IndexOutOfRangeException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridOstaliStaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is another sOdgovor/DataTable pair. The order matters: if the slots are swapped, the
    ''' String getter converts the table to text or throws, and the DataTable getter throws
    ''' InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridNivInvZagCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The slots are sOdgovor at index 0 and Result, a DataTable, at index 1, read only when Error
    ''' is Nothing and Cancelled is False.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class StanjeSaldoArtiklaNaSkladistuCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Only a String Result at index 0 is exposed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Inventure_SpajanjeSifriAzuriranjeStanjaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is a single String slot. Like the others, the getter never writes to the array,
    ''' so any number of reads is harmless.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Inventure_DodavanjeKnjigovodstvenihSifriCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is the sOdgovor/DataTable pair at indexes 0 and 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridNormativiZagCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the same two-slot pair as PopulateGridNormativiZagCompletedEventArgs, so handlers
    ''' for the two can read values the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridNormativiStaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is one String slot at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DeleteZagNormCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout has three slots: oldID, an Integer at 0, sOdgovor, a String at 1, and Result, an
    ''' Integer at 2. For results = {4, "msg", 17}, oldID is 4, sOdgovor is "msg" and Result is 17.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SnimiZagNormativiCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property oldID() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is the last slot. A two-element array makes this getter throw
                ' IndexOutOfRangeException while oldID and sOdgovor still read normally.
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This has the same three-slot layout as SnimiZagNormativiCompletedEventArgs. A Nothing at
    ''' index 0 or 2 reads as 0 because of the Integer conversion, not as Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SnimiStaNormativiCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property oldID() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is one String Result at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SnimiStaNormativiPrekoCopyCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This uses the String/DataTable pair, with sOdgovor first and Result second.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadZagNormativiCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the same pair layout as LoadZagNormativiCompletedEventArgs, at indexes 0 and 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadStaNormativiCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Here the DataSet xDS is at index 0 and the String Result is at index 1. This is the reverse
    ''' of the sOdgovor/DataTable classes, where the String comes first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Rascjep_PopulateGridManuelniCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property xDS() As Global.System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet is returned by reference, so changes a handler makes to its tables
                ' are visible through every later read of xDS.
                Return CType(Me.results(0),Global.System.Data.DataSet)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is the sOdgovor/DataTable pair, at indexes 0 and 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Normativi_TipviZaMRUCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is odgovor, an Integer at 0, then Result, a String at 1, the same as
    ''' SkladCijene_Servis_SperovanjeCompletedEventArgs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Rascjep_PoPrijenosniciCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This has the same Integer-then-String layout. For results = {2, "done"}, odgovor is 2 and
    ''' Result is "done".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Rascjep_OstaliPoDefinicijiCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is xDS, a DataSet at index 0, then the String Result at index 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadZagRNCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property xDS() As Global.System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Global.System.Data.DataSet)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is a two-slot pair, sOdgovor String and Result DataTable. A Nothing table reads as
    ''' Nothing, so a handler must test for it before binding.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadniNalog_GridCijepanjeNalogaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is odgovor, an Integer at 0, then Result, a String at 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadniNalozi_CijepanjePostojecegCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This has the same Integer/String layout. odgovor cannot be Nothing, because a missing value
    ''' converts to 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadniNalozi_RasporedMaterijalaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is the sOdgovor/DataTable pair at indexes 0 and 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridPomocneEvidencijeCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Global.System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Global.System.Data.DataTable)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is one String Result at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PRI_RasporedZavisnihTroskovaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This has the DataSet-first layout: xDS at 0 and the String Result at 1.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PRI_PrintIzvjestajeCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property xDS() As Global.System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Global.System.Data.DataSet)
            End Get
        End Property

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The layout is a single Byte() Result at index 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Servisi_ExportDeklaracijaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The Byte() cast returns the stored array itself, so changing its bytes changes
                ' what later reads return. A Nothing slot yields Nothing, not an empty array.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This has the same single Byte() layout as Servisi_ExportDeklaracijaCompletedEventArgs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Servisi_ExportDeklaracijaCSVCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Here the DataSet is the Result, alone at index 0, unlike the xDS classes, where the DataSet
    ''' sits beside a String Result.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedEventArgs
        Inherits Global.System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Global.System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet is returned as the same instance, or as Nothing if slot 0 is empty.
                ' Any other type throws InvalidCastException.
                Return CType(Me.results(0),Global.System.Data.DataSet)
            End Get
        End Property
    End Class
End Namespace
