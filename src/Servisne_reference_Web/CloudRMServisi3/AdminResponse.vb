' Holds a single Error string for XML serialization in the service namespace and raises
' PropertyChanged when it is set. The setter stores the value first and then notifies, so handlers
' read the updated value. RaisePropertyChanged works from a local copy of the handler list and
' does nothing when no handler is attached.
Option Strict On
Option Explicit On

Imports LineWin
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace Global.Servisne_reference_Web.CloudRMServisi3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class AdminResponse
        
        Inherits Object
        
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ErrorField As String
        
        ''' <summary>
        ''' Bracketed because Error is a Visual Basic keyword. The notification name below is the
        ''' unbracketed "Error".
        ''' </summary>
        Public Property [Error]() As String
            Get
                Return Me.ErrorField
            End Get
            Set
                Me.ErrorField = value
                ' Notifies on every set, including one that assigns the same value or Nothing.
                Me.RaisePropertyChanged("Error")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden field behind the PropertyChanged event. Taking a
            ' local copy means a handler removed concurrently after the check is still safely
            ' invoked, with no null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this object, and the argument carries the name passed in by the
                ' setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
