' Defines the request and response message bodies for one service operation. The request carries
' eleven parameters and the response carries a DataSet plus a string. Both classes use wrapped
' message contracts, so each body is one wrapper element whose children appear in the Order given
' on each field. Each class has an empty constructor for the serializer and a full constructor
' that copies every argument into the matching field. sMsg sits in both classes, so a value can be
' sent out and a value read back under the same name.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudRMServisi6
	
	''' <summary>
	''' IsWrapped with WrapperName makes the body a single element with that name, and the fields
	''' below become its children in the same XML namespace.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="GK_AnalizaRizikaPoGrupama", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class GK_AnalizaRizikaPoGrupamaRequest
		
		''' <summary>
		''' Order values 0 through 10 fix the element sequence. Renumbering or reusing a value
		''' changes the message shape that the other side expects.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public FirmaID As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public xNizPartnera As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public sNizObrJedPLU As String
		
		''' <summary>
		''' Date is a value type, so a request built with the empty constructor sends Date.MinValue
		''' unless this field is set.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public odDatuma As Date
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
		Public doDatuma As Date
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
		Public isPoDok As Boolean
		
		''' <summary>
		''' The four GrupaDo fields are Short, limited to -32768 through 32767. A larger Integer
		''' passed to the full constructor does not compile under Option Strict without an explicit
		''' conversion, and such a conversion overflows.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
		Public GrupaDo1 As Short
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
		Public GrupaDo2 As Short
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
		Public GrupaDo3 As Short
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=9)>  _
		Public GrupaDo4 As Short
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=10)>  _
		Public sMsg As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Copies each argument into the field of the same name. Me is needed because each
		''' parameter shadows its field.
		''' </summary>
		Public Sub New(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal sNizObrJedPLU As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short, ByVal sMsg As String)
			MyBase.New
			Me.FirmaID = FirmaID
			Me.xNizPartnera = xNizPartnera
			Me.sNizObrJedPLU = sNizObrJedPLU
			Me.odDatuma = odDatuma
			Me.doDatuma = doDatuma
			Me.isPoDok = isPoDok
			Me.GrupaDo1 = GrupaDo1
			Me.GrupaDo2 = GrupaDo2
			Me.GrupaDo3 = GrupaDo3
			Me.GrupaDo4 = GrupaDo4
			Me.sMsg = sMsg
		End Sub
	End Class
	
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="GK_AnalizaRizikaPoGrupamaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class GK_AnalizaRizikaPoGrupamaResponse
		
		''' <summary>
		''' Order 0 is the operation's result DataSet, and Order 1 is the sMsg element that comes
		''' back alongside it.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public GK_AnalizaRizikaPoGrupamaResult As System.Data.DataSet
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public sMsg As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Assigns the DataSet reference directly, without copying it.
		''' </summary>
		Public Sub New(ByVal GK_AnalizaRizikaPoGrupamaResult As System.Data.DataSet, ByVal sMsg As String)
			MyBase.New
			Me.GK_AnalizaRizikaPoGrupamaResult = GK_AnalizaRizikaPoGrupamaResult
			Me.sMsg = sMsg
		End Sub
	End Class
End Namespace
