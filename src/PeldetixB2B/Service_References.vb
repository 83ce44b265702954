' Declares callback delegate types for an ASMX web service client, one per operation, used when
' those operations are called asynchronously and finish.
Option Strict On
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PeldetixB2B
    
    ''' <summary>
    ''' Each handler receives the object that raised the completion event and an argument object
    ''' named after the same operation, which carries the outcome of that finished call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetCategoriesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoriesListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsAvailabilityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsBarcodesCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsBarcodesCompletedEventArgs)
    
End Namespace
