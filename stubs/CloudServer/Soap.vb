' Stand-in cloud server: plain SOAP over HTTP, the shape that the program's clients (basicHttpBinding)
' send and read: a wrapper element per operation, its Result and ByRef values, message contracts with
' header and body members.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Public Class Zahtjev
    Public Action As String
    Public EnvelopeNs As String
    Public ReadOnly Elementi As New Dictionary(Of String, XmlElement)(StringComparer.OrdinalIgnoreCase)

    Public Shared Function Procitaj(tijelo As Stream, soapAction As String, contentType As String) As Zahtjev
        Dim doc As New XmlDocument()
        doc.Load(tijelo)
        Dim z As New Zahtjev With {.EnvelopeNs = doc.DocumentElement.NamespaceURI}
        z.Action = If(soapAction, "").Trim(""""c)
        If z.Action = "" AndAlso contentType IsNot Nothing AndAlso contentType.Contains("action=") Then
            z.Action = contentType.Substring(contentType.IndexOf("action=") + 7).Split(";"c)(0).Trim(""""c)
        End If
        For Each dio In doc.DocumentElement.ChildNodes.OfType(Of XmlElement)()
            For Each el In dio.ChildNodes.OfType(Of XmlElement)()
                If dio.LocalName = "Header" AndAlso el.LocalName = "Action" AndAlso z.Action = "" Then z.Action = el.InnerText.Trim()
                Dodaj(z, el)
                If dio.LocalName = "Body" Then
                    For Each clan In el.ChildNodes.OfType(Of XmlElement)()
                        Dodaj(z, clan)
                    Next
                End If
            Next
        Next
        Return z
    End Function

    Private Shared Sub Dodaj(z As Zahtjev, el As XmlElement)
        ' Names are matched without regard to case or namespace, and only the first element of a
        ' name is kept, so a later element of the same local name is dropped; XML itself treats
        ' names as case-sensitive and namespace-qualified.
        If Not z.Elementi.ContainsKey(el.LocalName) Then z.Elementi.Add(el.LocalName, el)
    End Sub
End Class

Public Module Soap

    Private Const XSI As String = "http://www.w3.org/2001/XMLSchema-instance"

    ' An XmlSerializer with its own root is built anew for every call unless it is kept. It is made under the lock that
    ' the program's service clients take to make theirs (the XmlSerializer type): Mono compiling two at once in one
    ' process, the tests' with the server in it, crashed or failed.
    Private ReadOnly _serializeri As New Dictionary(Of String, XmlSerializer)

    Private Function Serializer(t As Type, ime As String, ns As String) As XmlSerializer
        Dim kljuc = t.AssemblyQualifiedName & "|" & ime & "|" & ns
        SyncLock GetType(XmlSerializer)
            If Not _serializeri.ContainsKey(kljuc) Then _serializeri(kljuc) = New XmlSerializer(t, New XmlRootAttribute(ime) With {.Namespace = ns})
            Return _serializeri(kljuc)
        End SyncLock
    End Function

    Public Function Vrijednost(el As XmlElement, t As Type, xmlFormat As Boolean) As Object
        If el Is Nothing OrElse el.GetAttribute("nil", XSI) = "true" Then Return Nothing
        Try
            If xmlFormat Then
                Dim xs = Serializer(t, el.LocalName, el.NamespaceURI)
                ' Used under the same lock: its first use reads the compiled assembly, which crashed Mono while another
                ' thread compiled one.
                SyncLock GetType(XmlSerializer)
                    Return xs.Deserialize(New XmlNodeReader(el))
                End SyncLock
            End If
            Return New DataContractSerializer(t).ReadObject(New XmlNodeReader(el), False)
        Catch ex As Exception
            ' A value that cannot be read is written to the console and becomes Nothing, so the
            ' call still goes ahead with that argument missing, where WCF's own deserialization
            ' would fail the call with a fault.
            Console.Error.WriteLine("  cannot read " & el.LocalName & " as " & t.Name & ": " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public Sub Pisi(w As XmlWriter, ime As String, ns As String, t As Type, vrijednost As Object, xmlFormat As Boolean)
        If t Is GetType(Stream) Then
            ' A streamed body member: the file's bytes as the element's base64 content.
            Dim bajtovi = If(vrijednost Is Nothing, New Byte() {}, CType(vrijednost, MemoryStream).ToArray())
            w.WriteStartElement(ime, ns)
            w.WriteBase64(bajtovi, 0, bajtovi.Length)
            w.WriteEndElement()
        ElseIf xmlFormat Then
            Dim xs = Serializer(t, ime, ns)
            SyncLock GetType(XmlSerializer)
                xs.Serialize(w, vrijednost)
            End SyncLock
        Else
            Dim dcs As New DataContractSerializer(t, ime, ns)
            dcs.WriteObject(w, vrijednost)
        End If
    End Sub

    ''' <summary>The members of a message contract type: (name, namespace, type, is header, field or property).</summary>
    Public Function Clanovi(t As Type) As List(Of Tuple(Of String, String, Type, Boolean, MemberInfo))
        Dim lista As New List(Of Tuple(Of String, String, Type, Boolean, MemberInfo))
        For Each m In t.GetMembers(BindingFlags.Public Or BindingFlags.Instance)
            Dim tip As Type = If(TypeOf m Is FieldInfo, CType(m, FieldInfo).FieldType, If(TypeOf m Is PropertyInfo, CType(m, PropertyInfo).PropertyType, Nothing))
            If tip Is Nothing Then Continue For
            Dim h = m.GetCustomAttribute(Of MessageHeaderAttribute)()
            Dim b = m.GetCustomAttribute(Of MessageBodyMemberAttribute)()
            If h IsNot Nothing Then
                lista.Add(Tuple.Create(If(String.IsNullOrEmpty(h.Name), m.Name, h.Name), If(h.Namespace, "http://tempuri.org/"), tip, True, m))
            ElseIf b IsNot Nothing Then
                lista.Add(Tuple.Create(If(String.IsNullOrEmpty(b.Name), m.Name, b.Name), If(b.Namespace, "http://tempuri.org/"), tip, False, m))
            End If
        Next
        Return lista
    End Function

    Public Function JeMessageContract(t As Type) As Boolean
        Return t IsNot Nothing AndAlso t.GetCustomAttribute(Of MessageContractAttribute)() IsNot Nothing
    End Function

    ''' <summary>Writes the reply envelope: values holds the Result (key "") and the ByRef values by name.</summary>
    Public Function Odgovor(op As Operacija, envelopeNs As String, vrijednosti As Dictionary(Of String, Object)) As Byte()
        Dim ms As New MemoryStream()
        Dim w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False), .OmitXmlDeclaration = True})
        w.WriteStartElement("s", "Envelope", envelopeNs)
        Dim mc = JeMessageContract(op.ReturnType)
        Dim rezultat As Object = Nothing
        vrijednosti.TryGetValue("", rezultat)
        If mc Then
            w.WriteStartElement("s", "Header", envelopeNs)
            For Each c In Clanovi(op.ReturnType).Where(Function(x) x.Item4)
                Pisi(w, c.Item1, c.Item2, c.Item3, Procitaj(c.Item5, rezultat), op.XmlFormat)
            Next
            w.WriteEndElement()
        End If
        w.WriteStartElement("s", "Body", envelopeNs)
        If mc Then
            Dim a = op.ReturnType.GetCustomAttribute(Of MessageContractAttribute)()
            If a.IsWrapped Then w.WriteStartElement(If(a.WrapperName, op.ReturnType.Name), If(a.WrapperNamespace, op.Namespace_))
            For Each c In Clanovi(op.ReturnType).Where(Function(x) Not x.Item4)
                Pisi(w, c.Item1, c.Item2, c.Item3, Procitaj(c.Item5, rezultat), op.XmlFormat)
            Next
            If a.IsWrapped Then w.WriteEndElement()
        Else
            w.WriteStartElement(op.Name & "Response", op.Namespace_)
            If op.ReturnType IsNot Nothing Then Pisi(w, op.Name & "Result", op.Namespace_, op.ReturnType, rezultat, op.XmlFormat)
            For Each p In op.Params.Where(Function(x) x.IsByRef)
                Dim v As Object = Nothing
                vrijednosti.TryGetValue(p.Name, v)
                Pisi(w, p.Name, op.Namespace_, p.Type, v, op.XmlFormat)
            Next
            w.WriteEndElement()
        End If
        w.WriteEndElement()
        w.WriteEndElement()
        w.Flush()
        Return ms.ToArray()
    End Function

    Public Function Greska(envelopeNs As String, poruka As String) As Byte()
        Dim ms As New MemoryStream()
        Dim w = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False), .OmitXmlDeclaration = True})
        Dim soap12 = envelopeNs.Contains("2003/05")
        w.WriteStartElement("s", "Envelope", envelopeNs)
        w.WriteStartElement("s", "Body", envelopeNs)
        w.WriteStartElement("s", "Fault", envelopeNs)
        If soap12 Then
            w.WriteStartElement("s", "Code", envelopeNs) : w.WriteElementString("s", "Value", envelopeNs, "s:Receiver") : w.WriteEndElement()
            w.WriteStartElement("s", "Reason", envelopeNs) : w.WriteStartElement("s", "Text", envelopeNs) : w.WriteAttributeString("xml", "lang", Nothing, "en") : w.WriteString(poruka) : w.WriteEndElement() : w.WriteEndElement()
        Else
            w.WriteElementString("faultcode", "s:Server")
            w.WriteElementString("faultstring", poruka)
        End If
        w.WriteEndElement() : w.WriteEndElement() : w.WriteEndElement()
        w.Flush()
        Return ms.ToArray()
    End Function

    Public Function Procitaj(m As MemberInfo, o As Object) As Object
        If o Is Nothing Then Return Nothing
        If TypeOf m Is FieldInfo Then Return CType(m, FieldInfo).GetValue(o)
        Return CType(m, PropertyInfo).GetValue(o)
    End Function

    Public Sub Postavi(m As MemberInfo, o As Object, v As Object)
        If TypeOf m Is FieldInfo Then CType(m, FieldInfo).SetValue(o, v) Else CType(m, PropertyInfo).SetValue(o, v)
    End Sub

End Module
