' Carries the outcomes of asynchronous service calls back to event handlers. Each class keeps the
' object array it receives in its constructor and exposes typed, read-only views of fixed slots in
' that array. The base AsyncCompletedEventArgs holds the error, the cancellation flag and the user
' state. Every property first calls RaiseExceptionIfNecessary, so reading a value after a failed
' or cancelled call throws instead of returning data. Whoever builds an instance must put each
' value at the index its property reads, because the casts check types only when a property is
' read, not when the object is built.
Namespace CloudRM

  ''' <summary>
  ''' Two string slots: index 0 is read as sMessage and index 1 as Result. An array with only one
  ''' element makes just Result throw IndexOutOfRangeException, and only when it is read.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class NarudzbeDob_InfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The field holds a reference to the caller's array, not a copy, so later changes to that
    ''' array show through every property.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      ' Hands the error, cancellation flag and user state to the base class, where
      ' RaiseExceptionIfNecessary reads them on every property access.
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        ' Throws before results is touched if the call failed (the stored exception wrapped in
        ' TargetInvocationException) or was cancelled (InvalidOperationException). In those cases
        ' results may be Nothing without harm.
        Me.RaiseExceptionIfNecessary()
        ' CType from Object to String gives Nothing for an empty slot and converts other values by
        ' Visual Basic's rules, so a boxed 5 reads as "5" instead of failing.
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(1), String)
      End Get
    End Property
  End Class


  ''' <summary>
  ''' One slot: only index 0 is read, as a string, and any further elements are ignored.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class NarudzbeDob_AutoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      ' The array is kept as passed, with no length check, so a wrong layout surfaces only when
      ' Result is read.
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' The same single-string layout as the class above, read from index 0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class NarudzbeDob_PotvrdiSveKolicineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        ' A Nothing slot returns Nothing, so callers cannot tell an absent value from a string
        ' result the service left unset.
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Another single-string layout at index 0. A handler reads Result only after checking Error or
  ''' Cancelled, or it lets the exception from the base propagate.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class NarudzbeDob_PonistiPotvrdjeneKolicineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class


  ''' <summary>
  ''' Single-string layout at index 0, built and read the same way as the other one-slot string
  ''' classes.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class NarudzbeDob_PonistiNCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        ' Reading Result on a cancelled call raises InvalidOperationException even when results
        ' holds data.
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Mixed layout: a string message at index 0 and a DataSet at index 1.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class Report_NarucenoIsporucenoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
      Get
        Me.RaiseExceptionIfNecessary()
        ' CType to DataSet acts as a reference cast. Nothing passes through, and any other type
        ' throws InvalidCastException at read time.
        Return CType(Me.results(1), System.Data.DataSet)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Same string-then-DataSet layout, but the message slot is exposed as sErr.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class KontrolaCijena_PopulateGridCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sErr() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
      Get
        Me.RaiseExceptionIfNecessary()
        ' The DataSet is returned as stored, so changes a handler makes to its tables affect every
        ' later read of Result.
        Return CType(Me.results(1), System.Data.DataSet)
      End Get
    End Property
  End Class


  ''' <summary>
  ''' Unlike the two-slot report classes, the DataSet sits at index 0 and no message slot exists.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class PrintFakturaZbirnoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), System.Data.DataSet)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' String message at index 0 and DataSet at index 1, the same order as the other report classes
  ''' with sMessage.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class Report_KarticeRMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(1), System.Data.DataSet)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Three slots: a Boolean at 0, a string message at 1 and a byte array at 2. Result therefore
  ''' needs an array of at least three elements.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class Report_KarticeRM_ByteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property isZip() As Boolean
      Get
        Me.RaiseExceptionIfNecessary()
        ' CType from Object to Boolean follows Visual Basic's conversion rules. Nothing yields
        ' False, and a string such as "True" is parsed, so an unexpected slot value may not throw.
        Return CType(Me.results(0), Boolean)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(1), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
      Get
        Me.RaiseExceptionIfNecessary()
        ' The byte array is returned as stored, not copied, so a handler that changes it also
        ' changes what later reads return.
        Return CType(Me.results(2), Byte())
      End Get
    End Property
  End Class

  ''' <summary>
  ''' Numeric layout: a Decimal at index 0 and an Integer at index 1, with no string message.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class KontrolaPrintaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Stavke() As Decimal
      Get
        Me.RaiseExceptionIfNecessary()
        ' Nothing in slot 0 converts to 0 rather than throwing, so a missing value reads as zero.
        Return CType(Me.results(0), Decimal)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As Integer
      Get
        Me.RaiseExceptionIfNecessary()
        ' A boxed Double here is rounded to the nearest even integer (2.5 becomes 2, 3.5 becomes
        ' 4), and a value outside the Integer range throws OverflowException.
        Return CType(Me.results(1), Integer)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' String message at index 0 and DataSet at index 1. A reversed array makes sMessage throw
  ''' InvalidCastException when the slot holds a DataSet.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class PrintFakturaZbirnaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(1), System.Data.DataSet)
      End Get
    End Property
  End Class


  ''' <summary>
  ''' A single DataSet at index 0, read with a reference cast.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class PrintFaktura_KalkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), System.Data.DataSet)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A single string at index 0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class FakturaZbirna_KnjiziCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A string message at index 0 followed by a DataSet at index 1.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class Report_ZadrugeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(1), System.Data.DataSet)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A string message at index 0 and a byte array at index 1. The message stays readable even if
  ''' slot 1 is Nothing.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class RM_Statistika2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
      Get
        Me.RaiseExceptionIfNecessary()
        ' CType to Byte() is a reference cast, so an array of another element type throws
        ' InvalidCastException here.
        Return CType(Me.results(1), Byte())
      End Get
    End Property
  End Class

  ''' <summary>
  ''' The same message-then-bytes layout as the class above, read from indexes 0 and 1.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class RM_Statistika3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As Byte()
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(1), Byte())
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A single string at index 0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class RM_Statistika_Prepare2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A string message at index 0 and an Integer at index 1.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class InventuraPeriodicna_NovaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property sMessage() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property Result() As Integer
      Get
        Me.RaiseExceptionIfNecessary()
        ' Nothing in slot 1 converts to 0, which cannot be told apart from a real zero result.
        Return CType(Me.results(1), Integer)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A single string at index 0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class InventuraPeriodicna_BrisiZagCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A single string at index 0, with the same access rules through RaiseExceptionIfNecessary.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class InventuraPeriodicna_BrisiStaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A single string at index 0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class InventuraPeriodicna_SnimiSveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class

  ''' <summary>
  ''' A single string at index 0.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThroughAttribute(),
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
  Public Class Sigurica_NCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
      MyBase.New(exception, cancelled, userState)
      Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
      Get
        Me.RaiseExceptionIfNecessary()
        ' As everywhere in this namespace, the cast runs only after the error and cancellation
        ' checks pass.
        Return CType(Me.results(0), String)
      End Get
    End Property
  End Class


End Namespace
