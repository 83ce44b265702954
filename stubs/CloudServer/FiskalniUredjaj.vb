' Stand-in for an NSC fiscal printer (not the cloud server's): it takes the command file a till copies into its out
' folder (Prodaja.txt, classNSCtxt/classConfig) and answers in Odgovor.txt in its in folder, as the printer does.
Public Class FiskalniUredjaj
    Implements IDisposable

    Private ReadOnly _out As String
    Private ReadOnly _in As String
    Private ReadOnly _timer As System.Threading.Timer
    Private _brojRacuna As Integer

    ''' <summary>The printer reading OutFolder and answering in InFolder; its receipts are numbered from 1.</summary>
    Public Sub New(OutFolder As String, InFolder As String)
        _out = OutFolder
        _in = InFolder
        _timer = New System.Threading.Timer(AddressOf Procitaj, Nothing, 100, 100)
    End Sub

    ''' <summary>
    ''' A receipt file that is there is taken (and removed, as the printer takes it): each command is answered with its
    ''' line and status 0; closing the receipt (56) also with the receipt's number, counted by the printer, and 0 refunds.
    ''' </summary>
    Private Sub Procitaj(stanje As Object)
        Dim fajl = IO.Path.Combine(_out, "Prodaja.txt")
        If Not IO.File.Exists(fajl) Then Return
        Dim linije As String()
        Try
            linije = IO.File.ReadAllLines(fajl)
            IO.File.Delete(fajl)
        Catch ex As IO.IOException
            Return
        End Try
        Dim odgovor As New Text.StringBuilder
        For Each l In linije.Where(Function(x) x.Trim <> "")
            If l.StartsWith("56,") Then
                _brojRacuna += 1
                odgovor.AppendLine(l & "0," & _brojRacuna & ",0;")
            Else
                odgovor.AppendLine(l & "0;")
            End If
        Next
        IO.File.WriteAllText(IO.Path.Combine(_in, "Odgovor.txt"), odgovor.ToString())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub

End Class
