' Stand-in cloud server: the store kept across starts. The server that Program.Main starts keeps it in a data folder
' (Store.PodaciFolder); the tests' servers keep nothing. After each operation the families whose data changed since they
' were last written (by a fingerprint of their tables, columns and rows, whichever part changed them) are written there as
' DataSet XML with their schema, in the form --seed reads (FOLDER/<Family>.xml for every company, FOLDER/<company>/<Family>.xml
' for one), and the uploaded documents as files (FOLDER/<company>/Dokumenti/<SubFolder/FileName, escaped>). At start they
' are read back after seed/ and --seed, each family in place of the one those gave.
Imports System.IO

Partial Public Class Store

    ' The data folder (Nothing: nothing is kept across starts), each family's fingerprint as last written or read
    ' (company|family), the families that could not be written (told once), and the documents as last written.
    Private _trajno As String
    Private ReadOnly _otisci As New Dictionary(Of String, Long)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _nezapisano As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _zapisaniDokumenti As New Dictionary(Of String, Byte())(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Where the stand-in's own start keeps its store: CloudServer/Podaci under the user's local application data (beside Posta).</summary>
    Public Shared ReadOnly Property PodaciFolder As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "CloudServer", "Podaci")
        End Get
    End Property

    ''' <summary>Reads back what the folder keeps (each family in place of the seeded one) and writes there after each operation from now on.</summary>
    Public Sub Trajno(folder As String)
        SyncLock _lock
            _trajno = folder
            Directory.CreateDirectory(folder)
            For Each d In {folder}.Concat(Directory.GetDirectories(folder))
                Dim firma = If(d = folder, "", Path.GetFileName(d))
                For Each f In Directory.GetFiles(d, "*.xml")
                    Dim ds As New DataSet()
                    Try
                        ds.ReadXml(f, XmlReadMode.ReadSchema)
                    Catch ex As Exception
                        Console.Error.WriteLine("CloudServer: " & f & " was not read: " & ex.Message)
                        Continue For
                    End Try
                    Kept(firma, Path.GetFileNameWithoutExtension(f), True)
                    _podaci(firma)(Path.GetFileNameWithoutExtension(f)) = ds
                Next
                If firma <> "" AndAlso Directory.Exists(Path.Combine(d, "Dokumenti")) Then
                    For Each f In Directory.GetFiles(Path.Combine(d, "Dokumenti"))
                        Dim kljuc = firma & "|" & Uri.UnescapeDataString(Path.GetFileName(f))
                        _dokumenti(kljuc) = File.ReadAllBytes(f)
                        _zapisaniDokumenti(kljuc) = _dokumenti(kljuc)
                    Next
                End If
            Next
            ' The volunteers' headers whose items were made before (Stalna.vb) do not get them again.
            For Each firma In _podaci.Keys
                Dim sta = Kept(firma, "VOLSta", False)
                If sta Is Nothing OrElse sta.Tables.Count = 0 OrElse Not sta.Tables(0).Columns.Contains("VZ_ID") Then Continue For
                For Each r As DataRow In sta.Tables(0).Rows
                    _volonterskiObracuni.Add(firma & "|" & Convert.ToString(r("VZ_ID")))
                Next
            Next
            For Each firma In _podaci
                For Each p In firma.Value
                    _otisci(firma.Key & "|" & p.Key) = Otisak(p.Value)
                Next
            Next
        End SyncLock
    End Sub

    ''' <summary>After an operation: writes to the data folder the families that changed and the documents uploaded or deleted since.</summary>
    Public Sub Zapisi()
        If _trajno Is Nothing Then Return
        SyncLock _lock
            Try
                For Each p In _podaci.SelectMany(Function(f) f.Value.Select(Function(x) Tuple.Create(f.Key, x.Key, x.Value))).ToList()
                    Dim kljuc = p.Item1 & "|" & p.Item2
                    Try
                        Dim novi = Otisak(p.Item3)
                        Dim prije As Long
                        If _otisci.TryGetValue(kljuc, prije) AndAlso prije = novi Then Continue For
                        Dim fajl = Path.Combine(_trajno, p.Item1, p.Item2 & ".xml")
                        Directory.CreateDirectory(Path.GetDirectoryName(fajl))
                        ' Written beside it first, then put in its place: a server stopped while writing leaves the last whole file.
                        p.Item3.WriteXml(fajl & ".tmp", XmlWriteMode.WriteSchema)
                        If File.Exists(fajl) Then File.Replace(fajl & ".tmp", fajl, Nothing) Else File.Move(fajl & ".tmp", fajl)
                        _otisci(kljuc) = novi
                    Catch ex As Exception
                        If _nezapisano.Add(kljuc) Then Console.Error.WriteLine("CloudServer: " & kljuc & " was not written to " & _trajno & ": " & ex.Message)
                    End Try
                Next
                ' A document of no company is not kept (its folder would read as a company's).
                Dim fajlDokumenta = Function(kljuc As String) Path.Combine(_trajno, kljuc.Substring(0, kljuc.IndexOf("|"c)), "Dokumenti", Uri.EscapeDataString(kljuc.Substring(kljuc.IndexOf("|"c) + 1)))
                For Each d In _dokumenti.Where(Function(x) Not x.Key.StartsWith("|") AndAlso (Not _zapisaniDokumenti.ContainsKey(x.Key) OrElse _zapisaniDokumenti(x.Key) IsNot x.Value)).ToList()
                    Directory.CreateDirectory(Path.GetDirectoryName(fajlDokumenta(d.Key)))
                    File.WriteAllBytes(fajlDokumenta(d.Key), If(d.Value, New Byte() {}))
                    _zapisaniDokumenti(d.Key) = d.Value
                Next
                For Each k In _zapisaniDokumenti.Keys.Where(Function(x) Not _dokumenti.ContainsKey(x)).ToList()
                    File.Delete(fajlDokumenta(k))
                    _zapisaniDokumenti.Remove(k)
                Next
            Catch ex As Exception
                ' The operation's answer stands; what is left unwritten is written after a later operation.
                Console.Error.WriteLine("CloudServer: the data folder " & _trajno & " was not written: " & ex.Message)
            End Try
        End SyncLock
    End Sub

    ''' <summary>A fingerprint of a family's tables, columns and rows (their values' hashes in order).</summary>
    Private Shared Function Otisak(ds As DataSet) As Long
        Dim h As Long = 17
        Dim dodaj = Sub(o As Object) h = (h * 31 + If(o Is Nothing, 0, o.GetHashCode())) Mod 72057594037927931L
        For Each t As DataTable In ds.Tables
            dodaj(t.TableName)
            For Each c As DataColumn In t.Columns
                dodaj(c.ColumnName) : dodaj(c.DataType.Name)
            Next
            dodaj(t.Rows.Count)
            For Each r As DataRow In t.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                For Each v In r.ItemArray
                    dodaj(v)
                Next
            Next
        Next
        Return h
    End Function

End Class
