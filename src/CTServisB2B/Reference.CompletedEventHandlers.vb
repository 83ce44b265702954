' Declares the callback types for the four asynchronous CTServisB2B operations. Each handler gets
' the sender and an event-args object made for that one operation, so a subscriber reads that
' operation's outcome from e.
Option Strict On
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CTServisB2B
    
    ''' <summary>
    ''' Each handler is tied to its own args class. One method can serve two of these events only if
    ''' its second parameter is a type both args classes convert to, such as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetCTProductsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCTProductsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetCTProductGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCTProductGroupsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetCTProducts_WithAttributesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCTProducts_WithAttributesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetCTProductGroups_WithAttributesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCTProductGroups_WithAttributesCompletedEventArgs)
    
End Namespace
