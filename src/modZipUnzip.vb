' Moves DataSets and DataTables to and from zip archives and XML cache files under gMyDocFolder,
' mostly through temporary files that are deleted afterwards. The unzip routines take bytes, a
' stream or a file path and read entries with SharpZipLib's ZipInputStream. They either leave the
' extracted files in a firm subfolder or load the XML into a DataSet. The zip routines write XML
' or files into a ZipOutputStream at level 9. The cache routines keep one XML file per table name
' under gMyDocFolder & gFirmaGUID and use the file's last-write time as the cache date: the
' writers stamp it with a caller-given date, SamoOsvjeziDatumXMLFajlu restamps it, and
' ReadCacheXML rejects files older than the expiry. Most failures are swallowed or shown in a
' message instead of being thrown.
Imports ICSharpCode.SharpZipLib.Zip.Compression.Streams
Imports System.IO
Imports ICSharpCode.SharpZipLib.Zip
Imports System.Text
Imports ICSharpCode.SharpZipLib
Imports ICSharpCode.SharpZipLib.Checksums
Imports LineWin.Generics
Imports LineWin.classNacinPlacanja
Imports System.Xml
Imports System.Threading

Module modZipUnzip

    ''' <summary>
    ''' Writes the zip bytes to SubFolder\Fajl under the firm folder, extracts every entry beside it
    ''' and then deletes the zip. fileName collects error lines, and they are shown through
    ''' MyNotePad only if at least one was added.
    ''' </summary>
    Friend Sub Unzip_data_UFolder(ByVal ba() As Byte, ByVal SubFolder As String, ByVal Fajl As String)
        Dim fileName As String = ""
        Dim sbFolder As String
        ' sbFolder is the full path of the zip file itself, not of a folder.
        sbFolder = gMyDocFolder & gFirmaGUID & "\" & SubFolder & "\" & Fajl

        Dim outputPath As String = String.Empty

        ' The subfolder is created first because File.Create below and every extracted file need
        ' it to exist.
        If Not Directory.Exists(gMyDocFolder & gFirmaGUID & "\" & SubFolder & "\") Then
            Directory.CreateDirectory(gMyDocFolder & gFirmaGUID & "\" & SubFolder & "\")
        End If

        ' An earlier zip with the same name is removed so File.Create starts from an empty file.
        If System.IO.File.Exists(sbFolder) Then
            Try
                IO.File.Delete(sbFolder)
            Catch ex As Exception
                fileName = "Ne moze se obrisati ZIP postojeci" & vbNewLine
            End Try
        End If

        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream(ba)
        Dim read As Integer
        Dim fs As System.IO.FileStream
        Dim buffer(2047) As Byte

        Dim _Ok As Boolean = True

        fs = System.IO.File.Create(sbFolder)

        Try
            ' Copies in 2048-byte chunks; the last pass writes zero bytes, which leaves the file
            ' unchanged.
            Do
                read = ms.Read(buffer, 0, 2048)
                fs.Write(buffer, 0, read)
            Loop Until read = 0
        Catch ex As Exception
            fileName = fileName & "Ne moze se zapisati novi zip" & vbNewLine
            _Ok = False
        Finally
            fs.Flush()
            fs.Close()
            fs.Dispose()
            ms.Dispose()
        End Try


        ' When the copy failed, nothing below runs, including the MyNotePad report of the messages
        ' gathered so far.
        If _Ok Then
            Dim fsz As System.IO.FileStream = New System.IO.FileStream(sbFolder, System.IO.FileMode.Open)
            Dim zipfile As ZipInputStream = New ZipInputStream(fsz)
            Dim zfile As ZipEntry

            zfile = zipfile.GetNextEntry
            Try
                Do While Not zfile Is Nothing
                    ' GetFileName drops any folder part of the entry name, so entries from
                    ' different archive folders land in the same subfolder and a later one with
                    ' the same name replaces an earlier one.
                    Dim out_name = System.IO.Path.GetFileName(zfile.Name)
                    Dim out_ext = System.IO.Path.GetExtension(out_name).Replace(".", "")

                    outputPath = gMyDocFolder & gFirmaGUID & "\" & SubFolder & "\" & out_name

                    Try
                        ' Attributes are reset to Normal first so a read-only file can still be
                        ' deleted.
                        If System.IO.File.Exists(outputPath) Then
                            System.IO.File.SetAttributes(outputPath, FileAttributes.Normal)
                            System.IO.File.Delete(outputPath)
                        End If

                    Catch ex As Exception
                        fileName &= "Ne moze se obrisati postojeci fajl " & out_name & vbNewLine
                        ' The entry has to be advanced before Continue Do, otherwise the loop
                        ' would test the same entry again without end.
                        zfile = zipfile.GetNextEntry 'koji se sve ne moze obrisati
                        Continue Do
                    End Try

                    ' FileMode.Create truncates, so the file receives only this entry's data.
                    fs = New FileStream(outputPath, System.IO.FileMode.Create)

                    read = 0

                    Try
                        Do
                            read = zipfile.Read(buffer, 0, 2048)
                            fs.Write(buffer, 0, read)
                        Loop Until read = 0

                    Catch ex As Exception
                        fileName &= "Greska u pisanju novog fajla : " & out_name & vbNewLine
                    Finally
                        fs.Flush()
                        fs.Close()
                        fs.Dispose()
                    End Try

                    zfile = zipfile.GetNextEntry

                Loop
            Catch ex As Exception
                fileName &= "Greska globalna u raspakivanju:  " & ex.Message & vbNewLine
            Finally
                If (Not zipfile Is Nothing) Then
                    zipfile.Close()

                    zipfile.Dispose()
                End If
            End Try

            ' The temporary zip is removed even when some entries failed; a failed delete only
            ' adds a message.
            Try
                If System.IO.File.Exists(sbFolder) Then
                    System.IO.File.Delete(sbFolder)
                End If
            Catch ex As Exception
                fileName &= "Ne moze se na kraju obrisati  ZIP " & vbNewLine
                Dim msg = ex.Message
            End Try


            If fileName <> "" Then
                MyNotePad(fileName)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies ms from its current position into a GUID-named temp zip and extracts the entries
    ''' directly into gMyDocFolder. It then loads the extracted XML into a DataSet and deletes both
    ''' files. The caller's stream is disposed here.
    ''' </summary>
    Friend Function UnZip_MS_HDD(ByVal ms As MemoryStream) As DataSet
        Dim DS As New DataSet
        Dim StHDD As String = ""

        Folder_Structure()

        ' A fresh GUID per call keeps separate calls from sharing one temp zip.
        Dim tempPath = gMyDocFolder & "Export" & Guid.NewGuid().ToString & ".zip"
        Dim read As Integer
        ' buffer(2048) declares 2049 elements, and every Read below asks for buffer.Length bytes.
        Dim buffer(2048) As Byte
        Dim iBuff As Integer = 2048
        Dim fs As System.IO.FileStream
        If System.IO.File.Exists(tempPath) Then
            Try
                System.IO.File.Delete(tempPath)
            Catch ex As Exception
            End Try
        End If
        fs = System.IO.File.Create(tempPath)
        ' Reading starts at ms's current Position, so a caller that has just written into ms has
        ' to rewind it first or the temp zip stays empty.
        read = ms.Read(buffer, 0, buffer.Length)
        Do While (read > 0)
            fs.Write(buffer, 0, read)
            read = ms.Read(buffer, 0, buffer.Length)
        Loop
        fs.Flush()
        fs.Close()
        ms.Dispose()

        Dim fsz As System.IO.FileStream = New System.IO.FileStream(tempPath, System.IO.FileMode.Open)
        Dim zipfile As ZipInputStream = New ZipInputStream(fsz)
        Try
            Dim zfile As ZipEntry
            zfile = zipfile.GetNextEntry
            While Not (zfile Is Nothing)
                Dim s As String
                s = System.IO.Path.GetFileName(zfile.Name)

                Dim out_ext As String = System.IO.Path.GetExtension(s).Replace(".", "")
                StHDD = gMyDocFolder & s

                Try
                    If System.IO.File.Exists(StHDD) Then
                        System.IO.File.SetAttributes(StHDD, FileAttributes.Normal)
                        System.IO.File.Delete(StHDD)
                    End If
                Catch ex As Exception
                    ' When the existing file cannot be deleted, a GUID plus ".xml" is appended to
                    ' its path, so the entry is written to a new file beside the locked one.
                    StHDD = StHDD & Guid.NewGuid().ToString & ".xml"
                    Try
                        If System.IO.File.Exists(StHDD) Then
                            System.IO.File.SetAttributes(StHDD, FileAttributes.Normal)
                            System.IO.File.Delete(StHDD)
                        End If
                    Catch ex1 As Exception

                    End Try
                End Try
                fs = System.IO.File.Create(StHDD)
                Try
                    read = zipfile.Read(buffer, 0, buffer.Length)
                    Do While (read > 0)
                        fs.Write(buffer, 0, read)
                        read = zipfile.Read(buffer, 0, buffer.Length)
                    Loop
                Finally
                    fs.Flush()
                    fs.Close()
                End Try
                zfile = zipfile.GetNextEntry
            End While
        Finally
            zipfile.Close()
            zipfile.Dispose()
        End Try
        ' StHDD names only the last entry written, so with several entries only the last one is
        ' loaded; with none, DS stays empty.
        If StHDD <> "" Then DS.ReadXml(StHDD)

        ' The extracted XML and the temp zip are deleted only after loading; delete failures are
        ' ignored and leave the files in place.
        Try
            If System.IO.File.Exists(StHDD) Then
                System.IO.File.Delete(StHDD)
            End If
        Catch ex As Exception

        End Try


        Try
            If System.IO.File.Exists(tempPath) Then
                System.IO.File.Delete(tempPath)
            End If
        Catch ex As Exception

        End Try

        Return DS
    End Function

    ''' <summary>
    ''' Decompresses every entry of a zip read from st into one memory stream and parses it as XML
    ''' with schema. With several entries, their bytes follow one another in msD and ReadXml sees
    ''' them as one document. st is read from its current position and is not closed here.
    ''' </summary>
    Friend Function UnZip_Stream_MEM_DataSet(ByVal st As Stream) As DataSet
        Dim DS As New DataSet

        Dim ms As New MemoryStream
        Dim LZipiranog As Integer = 0

        st.CopyTo(ms)
        ' CopyTo leaves ms at its end, so it must be rewound before ZipInputStream reads it.
        ms.Position = 0

        LZipiranog = ms.Length

        Dim zipfile As ZipInputStream = New ZipInputStream(ms)
        Dim zfile As ZipEntry
        ' iBuff is 16384, and buffer(iBuff) therefore holds 16385 bytes.
        Dim iBuff As Integer = 4096 * 4 '4096
        Dim buffer(iBuff) As Byte

        Dim msD As New MemoryStream
        zfile = zipfile.GetNextEntry
        While Not (zfile Is Nothing)
            Dim read As Integer = 0

            read = zipfile.Read(buffer, 0, buffer.Length)
            Do While (read > 0)
                msD.Write(buffer, 0, read)
                read = zipfile.Read(buffer, 0, buffer.Length)
            Loop

            zfile = zipfile.GetNextEntry
        End While
        zipfile.Close()
        zipfile.Dispose()

        ms.Close()
        ms.Dispose()

        ' Rewound so ReadXml parses from the first decompressed byte.
        msD.Position = 0

        ' ReadSchema applies a schema written inline, as produced by Zip_DS_Byte and the cache
        ' writers with WriteSchema.
        DS.ReadXml(msD, XmlReadMode.ReadSchema)

        msD.Close()
        msD.Dispose()

        Return DS
    End Function


    ''' <summary>
    ''' Builds one zip at outputFileNamePath from the listed files, each entry named by the file
    ''' name alone and stamped with the current time. Two inputs with the same name from different
    ''' folders give two entries with that name. Any error, such as a missing input, is shown in a
    ''' message box and not rethrown.
    ''' </summary>
    Friend Sub Zip_Files_in_Dir(ByVal fileNamesSaDir() As String, ByVal outputFileNamePath As String)
        Try
            Using s As ZipOutputStream = New ZipOutputStream(File.Create(outputFileNamePath))
                s.SetLevel(9)
                Dim buffer As Byte() = New Byte(4096) {}
                For Each fileName In fileNamesSaDir
                    Dim entry As ZipEntry = New ZipEntry(IO.Path.GetFileName(fileName))
                    entry.DateTime = DateTime.Now

                    s.PutNextEntry(entry)
                    Using fs As FileStream = File.OpenRead(fileName)
                        Dim sourceBytes As Integer

                        ' The final pass writes zero bytes, which adds nothing to the entry.
                        Do
                            sourceBytes = fs.Read(buffer, 0, buffer.Length)
                            s.Write(buffer, 0, sourceBytes)
                        Loop While sourceBytes > 0
                    End Using

                Next

                ' Finish writes the archive's central directory; Close and End Using then release
                ' the output file.
                s.Finish()
                s.Close()

            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Serializes DS as XML without a schema (the WriteXml default) into memory and returns it
    ''' zipped as a single entry named Export.xml at level 9, without touching the disk.
    ''' </summary>
    Friend Function Zip_DS_MEM(ByVal DS As DataSet) As Byte() 'Zapakuje ds u Memoriji
        Dim MsDs As MemoryStream = New MemoryStream
        Dim Ms As System.IO.MemoryStream = New System.IO.MemoryStream
        Dim zipobj As ZipOutputStream

        DS.WriteXml(MsDs)
        MsDs.Position = 0

        zipobj = New ZipOutputStream(Ms)
        zipobj.SetLevel(9)

        Dim entry As ZipEntry

        ' The whole XML is copied into one array sized to MsDs.Length and written to the entry in
        ' a single call.
        Dim buffer(MsDs.Length - 1) As Byte
        MsDs.Read(buffer, 0, buffer.Length)

        entry = New ZipEntry("Export.xml")
        entry.DateTime = DateTime.Now
        ' Size records the uncompressed length of the entry.
        entry.Size = MsDs.Length

        zipobj.PutNextEntry(entry)
        zipobj.Write(buffer, 0, buffer.Length)
        ' Finish completes the archive inside Ms without closing it, so its bytes are copied out
        ' below before zipobj is closed.
        zipobj.Finish()

        Ms.Position = 0

        Dim by(Ms.Length - 1) As Byte

        Ms.Read(by, 0, by.Length)

        zipobj.Close()
        zipobj.Dispose()


        MsDs.Close()
        MsDs.Dispose()
        Ms.Close()
        Ms.Dispose()

        Return by
    End Function

    ''' <summary>
    ''' Writes DS with its schema to a GUID-named temp XML file and zips it into a GUID-named temp
    ''' zip holding a single entry named after DataSetName. It returns the zip bytes and deletes
    ''' both files. On any error it shows the exception and returns Nothing. The caller's DataSet is
    ''' disposed once it has been written.
    ''' </summary>
    Friend Function Zip_DS_Byte(ByVal DS As DataSet) As Byte()
        'Zipper 
        Folder_Structure()

        Try
            Dim myDocFolder = gMyDocFolder
            Dim FajlDS As String = myDocFolder & DS.DataSetName & Guid.NewGuid().ToString & ".xml"

            Dim fs As New FileStream(FajlDS, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.ReadWrite)
            ' The writer is closed before fs so the buffered XML reaches the file before the file
            ' is measured and zipped.
            Dim writer As XmlTextWriter = New XmlTextWriter(fs, System.Text.Encoding.UTF8)
            DS.WriteXml(writer, XmlWriteMode.WriteSchema)
            DS.Dispose()

            If Not writer Is Nothing Then
                writer.Close()
            End If

            If Not fs Is Nothing Then
                fs.Close()
                fs.Dispose()
            End If


            Dim outputFilePath As String = myDocFolder & DS.DataSetName & Guid.NewGuid().ToString & ".zip"

            Try
                If System.IO.File.Exists(outputFilePath) Then
                    System.IO.File.Delete(outputFilePath)
                End If
            Catch ex As Exception

            End Try

            Dim s As New ZipOutputStream(File.Create(outputFilePath))

            s.SetLevel(9)

            Dim fileName = FajlDS
            Dim fi = New FileInfo(fileName)
            ' The entry name is DataSetName with no extension, unlike the temp ".xml" file it
            ' comes from.
            Dim entry = New ZipEntry(DS.DataSetName)
            ' Entry time and size come from the temp file just closed, so they match the bytes
            ' copied next.
            entry.DateTime = fi.LastWriteTime
            entry.Size = fi.Length

            s.PutNextEntry(entry)
            Dim buffer As Byte() = New Byte(4095) {}

            Using fs2 As FileStream = File.OpenRead(fileName)
                ' StreamUtils.Copy moves the file into the entry through the 4096-byte buffer.
                ICSharpCode.SharpZipLib.Core.StreamUtils.Copy(fs2, s, buffer)
            End Using
            s.CloseEntry()

            s.Finish()

            s.Close()
            s.Dispose()

            ' The finished zip is read back whole into b, which is sized to the file's length.
            Dim zipFileMs As New FileStream(outputFilePath, FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.ReadWrite)
            Dim b(zipFileMs.Length - 1) As Byte
            zipFileMs.Read(b, 0, b.Length)

            If Not zipFileMs Is Nothing Then
                zipFileMs.Close()
                zipFileMs.Dispose()
            End If

            ' Temp files are deleted only after the bytes are in memory; delete failures are
            ' ignored.
            If System.IO.File.Exists(outputFilePath) Then
                Try
                    System.IO.File.Delete(outputFilePath)
                Catch ex As Exception

                End Try
            End If

            If System.IO.File.Exists(FajlDS) Then
                Try
                    System.IO.File.Delete(FajlDS)
                Catch ex As Exception

                End Try
            End If

            Return b
        Catch ex As Exception
            MsgBox("Zip_DS_Byte:" & ex.ToString)
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Packs the name and date as arr(0) and arr(1), the layout WriteCacheXmlAsync unpacks. It
    ''' starts that write without awaiting the returned Task, so this returns once the write reaches
    ''' its first Await, and any error stays inside it.
    ''' </summary>
    Friend Sub WriteCacheXML(ByVal dtT As DataTable, ByVal ImeFajla As String, ByVal Datum As DateTime)
        Dim arr(1) As Object
        arr(0) = ImeFajla
        arr(1) = Datum

        SyncLock New Object
            WriteCacheXmlAsync(dtT, arr)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Restamps a cache file's last-write time with Datum without rewriting its content. That stamp
    ''' is the date ReadCacheXML checks for expiry and stores in the owning class. A missing file or
    ''' any other failure is ignored.
    ''' </summary>
    Friend Sub SamoOsvjeziDatumXMLFajlu(ByVal FileName As String, ByVal Datum As Date)
        Dim folderFajla As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID)
        Dim FajlDS As String = String.Format("{0}{1}.xml", folderFajla, FileName)
        Dim FajlDS1 = String.Format("{0}{1}\{2}.xml", folderFajla, GetUser.UserID, FileName)

        Folder_Structure() 'obezbedi da foldder strukture postoje ako ih nema kreira ih

        Select Case FileName

            ' These six table names live in the user's subfolder named by GetUser.UserID, and
            ' every other name sits directly in the firm folder. The same list appears in
            ' ReadCacheXML and in both cache writers, and the lists have to agree for a written
            ' file to be found again.
            Case "tblSklad", "tblSkladCijene", "tblSkladCijeneB", "tblSkladPOS", "tblSkladKasaGrupaPrint", "tblSkladAkcije"
                FajlDS = FajlDS1

        End Select

        Thread.Sleep(1)

        Try
            IO.File.SetLastWriteTime(FajlDS, Datum)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Queues _WriteCacheXml on the thread pool. The array order (table, then name, then date) must
    ''' match how _WriteCacheXml unpacks it. The caller gets no result or error back.
    ''' </summary>
    Friend Sub WriteCacheXML_Async(ByVal dTable As DataTable, ByVal ImeFajla As String, ByVal Datum As DateTime)
        Dim arr(2) As Object
        arr(0) = dTable
        arr(1) = ImeFajla
        arr(2) = Datum
        ThreadPool.QueueUserWorkItem(AddressOf _WriteCacheXml, arr)
    End Sub

    ''' <summary>
    ''' Writes the statistics table with its schema to the fixed file tblRMStatistika.xml in the
    ''' firm folder and returns False if WriteXml throws. Unlike the other cache writers, no date
    ''' stamp is applied.
    ''' </summary>
    Friend Function _WriteCacheXml_Statistika(ByVal DT_STATISTIKA As DataTable) As Boolean
        Dim FajlDS As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "tblRMStatistika.xml"
        Dim Uspio As Boolean = True

        Folder_Structure()
        Try
            DT_STATISTIKA.WriteXml(FajlDS, XmlWriteMode.WriteSchema)
        Catch ex As Exception
            Uspio = False
        End Try
        Return Uspio
    End Function

    ''' <summary>
    ''' Reads tblRMStatistika.xml back with its schema and returns its first table. It returns
    ''' Nothing when the file has no table, or when reading fails, in which case a message box shows
    ''' the error first. No expiry is checked, and the result is typed Object.
    ''' </summary>
    Friend Function _ReadCachXML_Statistika()
        Dim DS As New DataSet
        Dim FajlDS As String = String.Format("{0}{1}\tblRMStatistika.xml", gMyDocFolder, gFirmaGUID)

        Folder_Structure()
        Try
            Thread.Sleep(1)
            DS.ReadXml(FajlDS, XmlReadMode.ReadSchema)

        Catch ex As Exception
            MsgBox("Error: _ReadCachXML_Statistika " & ex.ToString)

            Return Nothing
        End Try

        If Not DS Is Nothing Then
            If DS.Tables.Count > 0 Then
                Return DS.Tables(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function


    ''' <summary>
    ''' Marked obsolete with the error flag set, so any call to it fails to compile; its body only
    ''' returns True.
    ''' </summary>
    <Obsolete("Ova funkcija se vise ne koristi, zato je komplet komentirana i samo vraca TRUE uvijek.", True)>
    Private Function _Zip_XML(ByVal arr() As Object) As Boolean
        Return True
    End Function


    ''' <summary>
    ''' Extracts the zip at Fajla, using gZipPassword, into a temp-folder XML named after the zip's
    ''' base name, and loads it with schema. Every entry is written to that same file, so only the
    ''' last entry's content is loaded. Any failure is swallowed and leaves dsx empty or partly
    ''' filled, and the temp file is deleted at the end.
    ''' </summary>
    Friend Function Unzip_SlobodniFajl_U_DS(ByVal Fajla As String) As DataSet
        Dim dsx As New DataSet
        Dim sFajl = System.IO.Path.GetFileName(Fajla)

        Dim sFajl_bez_ext As String = System.IO.Path.GetFileNameWithoutExtension(Fajla)

        Dim Fajl As String

        Fajl = Fajla

        ' For example, a zip named Backup.zip yields Backup.xml in the user's temp folder.
        Dim sbFolder = String.Format("{0}\{1}.xml", My.Computer.FileSystem.SpecialDirectories.Temp, sFajl_bez_ext)

        Try
            If System.IO.File.Exists(sbFolder) Then
                System.IO.File.SetAttributes(sbFolder, FileAttributes.Normal)
                System.IO.File.Delete(sbFolder)
            End If
        Catch ex As Exception

        End Try

        Dim fss As System.IO.FileStream = Nothing
        Dim zipBackupFile As ZipInputStream = Nothing
        Dim fs As System.IO.FileStream = Nothing
        Try
            fss = New System.IO.FileStream(Fajl, System.IO.FileMode.Open)
            zipBackupFile = New ZipInputStream(fss)
            zipBackupFile.Password = gZipPassword
            Dim zfile As ZipEntry
            zfile = zipBackupFile.GetNextEntry
            While Not zfile Is Nothing
                Dim s As String
                s = System.IO.Path.GetFileName(zfile.Name)
                Dim out_ext = System.IO.Path.GetExtension(s).Replace(".", "")
                Dim iBuff As Integer = 2048
                Dim buffer(2048) As Byte
                ' File.Create truncates, so each entry replaces the previous entry's data.
                fs = System.IO.File.Create(sbFolder)
                iBuff = zipBackupFile.Read(buffer, 0, buffer.Length)
                Do While iBuff > 0
                    fs.Write(buffer, 0, iBuff)
                    iBuff = zipBackupFile.Read(buffer, 0, buffer.Length)
                Loop
                fs.Flush()
                fs.Close()
                zfile = zipBackupFile.GetNextEntry
            End While
            zipBackupFile.Close()
            zipBackupFile.Dispose()

            Threading.Thread.Sleep(1)
            dsx.ReadXml(sbFolder, XmlReadMode.ReadSchema)
            Threading.Thread.Sleep(100)

        Catch ex As Exception

        Finally
            ' Releases streams left open when an exception skipped the closes above; the
            ' null-conditional skips streams that were never created.
            fs?.Dispose()
            zipBackupFile?.Dispose()
            fss?.Dispose()
        End Try

        Try
            If System.IO.File.Exists(sbFolder) Then
                System.IO.File.SetAttributes(sbFolder, FileAttributes.Normal)
                System.IO.File.Delete(sbFolder)
            End If
        Catch ex As Exception

        End Try

        Return dsx
    End Function

    ''' <summary>
    ''' Returns the first table of a cached XML file, or Nothing when the file is missing, older
    ''' than the expiry, holds no table or cannot be read.
    ''' </summary>
    Friend Function ReadCacheXML(ByVal ImeFajla As String) As DataTable
        Dim ds As New DataSet
        Dim myDocFolder = gMyDocFolder
        Dim FajlDS As String = String.Format("{0}{1}\{2}.xml", myDocFolder, gFirmaGUID, ImeFajla)
        Dim FajlDS1 = String.Format("{0}{1}\{2}\{3}.xml", myDocFolder, gFirmaGUID, GetUser.UserID, ImeFajla)

        Select Case ImeFajla
            Case "tblSklad", "tblSkladCijene", "tblSkladCijeneB", "tblSkladPOS", "tblSkladKasaGrupaPrint", "tblSkladAkcije" 'ako je za usera spec lokacija, a otvorena baza puna
                FajlDS = FajlDS1
        End Select

        Folder_Structure() 'obezbedi da folder strukture postoje ako ih nema kreira ih

        If System.IO.File.Exists(FajlDS) Then
            Dim dt As DateTime = System.IO.File.GetLastWriteTime(FajlDS)
            ' DateDiff with DateInterval.Day counts calendar-day boundaries, not 24-hour spans: a
            ' file stamped 23:50 yesterday and read at 00:10 today gives 1. With an expiry of 7, a
            ' file stamped seven days back is still used and one eight days back is not. The
            ' expiry from classKonta applies to every table name.
            If DateDiff(DateInterval.Day, dt, Now) <= classKonta.cacheKonta_ExpireInDays Then

                Try
                    Thread.Sleep(1)
                    ds.ReadXml(FajlDS, XmlReadMode.ReadSchema)

                    ' After a successful read, the file's stamp is stored in the cache-date field
                    ' of the class matching the name. tblSkladCijeneB and tblSkladAkcije have no
                    ' case here, so they are read but no date is stored.
                    Select Case ImeFajla
                        Case cacheTablice.tblKonta.ToString
                            classKonta.cacheKonta_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblObrJed.ToString
                            classObrJed.cacheObrJed_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblPartneri.ToString
                            classPartneri.cachePartneri_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblGradovi.ToString
                            classDrzaveKantoniOpcine.cacheGradovi_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblKantoni.ToString
                            classDrzaveKantoniOpcine.cacheKantoni_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblDrzave.ToString
                            classDrzaveKantoniOpcine.cacheDrzave_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblPolitike.ToString
                            classPolitike.cachePolitike_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblKursnaLista.ToString
                            classKursnaLista.cacheKursnaLista_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblVrsteNaloga.ToString
                            classVrsteNaloga.cacheVrsteNaloga_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblOpisi.ToString
                            classOpisiKnjizenja.cacheOpisi_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblSheme.ToString
                            classGKDnevni.cacheSchema_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblArtikli.ToString
                            classArtikal.cacheArtikli_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblArtikalBarKodovi.ToString
                            classArtikal.cacheArtikalBarkodovi_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblSklad.ToString
                            classSklad.cacheSklad_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblSkladCijene.ToString
                            classCjenovnik.cacheSkladCijene_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblSkladUserRights.ToString
                            classSklad.cacheSkladUserRights_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblSkladPOS.ToString
                            classSklad.cacheSkladPOS_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblSkladKasaGrupaPrint.ToString
                            classSklad.cacheSkladKasaGrupaPrint_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblArtGrupe.ToString
                            classArtikliKategorije.cacheGrupeArtikala_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblTarife.ToString
                            classTarife.cacheTarife_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblNapomene.ToString
                            classNapomene.cacheNapomene_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblNaciniPlacanja.ToString
                            classNaciniPlacanja.cacheNaciniPlacanja_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblTroskovi.ToString
                            classTroskovi.cacheTroskovi_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblStalnaSredstva.ToString
                            classSSSifrarnik.cacheStalna_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblNomGrupe.ToString
                            classNomGrupe.cacheNomGrupe_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                        Case cacheTablice.tblSitni.ToString
                            classSitni.cacheSitni_Datum = System.IO.File.GetLastWriteTime(FajlDS)
                    End Select

                Catch ex As Exception
                    ' Setting ds to Nothing turns a read failure into a Nothing result below.
                    ds = Nothing
                End Try
            End If

        End If

        If Not ds Is Nothing Then
            If ds.Tables.Count > 0 Then
                Return ds.Tables(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Serializes the table with its schema into memory, writes it to the cache path asynchronously
    ''' and then stamps the file with Datum. The file is opened only after WriteXml succeeds, so a
    ''' serialization failure leaves any existing cache file untouched. All exceptions are
    ''' swallowed.
    ''' </summary>
    Private Async Function WriteCacheXmlAsync(dtT As DataTable, arr As Object()) As Task

        Dim ImeFajla As String = arr(0).ToString
        Dim Datum As Date = arr(1)

        Dim myDocFolder As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID)
        Dim FajlDS As String = String.Format("{0}{1}.xml", myDocFolder, ImeFajla)
        Dim fajlDS2 As String = String.Format("{0}{1}\{2}.xml", myDocFolder, GetUser.UserID, ImeFajla)
        Dim Uspio As Boolean = True

        Folder_Structure() 'obezbedi da foldder strukture postoje ako ih nema kreira ih

        Select Case ImeFajla
            Case "tblSklad", "tblSkladCijene", "tblSkladCijeneB", "tblSkladPOS", "tblSkladKasaGrupaPrint", "tblSkladAkcije"
                FajlDS = fajlDS2
        End Select

        Dim mb As MemoryStream
        Dim fs As FileStream
        Dim buferData As Byte()

        Try
            mb = New MemoryStream
            dtT.WriteXml(mb, XmlWriteMode.WriteSchema)
            mb.Position = 0
            buferData = mb.ToArray


            Try
                ' FileMode.Create truncates an existing file, FileShare.None keeps other openers
                ' out until the Using block ends, and the final True requests the asynchronous I/O
                ' that WriteAsync uses.
                fs = New FileStream(FajlDS, FileMode.Create, FileAccess.Write, FileShare.None, 4096, True)

                Using fs
                    Await fs.WriteAsync(buferData, 0, buferData.Length)
                End Using
            Catch ex As Exception
                Uspio = False
            End Try

            mb?.Dispose()

            Thread.Sleep(1)

            ' The stamp is applied only after a successful write, and Datum rather than the
            ' current time becomes the cache date. With a 7-day expiry, a Datum ten days back
            ' makes ReadCacheXML treat the new file as expired at once.
            If Uspio Then
                Try
                    IO.File.SetLastWriteTime(FajlDS, Datum)
                Catch
                End Try
            End If
        Catch ex As OutOfMemoryException
        Catch
        End Try

    End Function

    ''' <summary>
    ''' Follows the same steps as WriteCacheXmlAsync but takes the table from arr(0), serving as the
    ''' thread-pool callback queued by WriteCacheXML_Async. As an Async Sub, it gives up the pool
    ''' thread at the Await and finishes later, with no way to report back.
    ''' </summary>
    Private Async Sub _WriteCacheXml(ByVal arr() As Object)
        Dim dtT As DataTable = arr(0)
        Dim ImeFajla As String = arr(1).ToString
        Dim Datum As Date = arr(2)

        Dim myDocFolder As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID)
        Dim FajlDS As String = String.Format("{0}{1}.xml", myDocFolder, ImeFajla)
        Dim fajlDS2 As String = String.Format("{0}{1}\{2}.xml", myDocFolder, GetUser.UserID, ImeFajla)
        Dim Uspio As Boolean = True

        Folder_Structure() 'obezbedi da folder strukture postoje ako ih nema kreira ih

        Select Case ImeFajla
            Case "tblSklad", "tblSkladCijene", "tblSkladCijeneB", "tblSkladPOS", "tblSkladKasaGrupaPrint", "tblSkladAkcije"
                FajlDS = fajlDS2
        End Select

        Dim mb As MemoryStream
        Dim fs As FileStream
        Dim buferData As Byte()

        Try
            mb = New MemoryStream
            dtT.WriteXml(mb, XmlWriteMode.WriteSchema)
            mb.Position = 0
            buferData = mb.ToArray


            Try
                fs = New FileStream(FajlDS, FileMode.Create, FileAccess.Write, FileShare.None, 4096, True)

                Using fs
                    Await fs.WriteAsync(buferData, 0, buferData.Length)
                End Using
            Catch ex As Exception
                Uspio = False
            End Try

            mb?.Dispose()

            Thread.Sleep(1)

            If Uspio Then
                Try
                    IO.File.SetLastWriteTime(FajlDS, Datum)
                Catch
                End Try
            End If
        Catch ex As OutOfMemoryException
        Catch
        End Try
    End Sub

End Module
