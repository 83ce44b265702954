' Wraps every call to the remote CloudDocumentManager service: uploads local files, lists,
' downloads, opens, moves, deletes and re-describes stored documents, and supplies the fixed
' folder tree shown in the document view. Every method builds its own service client, fills in the
' global auto-login credentials and endpoint, makes one service call, then calls Close on success
' or Abort on failure. Nearly all errors are reported to the user through WarningMessage or
' GlobalServiceMessage rather than thrown, so callers get an empty table, an empty string or
' Nothing instead of an exception. Uploads go through the file size check and then the extension
' check before any bytes are sent, and the numeric Vrsta code selects the server subfolder.
Imports System.IO

Public Class classDocumentManager
    ''' <summary>
    ''' Shared by all calls; each Browse or BrowseMulti call replaces it with a new dialog, so it
    ''' only ever holds the most recent one.
    ''' </summary>
    Friend Shared WithEvents OpenDLG As OpenFileDialog
    ''' <summary>
    ''' The member names are the server folder names. PopulateTLV turns them into strings with
    ''' ToString, and the uploads pick the same names as literal strings from Vrsta, so renaming a
    ''' member breaks the match with the server.
    ''' </summary>
    Friend Enum DMFolderi
        Artikli
        Backup
        Firma
        GlavnaKnjiga
        Partneri
        RobnoMaterijalno
        Skladista
        StalnaSredstva
        Ugovori
        Temp
        Tenderi
        CRM
    End Enum

    ''' <summary>
    ''' Builds a two-level tree in a table: row ID 1 is the root with ParentID 0, and every other
    ''' row names it with ParentID 1. Direktorij holds the server folder name and DirektorijDisplay
    ''' holds the caption, some of which come from LR. The root carries ImageIndex 5 and the Artikli
    ''' folder name, while the children use ImageIndex 0.
    ''' </summary>
    Friend Shared Function PopulateTLV() As DataTable
        Dim DT As New DataTable("Direktoriji")
        With DT
            .Columns.Add(New DataColumn("Direktorij", GetType(String)))
            .Columns.Add(New DataColumn("DirektorijDisplay", GetType(String)))
            .Columns.Add(New DataColumn("ImageIndex", GetType(Short)))
            .Columns.Add(New DataColumn("ParentID", GetType(Integer)))
            .Columns.Add(New DataColumn("ID", GetType(Integer)))
        End With
        Dim row As DataRow
        ' The root row shares Direktorij "Artikli" with row ID 2, so only ID, ParentID and
        ' ImageIndex distinguish the two.
        row = DT.NewRow
        row("DirektorijDisplay") = "Dokumenti"
        row("Direktorij") = DMFolderi.Artikli.ToString
        row("ImageIndex") = 5
        row("ParentID") = 0
        row("ID") = 1
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(113, -1)
        row("Direktorij") = DMFolderi.Artikli.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 2
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = "Backup"
        row("Direktorij") = DMFolderi.Backup.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 3
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(52, -1)
        row("Direktorij") = DMFolderi.Firma.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 4
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(58, -1)
        row("Direktorij") = DMFolderi.GlavnaKnjiga.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 5
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(110, -1)
        row("Direktorij") = DMFolderi.Partneri.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 6
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(2229, -1)
        row("Direktorij") = DMFolderi.RobnoMaterijalno.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 7
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(1576, -1)
        row("Direktorij") = DMFolderi.Skladista.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 8
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(102, -1)
        row("Direktorij") = DMFolderi.StalnaSredstva.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 9
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(1842, -1)
        row("Direktorij") = DMFolderi.Ugovori.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 10
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = "Temp"
        row("Direktorij") = DMFolderi.Temp.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 11
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = LR(2336, -1)
        row("Direktorij") = DMFolderi.Tenderi.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 12
        DT.Rows.Add(row)
        row = DT.NewRow
        row("DirektorijDisplay") = "CRM"
        row("Direktorij") = DMFolderi.CRM.ToString
        row("ImageIndex") = 0
        row("ParentID") = 1
        row("ID") = 13
        DT.Rows.Add(row)
        Return DT


    End Function


    ''' <summary>
    ''' Lists every indexed document for the current company and returns the total of the raw
    ''' Velicina values through Iskoristeno. It also rewrites each row for display: the extension is
    ''' appended to Naziv, and Velicina becomes kilobytes rounded to two decimals.
    ''' </summary>
    Friend Shared Function ListByIndexTable(ByRef Iskoristeno As Integer) As DataTable
        Dim DT As New DataTable
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        ' The flag is set only after Close succeeds, so the Finally block aborts the client on
        ' every failure path, including failures inside Close.
        Dim success As Boolean = False
        Dim mess As String = String.Empty
        Try
            ' On any failure DT stays the empty table created above, which has no rows, so the
            ' loop below does nothing.
            DT = cl.ListByIndexTable(gFirmaGUID, mess).Tables(0)

            If Not String.IsNullOrWhiteSpace(mess) Then
                WarningMessage(mess)
            End If
            cl.Close()
            success = True
        Catch ex As Net.WebException
            Call GlobalServiceMessage("classDokumentManager-ListByIndexTable", ex.ToString)
        Catch ex As Exception
            WarningMessage(mess & " " & ex.ToString)
        Finally
            If Not success Then
                cl.Abort()
            End If
        End Try

        ' Sums the values before they are converted, so the total is in the server's units, not
        ' kilobytes. Nulls count as zero through NullToNula.
        Dim NijeIskoristeno As Integer = 0
        If DT IsNot Nothing Then

            For i = 0 To DT.Rows.Count - 1
                ' Naziv is stored without its extension, so joining them gives the displayed name,
                ' for example "Racun" and ".pdf" become "Racun.pdf".
                DT.Rows(i)("Naziv") = DT.Rows(i)("Naziv") & DT.Rows(i)("Ekstenzija")
                NijeIskoristeno += NullToNula(DT.Rows(i)("Velicina"))
                ' Example: a stored Velicina of 1536 gives 1536 / 1024 = 1.5.
                Dim VelicinaDbl As Double = CType(NullToNula(DT.Rows(i)("Velicina")), Double) / 1024
                If Double.IsInfinity(VelicinaDbl) Or Double.IsNaN(VelicinaDbl) Then
                    VelicinaDbl = 0
                End If
                ' FormatNumber returns text, which is converted back to Double on assignment, so
                ' this rounds to two decimals in the current culture. For example, 1.23456 becomes
                ' "1.23" and then 1.23.
                VelicinaDbl = FormatNumber(VelicinaDbl, 2)
                DT.Rows(i)("Velicina") = VelicinaDbl
            Next
            ' Accepts the rewrites as the table's original values, so they are not seen as pending
            ' row changes later.
            DT.AcceptChanges

            ' Sets ID as the key so callers can look rows up with Rows.Find by document ID.
            DT.PrimaryKey = {DT.Columns("ID")}
        End If
        Iskoristeno = NijeIskoristeno
        Return DT
    End Function
    ''' <summary>
    ''' Same listing and display conversion as ListByIndexTable, limited to one server folder. It
    ''' neither totals sizes nor sets a primary key.
    ''' </summary>
    Friend Shared Function ListByIndexTablebyFolder(ByVal Folder As String) As DataTable
        Dim DT As New DataTable
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim mess As String = String.Empty

        Try
            ' Unlike the other list methods, this one aborts the client inside each Catch instead
            ' of through a success flag.
            DT = cl.ListByIndexTableByFolder(gFirmaGUID, Folder, mess).Tables(0)
            If Not String.IsNullOrWhiteSpace(mess) Then
                WarningMessage(mess)
            End If
            cl.Close()
        Catch ex As Net.WebException
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-ListByIndexTableByFolder", ex.ToString)
        Catch ex As Exception
            cl.Abort()
            WarningMessage(mess & " " & ex.ToString)
        End Try

        If DT IsNot Nothing Then
            For i = 0 To DT.Rows.Count - 1
                DT.Rows(i)("Naziv") = DT.Rows(i)("Naziv") & DT.Rows(i)("Ekstenzija")
                Dim VelicinaDbl As Double = CType(NullToNula(DT.Rows(i)("Velicina")), Double) / 1024
                If Double.IsInfinity(VelicinaDbl) Or Double.IsNaN(VelicinaDbl) Then
                    VelicinaDbl = 0
                End If
                VelicinaDbl = FormatNumber(VelicinaDbl, 2)
                DT.Rows(i)("Velicina") = VelicinaDbl
            Next
            DT.AcceptChanges
        End If
        Return DT
    End Function
    ''' <summary>
    ''' Returns the service's file-system listing as is: no name join, no size conversion and no
    ''' total. The Iskoristeno argument is never assigned.
    ''' </summary>
    Friend Shared Function ListByFileSystem(ByRef Iskoristeno As Integer) As DataTable
        Dim DT As New DataTable
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim mess As String = String.Empty
        Try
            DT = cl.ListByFileSystem(gFirmaGUID, mess).Tables(0)
            If Not String.IsNullOrWhiteSpace(mess) Then
                WarningMessage(mess)
            End If
            cl.Close()
        Catch ex As Net.WebException
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-ListByFileSystem", ex.ToString)
        Catch ex As Exception
            cl.Abort()
            WarningMessage(mess & " " & ex.ToString)
        End Try
        Return DT
    End Function
    ''' <summary>
    ''' Upload
    ''' </summary>
    ''' <param name="Vrsta">Tip fajla pretplata,tender,ugovori,fakture,polog/isplatnice,i sl.</param>
    ''' <param name="srcDT">Tabela iz modula gdje se radi upload, obavezna kolona RBR, gdje zadnji dio RBR se koristi za server RBR</param>
    Friend Shared Function BrowseMulti(ByVal Vrsta As Short, ByVal srcDT As DataTable) As String
        Dim strReturn As String = String.Empty
        Dim Subfolder As String
        Const strFolder As Integer = 0
        Dim strFullName As String = ""
        Dim strExtension As String = ""
        ' The limit is 1024 * 1024 = 1048576 bytes. For a .zip with Vrsta 100 it becomes 20 times
        ' that, 20971520 bytes.
        Dim NajvecaVelicina As Long = 1024 * 1024
        Dim ind As Integer
        Dim vrijednostZaUploadData As String
        Dim srcRBR As String = "-2"
        ' With multiselect on, every chosen file runs through the size check, extension check, row
        ' match and upload in turn.
        OpenDLG = New OpenFileDialog
        OpenDLG.Multiselect = True
        OpenDLG.InitialDirectory = strFolder
        OpenDLG.Title = "Import Multi..."
        OpenDLG.FileName = ""
        If OpenDLG.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each strFoundFullPath As String In OpenDLG.FileNames
                ' Resets the limit for every file because the zip branch multiplies it in place.
                ' Without the reset, a second zip would be checked against 400 MiB.
                NajvecaVelicina = 1024 * 1024
                Cursor.Current = Cursors.WaitCursor
                strExtension = Path.GetExtension(strFoundFullPath)
                strFullName = Path.GetFileName(strFoundFullPath)
                Dim IndOtvorena As Integer = strFullName.IndexOf("(")
                Dim IndZatvorena As Integer = strFullName.LastIndexOf(")")
                If IndOtvorena <> -1 AndAlso IndZatvorena > IndOtvorena Then
                    ' Text between the first "(" and the last ")" of the file name becomes srcRBR,
                    ' e.g. "Racun (15).pdf" gives "15". A name without both parentheses keeps the
                    ' RBR of the previous file, or "-2" for the first file. A ")" placed before
                    ' the "(" also keeps the previous RBR.
                    srcRBR = strFullName.Substring(IndOtvorena + 1, IndZatvorena - IndOtvorena - 1)
                End If
                ' FileShare.ReadWrite lets a file that another program still has open be read.
                Dim fs As New System.IO.FileStream(strFoundFullPath, System.IO.FileMode.Open,
                                    System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
                ' The first file over its limit stops the whole loop. Files uploaded before it
                ' stay on the server, and the returned string is whatever the previous file left.
                If Vrsta = 100 AndAlso strExtension = ".zip" Then
                    NajvecaVelicina = NajvecaVelicina * 20
                    If (fs.Length <= NajvecaVelicina) Then
                    Else
                        WarningMessage("Over Size (" & FMDec(NajvecaVelicina / 1024, 2) & ") " & FMDec(fs.Length / 1024, 2) & " kB")
                        fs.Close()
                        fs.Dispose()
                        Return strReturn
                    End If
                Else
                    If (fs.Length > NajvecaVelicina) Then
                        WarningMessage("Over Size (" & FMDec(NajvecaVelicina / 1024, 2) & ") " & FMDec(fs.Length / 1024, 2) & " kB")
                        fs.Close()
                        fs.Dispose()
                        Return strReturn
                    End If
                End If

                ' An empty result means the extension is allowed. A bad extension ends the whole
                ' batch and returns the checker's message with an "ERROR:" prefix.
                strReturn = ProvjeraValidneExtenzije(strExtension)
                If Not String.IsNullOrEmpty(strReturn) Then
                    fs.Close()
                    fs.Dispose()
                    strReturn = "ERROR:" & strReturn
                    Return strReturn
                End If
                ' Finds the first srcDT row whose RBR equals srcRBR. A file with no matching row
                ' is closed and skipped without a message.
                Dim indexOfRow As Integer = -1
                For ind = 0 To srcDT.Rows.Count - 1
                    If srcRBR = srcDT.Rows(ind)("RBR") Then
                        indexOfRow = ind
                        Exit For
                    End If
                Next
                If indexOfRow <> -1 Then ' ovo radimo sa srcRBR sto je drugarcije nego u metodi Browse, gdje je ovaj uslov provjeravan sa if SourceID <> -1 Then
                    ' Reads the whole file into memory; the size limit above bounds this at 1 MiB,
                    ' or 20 MiB for an article zip.
                    Dim rd As IO.BinaryReader
                    rd = New IO.BinaryReader(fs)
                    Dim oBytes() As Byte
                    oBytes = rd.ReadBytes(fs.Length)
                    Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
                    cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                    cl.ClientCredentials.UserName.Password = gAutoLoginPassword
                    cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
                    ' The same Vrsta-to-folder map is used in Browse. For example, Vrsta 7 gives
                    ' "Ugovori" and 300 gives "Skladista".
                    Select Case Vrsta
                        Case 0
                            Subfolder = "Firma"
                        Case 1
                            Subfolder = "GlavnaKnjiga"
                        Case 2
                            Subfolder = "RobnoMaterijalno"
                        Case 5
                            Subfolder = "StalnaSredstva"
                        Case 7
                            Subfolder = "Ugovori"
                        Case 99
                            Subfolder = "Tenderi"
                        Case 100
                            Subfolder = "Artikli"
                        Case 200
                            Subfolder = "Partneri"
                        Case 300
                            Subfolder = "Skladista"
                        Case 400
                            Subfolder = "Temp"
                        ' Any unlisted Vrsta, such as 3, is filed under GlavnaKnjiga.
                        Case Else
                            Subfolder = "GlavnaKnjiga"
                    End Select
                    ' The server file name is the row's ID plus the local extension, so the local
                    ' name is discarded. For example, ID 42 with ".pdf" gives "42.pdf".
                    vrijednostZaUploadData = srcDT.Rows(indexOfRow)("ID") & strExtension
                    Dim strOpis As String = ""
                    ' The description joins the row's DOK, DATDOK and OPIS columns after a "D: "
                    ' prefix.
                    strOpis = "D: " & srcDT.Rows(indexOfRow)("DOK") & " " & srcDT.Rows(indexOfRow)("DATDOK") & " " & srcDT.Rows(indexOfRow)("OPIS")
                    Try
                        ' Article zips for Vrsta 100 go to a separate service method that takes
                        ' only the bytes, not the subfolder, name or description.
                        If Vrsta = 100 AndAlso strExtension = ".zip" Then
                            strReturn = cl.UploadArtikliZip(gFirmaGUID, oBytes)
                        Else
                            strReturn = cl.UploadDocument(gFirmaGUID, Subfolder, vrijednostZaUploadData, strOpis, oBytes)
                        End If
                        cl.Close()
                        ' A server error ends the batch and returns the server's text with its
                        ' "ERROR:" prefix kept, so the caller can check for that prefix.
                        If strReturn.StartsWith("ERROR:") Then
                            Try
                                fs.Close()
                                fs.Dispose()
                            Catch
                            End Try
                            Return strReturn
                        Else
                            ' Each success overwrites strReturn, so the value returned describes
                            ' only the latest file. Example: folder "Ugovori", name "42.pdf" and
                            ' 51200 bytes give "Ugovori/42.pdf|50.00" in a culture that uses a
                            ' decimal point.
                            strReturn = Subfolder & "/" & vrijednostZaUploadData & "|" & FormatNumber(fs.Length / 1024, 2)
                        End If
                    Catch ex As Net.WebException
                        cl.Abort()
                        Call GlobalServiceMessage("classDokumentManager-Browse", ex.ToString)
                    Catch ex As Exception
                        cl.Abort()
                        WarningMessage(ex.ToString)
                    End Try
                    fs.Close()
                    fs.Dispose()
                Else
                    fs.Close()
                    fs.Dispose()
                End If
            Next
        Else ' ako je korisnik preko dialoga izabrao CANCEL
            strReturn = String.Empty
        End If
        Cursor.Current = Cursors.Default
        Return strReturn
    End Function

    ''' <summary>
    ''' Uploads a single chosen file with the same size limits, extension check and Vrsta-to-folder
    ''' map as BrowseMulti. The server name comes from SourceID instead of a table row, and Opis is
    ''' the description.
    ''' </summary>
    Friend Shared Function Browse(ByVal Vrsta As Short, ByVal SourceID As Integer, ByVal Opis As String) As String
        Dim strReturn As String = String.Empty
        Dim Subfolder As String
        Const strFolder As Integer = 0
        Dim strFullName As String = ""
        Dim strExtension As String = ""
        Dim NajvecaVelicina As Long = 1024 * 1024
        OpenDLG = New OpenFileDialog
        OpenDLG.Multiselect = False
        OpenDLG.InitialDirectory = strFolder
        OpenDLG.Title = "Import..."
        OpenDLG.FileName = ""
        ' Cancel, an oversize file or a bad extension all return an empty string, with a warning
        ' in the last two cases.
        If OpenDLG.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            strExtension = Path.GetExtension(OpenDLG.FileName)
            strFullName = Path.GetFileName(OpenDLG.FileName)
            Dim fs As New System.IO.FileStream(OpenDLG.FileName, System.IO.FileMode.Open,
                                System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            If Vrsta = 100 AndAlso strExtension = ".zip" Then
                NajvecaVelicina = NajvecaVelicina * 20
                If (fs.Length <= NajvecaVelicina) Then
                Else
                    WarningMessage("Over Size (" & FMDec(NajvecaVelicina / 1024, 2) & ") " & FMDec(fs.Length / 1024, 2) & " kB")
                    fs.Close()
                    fs.Dispose()
                    Return strReturn
                End If
            Else
                If (fs.Length > NajvecaVelicina) Then
                    WarningMessage("Over Size (" & FMDec(NajvecaVelicina / 1024, 2) & ") " & FMDec(fs.Length / 1024, 2) & " kB")
                    fs.Close()
                    fs.Dispose()
                    Return strReturn
                End If
            End If


            ' Unlike BrowseMulti, a bad extension is shown here and an empty string is returned,
            ' not an "ERROR:" string.
            strReturn = ProvjeraValidneExtenzije(strExtension)
            If Not String.IsNullOrEmpty(strReturn) Then
                fs.Close()
                fs.Dispose()
                WarningMessage(strReturn)
                strReturn = ""
                Return strReturn
            End If

            Dim rd As IO.BinaryReader
            rd = New IO.BinaryReader(fs)
            Dim oBytes() As Byte
            oBytes = rd.ReadBytes(fs.Length)
            Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
            cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            cl.ClientCredentials.UserName.Password = gAutoLoginPassword
            cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
            Select Case Vrsta
                Case 0
                    Subfolder = "Firma"
                Case 1
                    Subfolder = "GlavnaKnjiga"
                Case 2
                    Subfolder = "RobnoMaterijalno"
                Case 5
                    Subfolder = "StalnaSredstva"
                Case 7
                    Subfolder = "Ugovori"
                Case 99
                    Subfolder = "Tenderi"
                Case 100
                    Subfolder = "Artikli"
                Case 200
                    Subfolder = "Partneri"
                Case 300
                    Subfolder = "Skladista"
                Case 400
                    Subfolder = "Temp"
                Case Else
                    Subfolder = "GlavnaKnjiga"
            End Select
            ' SourceID -1 keeps the local file name. Any other value names the file by ID, for
            ' example 17 and ".xlsx" give "17.xlsx".
            If SourceID <> -1 Then
                strFullName = SourceID & strExtension
            End If
            Try
                If Vrsta = 100 AndAlso strExtension = ".zip" Then
                    strReturn = cl.UploadArtikliZip(gFirmaGUID, oBytes)
                Else
                    strReturn = cl.UploadDocument(gFirmaGUID, Subfolder, strFullName, Opis, oBytes)
                End If
                cl.Close()
                ' Shows the server error without its six-character "ERROR:" prefix, but returns
                ' the full prefixed string to the caller.
                If strReturn.StartsWith("ERROR:") Then
                    WarningMessage(strReturn.Substring(6))
                Else
                    ' Returns "Subfolder/name|kilobytes", the same form BrowseMulti returns.
                    strReturn = Subfolder & "/" & strFullName & "|" & FormatNumber(fs.Length / 1024, 2)
                End If
            Catch ex As Net.WebException
                cl.Abort()
                Call GlobalServiceMessage("classDokumentManager-Browse", ex.ToString)
            Catch ex As Exception
                cl.Abort()
                WarningMessage(ex.ToString)
            End Try
            fs.Close()
            fs.Dispose()
        Else ' ako je korisnik preko dialoga izabrao CANCEL
            strReturn = String.Empty
        End If
        Cursor.Current = Cursors.Default
        Return strReturn
    End Function
    ''' <summary>
    ''' Fetches a stored document's bytes by its "Folder/name" pointer. It returns Nothing if the
    ''' call throws, and the service's error text is shown only when an exception occurs.
    ''' </summary>
    Friend Shared Function DownloadDocument(ByVal PointerName As String) As Byte()
        Dim DokBytes As Byte() = Nothing
        Dim Ime As String = PointerName.Replace("/", "\")
        Dim TempPath As String = Path.GetTempPath()
        Dim inds As Integer
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim ErrorMessage As String = String.Empty
        Cursor.Current = Cursors.WaitCursor
        ' Keeps the text from the first backslash onward, backslash included, so "Ugovori/42.pdf"
        ' becomes "\42.pdf". Here Ime is used only in the warning text.
        inds = Ime.IndexOf("\")
        If inds <> -1 Then
            Ime = Ime.Substring(inds)
        End If
        Try
            ' The pointer is sent unchanged, with its forward slashes; the backslash form is local
            ' only.
            DokBytes = cl.DownloadDocument(gFirmaGUID, PointerName, ErrorMessage)
            cl.Close()
        Catch ex As Net.WebException
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-DownloadDocument", ex.ToString)
        Catch ex As Exception
            cl.Abort()
            WarningMessage("Fajl: " & Ime & vbNewLine & ErrorMessage & " " & ex.ToString)
        End Try
        Return DokBytes
    End Function
    ''' <summary>
    ''' Downloads a document by pointer, writes it to the user's temp folder under its own file
    ''' name, and opens it with the application associated with its extension.
    ''' </summary>
    Friend Shared Sub Open(ByVal pointerName As String)
        Dim DokBytes As Byte() = Nothing
        Dim Ime As String = pointerName.Replace("/", "\")
        Dim TempPath As String = Path.GetTempPath()
        Dim inds As Integer
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim ErrorMessage As String = String.Empty
        Cursor.Current = Cursors.WaitCursor
        inds = Ime.IndexOf("\")
        If inds <> -1 Then
            Ime = Ime.Substring(inds)
        End If
        Try
            DokBytes = cl.DownloadDocument(gFirmaGUID, pointerName, ErrorMessage)
            cl.Close()
            ' A non-empty error from the service stops here, before anything is written to disk.
            If ErrorMessage <> String.Empty Then
                WarningMessage(ErrorMessage)
                Exit Sub
            End If
        Catch ex As Net.WebException
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-Open", ex.ToString)
        Catch ex As Exception
            cl.Abort()
            WarningMessage(ErrorMessage & " " & ex.ToString)
        End Try
        ' Nothing here means the call threw, so no file is written or opened.
        If DokBytes Is Nothing Then
            Cursor.Current = Cursors.Default
            Exit Sub
        End If
        ' Ime already starts with a backslash, so the file lands directly in the temp folder.
        ' File.Create overwrites an earlier copy with the same name.
        Dim fs As FileStream = File.Create(Path.GetTempPath & "\" & Ime)
        fs.Write(DokBytes, 0, DokBytes.Length)
        fs.Flush()
        fs.Close()
        ' Passing a file path to Process.Start opens it through the shell with the default program
        ' for that file type.
        System.Diagnostics.Process.Start(Path.GetTempPath & "\" & Ime)
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Deletes one stored file. Any text the service returns is shown and also returned. If the
    ''' call throws, the exception is reported and an empty string is returned.
    ''' </summary>
    Friend Shared Function DeleteDocument(ByVal SubFolder As String, ByVal FileName As String) As String
        Dim ErrorMessage As String = ""
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Try
            ErrorMessage = cl.DeleteDocument(gFirmaGUID, SubFolder, FileName)
            If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                WarningMessage(ErrorMessage)
            End If
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-DeleteDocument", ex.ToString)
        End Try
        Return ErrorMessage
    End Function
    ''' <summary>
    ''' Passes both pointers and IsMove to the service; by its name, IsMove presumably decides
    ''' between moving and copying. The service fills ErrorMessage, which is shown if it is not
    ''' blank and then returned.
    ''' </summary>
    Friend Shared Function MoveDocument(ByVal PointerFileNameFrom As String, ByVal PointerFileNameTo As String, ByVal IsMove As Boolean) As String
        Dim ErrorMessage As String = ""
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Try
            cl.MoveDocument(gFirmaGUID, PointerFileNameFrom, PointerFileNameTo, IsMove, ErrorMessage)
            If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                WarningMessage(ErrorMessage)
            End If
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-MoveDocument", ex.ToString)
        End Try
        Return ErrorMessage
    End Function
    ''' <summary>
    ''' Has no Try block, so any service exception reaches the caller. The returned text is whatever
    ''' the service sends back.
    ''' </summary>
    Friend Shared Function BackUpDataBaseCheck() As String
        Dim ErrorMessage As String = ""
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        ErrorMessage = cl.BackUpDataBaseCheck(gFirmaGUID)
        cl.Close()
        Return ErrorMessage
    End Function
#Region "ControlUpdate"
    ''' <summary>
    ''' Asks the service to synchronise the company's documents. Any non-empty reply is shown
    ''' through GlobalServiceMessage under the "Sync Documents" title.
    ''' </summary>
    Friend Shared Sub SyncDocuments()
        Dim message As String = ""
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Try
            message = cl.SyncDocuments(gFirmaGUID)
            cl.Close()
            If message <> "" Then
                GlobalServiceMessage("Sync Documents", message)
            End If
        Catch ex As Exception
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-SyncDocuments", ex.ToString)
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Replaces the stored description of one file and returns the service's reply, or an empty
    ''' string if the call throws.
    ''' </summary>
    Friend Shared Function UpdateOpis(SubFolder As String, FileName As String, NoviOpis As String) As String
        Dim message As String = ""
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Try
            message = cl.UpdateOpis(gFirmaGUID, SubFolder, FileName, NoviOpis)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            Call GlobalServiceMessage("classDokumentManager-UpdateOpis", ex.ToString)
        End Try
        Return message
    End Function

    ''' <summary>
    ''' Returns an empty string when the extension is allowed, otherwise a message listing all 15
    ''' allowed types. The argument must include the leading dot, as Path.GetExtension gives it.
    ''' </summary>
    Friend Shared Function ProvjeraValidneExtenzije(ByVal ext As String) As String
        Dim sReturn As String = String.Empty
        Dim ValidneExtenzije As String() = {"png", "jpg", "jpeg", "doc", "xls", "docx", "xlsx", "pdf", "txt", "zip", "rar", "odt", "ods", "csv", "msg"}
        Dim isValid As Boolean = False
        For i = 0 To ValidneExtenzije.Length - 1
            ' The comparison ignores case, so ".PDF" passes. "pdf" without a dot fails, and so
            ' does the empty string Path.GetExtension returns for a file with no extension.
            If ext.ToLower = "." & ValidneExtenzije(i).ToLower Then
                isValid = True
                Exit For
            End If

        Next
        If Not isValid Then
            sReturn = "Nije validan tip dokumenta. Validni tipovi su: " & String.Join(",", ValidneExtenzije)
        End If
        Return sReturn
    End Function
    ''' <summary>
    ''' Requests an export for the given date range and returns its bytes, or Nothing if the call
    ''' throws. The service's error text goes into a local variable and is not shown to the user.
    ''' </summary>
    Friend Shared Function Selmerex_ExportJalvaro(ByVal odDat As Date, ByVal doDate As Date) As Byte()
        Dim cl As CloudDocumentManager.CloudDocumentManagerClient = New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim res As Byte() = Nothing
        Dim sErrorMessage As String = ""
        Dim success As Boolean = False
        Try
            res = cl.Selmerex_ExportExcelJalvaro(gFirmaGUID, odDat, doDate, sErrorMessage)
            cl.Close()
            success = True
        Catch ex As Exception
            Call GlobalServiceMessage("classDokumentManager-Selmerex_ExportJalvaro", ex.ToString)
        Finally
            If Not success Then
                cl.Abort()
            End If
        End Try
        Return res
    End Function
End Class
