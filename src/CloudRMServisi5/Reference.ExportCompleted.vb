' Exposes the outcome of several asynchronous service calls to completion handlers, one event-args
' class per call, all of the same shape. Each constructor passes the error, cancellation flag and
' caller token to AsyncCompletedEventArgs and keeps the raw results array. Each typed property
' first asks the base class to rethrow any failure, then casts one fixed slot of that array. The
' slot layout differs between classes: one string in slot 0, a string plus a DataSet, or a file
' name, a message and a byte array. That makes the slot index each property reads the detail to
' keep in step with whatever fills the array.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudRMServisi5
	
	''' <summary>
	''' Completion data for a call that returns three values: slot 0 is the file name, slot 1 the
	''' message text and slot 2 the byte payload. The object is built once, and its properties only
	''' read from it.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
	Public Class Export_Symerex_Delivery_PlacesCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		''' <summary>
		''' Holds the array passed to the constructor by reference, so any later change the caller
		''' makes to its elements shows through the properties. Nothing here checks its length, so
		''' an array shorter than the highest index read throws IndexOutOfRangeException on that
		''' property.
		''' </summary>
		Private results() As Object
		
		''' <summary>
		''' The base constructor records the error, the cancelled flag and the user state. The
		''' base-class Error, Cancelled and UserState properties then report those values, and
		''' RaiseExceptionIfNecessary in the getters depends on them.
		''' </summary>
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property FileName() As String
			Get
				' RaiseExceptionIfNecessary throws InvalidOperationException if the call was
				' cancelled, or a TargetInvocationException wrapping the stored error if one was
				' given. Results are therefore never handed out for a failed or cancelled call,
				' and handlers should check Error or Cancelled before reading.
				Me.RaiseExceptionIfNecessary
				' Option Strict requires an explicit conversion from Object. A slot holding
				' Nothing gives Nothing, and a slot holding a non-string value throws
				' InvalidCastException.
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				' Slot 1 is the message. Swapping indices with FileName compiles without error,
				' since both are strings, but it would silently return the wrong value.
				Return CType(Me.results(1),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As Byte()
			Get
				Me.RaiseExceptionIfNecessary
				' Slot 2 must hold a Byte array. The reference is returned as is, so a handler
				' that edits the array changes what later reads of this property see.
				Return CType(Me.results(2),Byte())
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Same three-slot layout as the class above: file name at 0, message at 1, bytes at 2. Each
	''' getter rethrows a stored failure before reading its slot.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_Symerex_Distributor_WarehousesCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property FileName() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As Byte()
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(2),Byte())
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Three-slot layout again: string, string, Byte array at indices 0, 1 and 2.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_Symerex_MaterialsCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property FileName() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As Byte()
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(2),Byte())
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Three-slot layout. A results array of length 2 would make FileName and sMessage work while
	''' Result throws IndexOutOfRangeException.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_Symerex_StockCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property FileName() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As Byte()
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(2),Byte())
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Three-slot layout, read only after the base class confirms that the call neither failed nor
	''' was cancelled.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_Symerex_TurnoverCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property FileName() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As Byte()
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(2),Byte())
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Only slot 0 is read here, as a string. Extra array elements are ignored, and an empty array
	''' throws IndexOutOfRangeException on Result.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Symerex_Uskladjivanje_RokovaCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				' Cancelled or failed calls throw from the previous line before this cast runs, so
				' Nothing here means the call succeeded but the slot was empty.
				Return CType(Me.results(0),String)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Two-slot layout: the message moves to slot 0 and the Result, now a DataSet, sits at slot 1.
	''' A three-slot class uses index 1 for the message, but here index 1 is the DataSet.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_BrineDor_FSCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				' Slot 0 is the message in this two-slot class.
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As System.Data.DataSet
			Get
				Me.RaiseExceptionIfNecessary
				' Converting slot 1 to DataSet throws InvalidCastException if the slot holds a
				' string or a byte array. It would do so if the array were filled in the
				' three-slot order.
				Return CType(Me.results(1),System.Data.DataSet)
			End Get
		End Property
	End Class
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_BrineDor_ERPCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As System.Data.DataSet
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),System.Data.DataSet)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Single-slot layout like the one above: Result is the string at index 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_Symerex_FTPCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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
	''' Two-slot layout: message string at 0, DataSet at 1.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_BrineDor_Plant_CustomerCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As System.Data.DataSet
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),System.Data.DataSet)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Two-slot layout: message string at 0, DataSet at 1. Properties rethrow a stored failure
	''' first.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_BrineDor_Plant_Customer_LocationCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As System.Data.DataSet
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),System.Data.DataSet)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Three-slot layout matching the other byte-returning classes: file name 0, message 1, bytes
	''' 2.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_Symerex_Turnover2CompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property FileName() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(1),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As Byte()
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(2),Byte())
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Two-slot layout: message string at 0, DataSet at 1.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class Export_PeldaNia_PostingsCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property sMessage() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),String)
			End Get
		End Property
		
		Public ReadOnly Property Result() As System.Data.DataSet
			Get
				Me.RaiseExceptionIfNecessary
				' Returns the DataSet by reference, so table or row changes a handler makes
				' persist on this object for any later reader.
				Return CType(Me.results(1),System.Data.DataSet)
			End Get
		End Property
	End Class
End Namespace
