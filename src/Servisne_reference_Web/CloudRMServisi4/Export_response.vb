' Carries a file name, an error message and a byte array for XML serialization in the service
' namespace. Each property raises PropertyChanged after storing its value. A Byte array property
' like base64Data is written by XmlSerializer as base64 text. RaisePropertyChanged is shared by
' all three setters and does nothing when no handler is attached.
Option Strict On
Option Explicit On

Imports LineWin
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace Global.Servisne_reference_Web.CloudRMServisi4
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThrough(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
	Partial Public Class Export_response
		
		Inherits Object
		
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private fileNameField As String
		
		Private errorMessageField As String
		
		''' <summary>
		''' Holds the array by reference. Changing its elements after assignment raises no
		''' notification, because only the setter raises one.
		''' </summary>
		Private base64DataField As Byte()
		
		Public Property fileName() As String
			Get
				Return Me.fileNameField
			End Get
			Set
				Me.fileNameField = value
				' The name string must match the property exactly, including lower-case
				' "fileName", or bindings keyed on the property ignore the event.
				Me.RaisePropertyChanged("fileName")
			End Set
		End Property
		
		Public Property errorMessage() As String
			Get
				Return Me.errorMessageField
			End Get
			Set
				Me.errorMessageField = value
				Me.RaisePropertyChanged("errorMessage")
			End Set
		End Property
		
		''' <summary>
		''' Replacing the whole array raises a notification, but editing elements through the
		''' reference the getter returns does not.
		''' </summary>
		Public Property base64Data() As Byte()
			Get
				Return Me.base64DataField
			End Get
			Set
				Me.base64DataField = value
				Me.RaisePropertyChanged("base64Data")
			End Set
		End Property
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			' Reads the hidden PropertyChangedEvent field once into a local, so the test and the
			' call use the same delegate even if handlers change concurrently.
			Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
			If (Not (propertyChanged) Is Nothing) Then
				' Invokes every attached handler with this object as the sender.
				propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
			End If
		End Sub
	End Class
	
End Namespace
