' Holds the Error and ComPort strings for XML serialization in the service namespace and raises
' PropertyChanged whenever either is set. Each setter stores its value before notifying, so
' handlers see the new value. The shared RaisePropertyChanged reads the handler list into a local
' first and skips the call when the list is empty.
Option Strict On
Option Explicit On

Imports LineWin
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace Global.Servisne_reference_Web.CloudServisiEtiketa
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Response
        
        Inherits Object
        
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ErrorField As String
        
        Private ComPortField As String
        
        ''' <summary>
        ''' Bracketed because Error is a Visual Basic keyword. The event uses the plain name
        ''' "Error".
        ''' </summary>
        Public Property [Error]() As String
            Get
                Return Me.ErrorField
            End Get
            Set
                Me.ErrorField = value
                ' Raised on every assignment, whether or not the value changed.
                Me.RaisePropertyChanged("Error")
            End Set
        End Property
        
        Public Property ComPort() As String
            Get
                Return Me.ComPortField
            End Get
            Set
                Me.ComPortField = value
                ' The name passed here must stay in step with the property name, or bindings on
                ' ComPort are not refreshed.
                Me.RaisePropertyChanged("ComPort")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The hidden PropertyChangedEvent field is copied to a local. A handler removed on
            ' another thread after the Nothing check therefore cannot cause a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Called only when at least one handler is attached. It passes this object and the
                ' changed property's name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
