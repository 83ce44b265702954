' Holds a two-string result, Error and Result, for XML serialization in the service namespace. It
' raises PropertyChanged whenever either property is set, so bound views can refresh. Each setter
' writes its backing field first and then notifies, so a handler that reads the property sees the
' new value.
Option Strict On
Option Explicit On

Imports LineWin
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace Global.Servisne_reference_Web.CloudRMServisi2
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Response
        
        Inherits Object
        
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ErrorField As String
        
        Private ResultField As String
        
        ''' <summary>
        ''' Brackets are needed because Error is a keyword in Visual Basic. The notification still
        ''' uses the plain name "Error".
        ''' </summary>
        Public Property [Error]() As String
            Get
                Return Me.ErrorField
            End Get
            Set
                Me.ErrorField = value
                ' Raised on every assignment, even when the new value equals the old one. The
                ' string must match the property name for bindings to react.
                Me.RaisePropertyChanged("Error")
            End Set
        End Property
        
        Public Property Result() As String
            Get
                Return Me.ResultField
            End Get
            Set
                Me.ResultField = value
                Me.RaisePropertyChanged("Result")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic stores the handlers of this event in a hidden field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local before testing it. A handler removed on another
            ' thread between the test and the call then cannot cause a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the call is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
