' Defines wrapped request and response message bodies for four service operations. Each pair is a
' request class whose fields become the ordered children of a named wrapper element, and a
' response class holding the operation's result in Order 0, followed by fields that echo names
' from the request. Every class has a parameterless constructor for the serializer and a full
' constructor that copies its arguments field by field. Several rf fields, and the three Sklad
' fields, appear in both the request and response of the same operation, so values can travel out
' and back by name. Their Order numbers differ between the two directions.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudServisiVozila
	
	''' <summary>
	''' Request body of four elements: a string, an integer, a DataSet and a message string, in
	''' Orders 0 to 3.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Vozila_Snimi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Vozila_SnimiRequest
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public FirmaID As String
		
		''' <summary>
		''' Sent as-is. Nothing in this class checks or defaults its value, and the empty
		''' constructor leaves it at 0.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public ID_MinusJedanNovi As Integer
		
		''' <summary>
		''' The DataSet goes into the message body by reference. Changes to it after the request is
		''' built but before it is sent would be included.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public DS As System.Data.DataSet
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public sMessage As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Full constructor. The argument order matches the Order values 0 to 3.
		''' </summary>
		Public Sub New(ByVal FirmaID As String, ByVal ID_MinusJedanNovi As Integer, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
			MyBase.New
			Me.FirmaID = FirmaID
			Me.ID_MinusJedanNovi = ID_MinusJedanNovi
			Me.DS = DS
			Me.sMessage = sMessage
		End Sub
	End Class
	
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Vozila_SnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Vozila_SnimiResponse
		
		''' <summary>
		''' The result is an Integer at Order 0, and sMessage follows at Order 1. Callers read both
		''' fields from the same response object.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public Vozila_SnimiResult As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public sMessage As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Sub New(ByVal Vozila_SnimiResult As Integer, ByVal sMessage As String)
			MyBase.New
			Me.Vozila_SnimiResult = Vozila_SnimiResult
			Me.sMessage = sMessage
		End Sub
	End Class
	
	''' <summary>
	''' Request carrying nine elements. After FirmaID and AutoID come seven rf fields that have the
	''' same names as fields in the response class below.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Nalozi_GetVozilo", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Nalozi_GetVoziloRequest
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public FirmaID As String
		
		''' <summary>
		''' Integer key sent in Order 1. The empty constructor leaves it at 0.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public AutoID As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public rfVoziloOpis As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public rfKupacSifra As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
		Public rfKupacNaziv As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
		Public rfVozac As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
		Public rfServisna As String
		
		''' <summary>
		''' A Date value type. It is sent as Date.MinValue unless assigned, because it cannot hold
		''' Nothing.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
		Public rfZadnjiServis As Date
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
		Public rfNeuradjeno As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Argument order matches the field Order values, from FirmaID at 0 to rfNeuradjeno at 8.
		''' </summary>
		Public Sub New(ByVal FirmaID As String, ByVal AutoID As Integer, ByVal rfVoziloOpis As String, ByVal rfKupacSifra As String, ByVal rfKupacNaziv As String, ByVal rfVozac As String, ByVal rfServisna As String, ByVal rfZadnjiServis As Date, ByVal rfNeuradjeno As String)
			MyBase.New
			Me.FirmaID = FirmaID
			Me.AutoID = AutoID
			Me.rfVoziloOpis = rfVoziloOpis
			Me.rfKupacSifra = rfKupacSifra
			Me.rfKupacNaziv = rfKupacNaziv
			Me.rfVozac = rfVozac
			Me.rfServisna = rfServisna
			Me.rfZadnjiServis = rfZadnjiServis
			Me.rfNeuradjeno = rfNeuradjeno
		End Sub
	End Class
	
	''' <summary>
	''' The result string takes Order 0, so each rf field sits one position earlier than in the
	''' request. For example, rfVoziloOpis is Order 2 in the request and Order 1 here, and
	''' rfNeuradjeno moves from 8 to 7. Each class's numbering has to stay consistent with the
	''' message shape the other side sends or expects.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Nalozi_GetVoziloResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Nalozi_GetVoziloResponse
		
		''' <summary>
		''' String result, unlike the Integer result of the lookup-by-Tablica response below, even
		''' though both share the same rf fields.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public Nalozi_GetVoziloResult As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public rfVoziloOpis As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public rfKupacSifra As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public rfKupacNaziv As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
		Public rfVozac As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
		Public rfServisna As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
		Public rfZadnjiServis As Date
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
		Public rfNeuradjeno As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Sub New(ByVal Nalozi_GetVoziloResult As String, ByVal rfVoziloOpis As String, ByVal rfKupacSifra As String, ByVal rfKupacNaziv As String, ByVal rfVozac As String, ByVal rfServisna As String, ByVal rfZadnjiServis As Date, ByVal rfNeuradjeno As String)
			MyBase.New
			Me.Nalozi_GetVoziloResult = Nalozi_GetVoziloResult
			Me.rfVoziloOpis = rfVoziloOpis
			Me.rfKupacSifra = rfKupacSifra
			Me.rfKupacNaziv = rfKupacNaziv
			Me.rfVozac = rfVozac
			Me.rfServisna = rfServisna
			Me.rfZadnjiServis = rfZadnjiServis
			Me.rfNeuradjeno = rfNeuradjeno
		End Sub
	End Class
	
	''' <summary>
	''' Same field set as the request above, except that the second element is the string Tablica
	''' instead of the Integer AutoID. The rf fields keep Orders 2 through 8.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Nalozi_GetVoziloByTablica", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Nalozi_GetVoziloByTablicaRequest
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public FirmaID As String
		
		''' <summary>
		''' Sent at Order 1. No format or emptiness check happens here.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public Tablica As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public rfVoziloOpis As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public rfKupacSifra As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
		Public rfKupacNaziv As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
		Public rfVozac As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
		Public rfServisna As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
		Public rfZadnjiServis As Date
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
		Public rfNeuradjeno As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Sub New(ByVal FirmaID As String, ByVal Tablica As String, ByVal rfVoziloOpis As String, ByVal rfKupacSifra As String, ByVal rfKupacNaziv As String, ByVal rfVozac As String, ByVal rfServisna As String, ByVal rfZadnjiServis As Date, ByVal rfNeuradjeno As String)
			MyBase.New
			Me.FirmaID = FirmaID
			Me.Tablica = Tablica
			Me.rfVoziloOpis = rfVoziloOpis
			Me.rfKupacSifra = rfKupacSifra
			Me.rfKupacNaziv = rfKupacNaziv
			Me.rfVozac = rfVozac
			Me.rfServisna = rfServisna
			Me.rfZadnjiServis = rfZadnjiServis
			Me.rfNeuradjeno = rfNeuradjeno
		End Sub
	End Class
	
	''' <summary>
	''' Mirrors the other vehicle response, with the result at Order 0 and the rf fields at 1
	''' through 7. Only the result type differs.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Nalozi_GetVoziloByTablicaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Nalozi_GetVoziloByTablicaResponse
		
		''' <summary>
		''' Integer result. The empty constructor leaves it at 0, and a response with the element
		''' missing keeps that value.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public Nalozi_GetVoziloByTablicaResult As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public rfVoziloOpis As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public rfKupacSifra As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public rfKupacNaziv As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
		Public rfVozac As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
		Public rfServisna As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
		Public rfZadnjiServis As Date
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
		Public rfNeuradjeno As String
		
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Sub New(ByVal Nalozi_GetVoziloByTablicaResult As Integer, ByVal rfVoziloOpis As String, ByVal rfKupacSifra As String, ByVal rfKupacNaziv As String, ByVal rfVozac As String, ByVal rfServisna As String, ByVal rfZadnjiServis As Date, ByVal rfNeuradjeno As String)
			MyBase.New
			Me.Nalozi_GetVoziloByTablicaResult = Nalozi_GetVoziloByTablicaResult
			Me.rfVoziloOpis = rfVoziloOpis
			Me.rfKupacSifra = rfKupacSifra
			Me.rfKupacNaziv = rfKupacNaziv
			Me.rfVozac = rfVozac
			Me.rfServisna = rfServisna
			Me.rfZadnjiServis = rfZadnjiServis
			Me.rfNeuradjeno = rfNeuradjeno
		End Sub
	End Class
	
	''' <summary>
	''' Request of eight elements. FirmaID, ZagID, Izdatnica_Nula_RN, Jezik and ObjekatID are sent
	''' only, while SkladVel, SkladMal and SkladRD also come back in the response.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Report_RadniNalog", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Report_RadniNalogRequest
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public FirmaID As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public ZagID As Integer
		
		''' <summary>
		''' Integer sent at Order 2 with no range check here.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public Izdatnica_Nula_RN As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public Jezik As String
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
		Public ObjekatID As Integer
		
		''' <summary>
		''' The three Sklad integers occupy Orders 5 to 7 here, but 1 to 3 in the response, because
		''' the response puts its DataSet first.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
		Public SkladVel As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
		Public SkladMal As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
		Public SkladRD As Integer
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Copies all eight arguments. Their positional order matches the Order values, so swapping
		''' two Integer arguments compiles but sends the wrong values.
		''' </summary>
		Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Izdatnica_Nula_RN As Integer, ByVal Jezik As String, ByVal ObjekatID As Integer, ByVal SkladVel As Integer, ByVal SkladMal As Integer, ByVal SkladRD As Integer)
			MyBase.New
			Me.FirmaID = FirmaID
			Me.ZagID = ZagID
			Me.Izdatnica_Nula_RN = Izdatnica_Nula_RN
			Me.Jezik = Jezik
			Me.ObjekatID = ObjekatID
			Me.SkladVel = SkladVel
			Me.SkladMal = SkladMal
			Me.SkladRD = SkladRD
		End Sub
	End Class
	
	''' <summary>
	''' Response with a DataSet at Order 0, followed by the three Sklad integers that share names
	''' with request fields.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.MessageContractAttribute(WrapperName:="Report_RadniNalogResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=True)>  _
	Public Class Report_RadniNalogResponse
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
		Public Report_RadniNalogResult As System.Data.DataSet
		
		''' <summary>
		''' Integer at Order 1. It stays 0 after the empty constructor if the message lacks this
		''' element.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
		Public SkladVel As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
		Public SkladMal As Integer
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
		Public SkladRD As Integer
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Assigns the DataSet reference and the three integers. No copy of the DataSet is made.
		''' </summary>
		Public Sub New(ByVal Report_RadniNalogResult As System.Data.DataSet, ByVal SkladVel As Integer, ByVal SkladMal As Integer, ByVal SkladRD As Integer)
			MyBase.New
			Me.Report_RadniNalogResult = Report_RadniNalogResult
			Me.SkladVel = SkladVel
			Me.SkladMal = SkladMal
			Me.SkladRD = SkladRD
		End Sub
	End Class
End Namespace
