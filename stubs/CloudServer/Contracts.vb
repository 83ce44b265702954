' Stand-in cloud server: reads the operations of every service contract from the program's own
' assembly, so that each answer has the declared return type, ByRef values and message shape.
Imports System.Reflection
Imports System.ServiceModel

Public Class Parametar
    Public Name As String
    Public Type As Type
    Public IsByRef As Boolean
End Class

Public Class Operacija
    Public Contract As String          ' interface name, e.g. ICloudRM
    Public Name As String              ' operation name, e.g. Obrazac1450_Snimi
    Public Action As String
    Public Namespace_ As String
    Public Params As New List(Of Parametar)
    Public ReturnType As Type          ' Nothing for a Sub
    Public XmlFormat As Boolean        ' XmlSerializerFormat instead of DataContractSerializer
    Public IsOneWay As Boolean
End Class

Public Class Contracts

    Private ReadOnly _poAkciji As New Dictionary(Of String, Operacija)(StringComparer.Ordinal)

    Public Sub New(asm As Assembly)
        Dim tipovi As Type()
        Try
            tipovi = asm.GetTypes()
        Catch ex As ReflectionTypeLoadException
            tipovi = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
        End Try
        For Each t In tipovi
            If Not t.IsInterface Then Continue For
            Dim sc = t.GetCustomAttribute(Of ServiceContractAttribute)()
            If sc Is Nothing Then Continue For
            Dim ns = If(String.IsNullOrEmpty(sc.Namespace), "http://tempuri.org/", sc.Namespace)
            Dim ime = If(String.IsNullOrEmpty(sc.Name), t.Name, sc.Name)
            Dim xmlIface = t.GetCustomAttribute(Of XmlSerializerFormatAttribute)() IsNot Nothing
            For Each m In t.GetMethods()
                Dim oc = m.GetCustomAttribute(Of OperationContractAttribute)()
                If oc Is Nothing Then Continue For
                Dim op As New Operacija With {.Contract = ime, .Namespace_ = ns, .IsOneWay = oc.IsOneWay,
                    .XmlFormat = xmlIface OrElse m.GetCustomAttribute(Of XmlSerializerFormatAttribute)() IsNot Nothing}
                Dim pars = m.GetParameters().ToList()
                If oc.AsyncPattern Then
                    ' Begin/End pair: the parameters come from Begin (less callback and state), the answer from End.
                    op.Name = If(String.IsNullOrEmpty(oc.Name), m.Name.Substring(5), oc.Name)
                    Dim kraj = t.GetMethod("End" & m.Name.Substring(5))
                    pars = pars.Take(pars.Count - 2).ToList()
                    If kraj IsNot Nothing Then
                        op.ReturnType = If(kraj.ReturnType Is GetType(Void), Nothing, kraj.ReturnType)
                        For Each p In kraj.GetParameters().Where(Function(x) x.ParameterType.IsByRef)
                            op.Params.Add(New Parametar With {.Name = p.Name, .Type = p.ParameterType.GetElementType(), .IsByRef = True})
                        Next
                    End If
                Else
                    op.Name = If(String.IsNullOrEmpty(oc.Name), m.Name, oc.Name)
                    op.ReturnType = If(m.ReturnType Is GetType(Void), Nothing, m.ReturnType)
                End If
                For Each p In pars
                    If op.Params.Any(Function(x) x.Name = p.Name) Then Continue For
                    Dim pt = If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType)
                    op.Params.Add(New Parametar With {.Name = p.Name, .Type = pt, .IsByRef = p.ParameterType.IsByRef})
                Next
                op.Action = If(String.IsNullOrEmpty(oc.Action), ns & ime & "/" & op.Name, oc.Action)
                ' Where an action is already read, the first operation found keeps it and the
                ' later one is dropped; WCF instead refuses a contract in which two operations
                ' share a name or action.
                If Not _poAkciji.ContainsKey(op.Action) Then _poAkciji.Add(op.Action, op)
            Next
        Next
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return _poAkciji.Count
        End Get
    End Property

    Public Function Nadji(akcija As String) As Operacija
        Dim op As Operacija = Nothing
        If Not _poAkciji.TryGetValue(akcija, op) AndAlso akcija.All(Function(z) AscW(z) < 256) Then
            ' The SOAPAction header is read as Latin-1; an action with letters such as š was sent in UTF-8.
            _poAkciji.TryGetValue(Text.Encoding.UTF8.GetString(Text.Encoding.GetEncoding(28591).GetBytes(akcija)), op)
        End If
        Return op
    End Function

End Class
