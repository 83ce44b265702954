' Declares the handler signatures for the completion events of nine product queries made through a
' SOAP web-service client. Each signature pairs the sender with an event-args type named after its
' own operation, so a handler can read that call's result without casting.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PeldetixB2B
    
    ''' <summary>
    ''' Each delegate is tied to one args type. A handler written for one operation cannot be
    ''' attached to another operation's event, even though all nine share the sender and e shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsCategoryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsGalleryListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsGalleryListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsListCompletedEventArgs)
    
    ''' <summary>
    ''' The BySalesChannel price list has its own delegate, separate from the plain price list's.
    ''' Code that handles both needs two handlers, or one shared helper called from each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsPriceListBySalesChannelCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsPriceListBySalesChannelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsPriceListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsPriceListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsRelatedListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsRelatedListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsReplacementListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsReplacementListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsSpecificationCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsSpecificationCompletedEventArgs)
    
    ''' <summary>
    ''' The IceCat specification handler is likewise distinct from the plain specification handler.
    ''' Swapping them fails at compile time rather than at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub GetProductsSpecificationIceCatCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductsSpecificationIceCatCompletedEventArgs)
    
End Namespace
