' Adds actions to the fiscalization form for the record focused in GView: it builds a contract
' folder from document templates, shows a device's history, prepares the editor for a new or
' existing record, and deletes a record. Every server call goes through a CloudAlatiClient built
' the same way, from the auto-login credentials and the "CloudAlati" endpoint. Each call is keyed
' by gFirmaGUID, and the client is closed or aborted once the call ends. Novi and Izmjeni leave
' myID and myRowIndex in a known state for the rest of the form. Brisi and the filter-reset
' picture both end by reloading the grid through PopulateGrid.
Imports LineWin.modPomocneFunkcije
Imports LineWin.modCFG
Imports LineWin.modConstants
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraCharts
Imports System.IO
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Data
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraRichEdit
Partial Public Class FiskalizacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Works on the focused grid row only. It stops if a matching folder exists. Otherwise it
    ''' creates the folder, copies three templates into it, fills in their placeholders, and opens
    ''' the folder.
    ''' </summary>
    Private Sub cm_KreirajFolder_Click(sender As Object, e As EventArgs) Handles cm_KreirajFolder.Click
        Cursor.Current = Cursors.WaitCursor

        Dim UG As String = ""
        Dim NP As String = ""

        UG = GView.GetFocusedRowCellValue(colUGOVOR)
        ' The first character of the contract value is dropped, so a value like "X15" becomes
        ' "15". That shortened number is what folder names are matched and built on.
        UG = UG.Substring(1)

        NP = GView.GetFocusedRowCellValue(colP_NAZIV)
        NP = OcistiNazivZaDatoteke(NP)


        Dim PART As String = GView.GetFocusedRowCellValue(colPARTNER)
        Dim IBFU As String = GView.GetFocusedRowCellValue(colIBFU)


        Dim UGN As String = ""
        Dim UGSarajevoFOLDER As String = "Z:\AA-Fiskalizacija 2010\Ugovori po klijentima II krug\Sarajevo\"

        'Provjera da li postoji folder
        Try
            Dim DD As New DirectoryInfo(UGSarajevoFOLDER)
            Dim MyDirs As DirectoryInfo() = DD.GetDirectories

            For Each MyDir In MyDirs
                ' A folder counts as existing when its name is the shortened number or starts
                ' with it followed by a space.
                If MyDir.Name = UG OrElse MyDir.Name.StartsWith(UG & " ") Then
                    UGN = MyDir.Name
                    Exit For
                End If
            Next
        Catch ex As Exception
            UGN = ""
        End Try


        If UGN <> "" Then 'folderpostoji
            Cursor.Current = Cursors.Default
            MsgBox("Folder već postoji!")
            Exit Sub
        End If

        ' From here UGN holds the bare number and UG holds the folder name. For example, UG "15"
        ' and NP "Firma" give the folder "15 Firma" and files named "15 Firma Aneks1 Ugovora o
        ' servisu.docx", and so on.
        UGN = UG
        UG = UG & " " & NP

        Dim A1 As String = UGSarajevoFOLDER & UG & "\" & UGN & " " & NP & " Aneks1 Ugovora o servisu.docx"
        Dim UGOSP As String = UGSarajevoFOLDER & UG & "\" & UGN & " " & NP & " Ugovor_o_kupoprodaji_distributer_kupac.docx"
        Dim UGOSE As String = UGSarajevoFOLDER & UG & "\" & UGN & " " & NP & " Ugovor_o_servisiranju_Serviser_kupac.docx"

        'Kreiranje foldera
        Try
            ' CreateDirectory does nothing if the folder already exists. File.Copy without
            ' overwrite throws if a target file is already present, and that lands in the Catch. A
            ' failure partway leaves the folder behind, so the next attempt stops at the "already
            ' exists" check.
            System.IO.Directory.CreateDirectory(UGSarajevoFOLDER & UG)
            System.IO.File.Copy(UGSarajevoFOLDER & "URNEK - Aneks1 Ugovora o servisu.docx", A1)
            System.IO.File.Copy(UGSarajevoFOLDER & "URNEK - Ugovor_o_kupoprodaji_distributer_kupac.docx", UGOSP)
            System.IO.File.Copy(UGSarajevoFOLDER & "URNEK - Ugovor_o_servisiranju_Serviser_kupac.docx", UGOSE)

            ' REC is a form-level field. It is added to Controls only while the templates are
            ' processed, and the Finally block removes and disposes it on every path.
            REC = New RichEditControl
            REC.Name = "REC"
            REC.Size = New System.Drawing.Size(971, 421)
            REC.TabIndex = 0
            Me.Controls.Add(REC)

            Dim PO As classPartneri = New classPartneri(PART)
            ' The first two characters of IBFU select the device model. An IBFU shorter than two
            ' characters gives a shorter prefix.
            Dim MJ As String = VB.Left(GView.GetFocusedRowCellValue(colIBFU).ToString, 2)

            Dim TMODE As String = "Tring"
            ' A prefix not listed below keeps the default set on the line above.
            Select Case MJ
                Case "AA" : TMODE = "Tring Favourite"
                Case "AB" : TMODE = "Tring Favourite Plus"
                Case "AC" : TMODE = "Tring Partner"
                Case "AD" : TMODE = "TringEpson T260"
                Case "AE" : TMODE = "TringEpsonT200"
                Case "AF" : TMODE = "Tring FP1"
                Case "AG" : TMODE = "Tring ONE"
                Case "AH" : TMODE = "Tring T202"
                Case "AI" : TMODE = "Tring"
                Case "AJ" : TMODE = "TringFP1 Plus"
            End Select

            'Aneksi urneka sa brojem ugovora za servis:
            REC.LoadDocument(A1)
            ' Each Replace rewrites the whole RTF text of the loaded document. Names, city,
            ' street, bank and director pass through RtfTekst, while JIB, account, device and IBFU
            ' are inserted as they are.
            REC.RtfText = REC.RtfText.Replace("[BROJ]", UGN)
            REC.RtfText = REC.RtfText.Replace("[YY]", VB.Year(VB.Now).ToString)
            REC.RtfText = REC.RtfText.Replace("[DATUM]", FormatDateTime(VB.Now, DateFormat.ShortDate))
            REC.RtfText = REC.RtfText.Replace("[FIRMA]", RtfTekst(PO.Naziv))
            REC.RtfText = REC.RtfText.Replace("[GRAD]", RtfTekst(PO.GradIme))
            ' Optional partner fields are replaced only when they are non-empty. A missing value
            ' leaves its placeholder visible in the saved document.
            If NullToPrazno(PO.Ulica) <> "" Then REC.RtfText = REC.RtfText.Replace("[ADRESA]", RtfTekst(PO.Ulica))
            If NullToPrazno(PO.JIB) <> "" Then REC.RtfText = REC.RtfText.Replace("[JIB]", PO.JIB)
            If NullToPrazno(PO.BankaRacun) <> "" Then REC.RtfText = REC.RtfText.Replace("[RACUN]", PO.BankaRacun)
            If NullToPrazno(PO.BankaNaziv) <> "" Then REC.RtfText = REC.RtfText.Replace("[BANKA]", RtfTekst(PO.BankaNaziv))
            If NullToPrazno(PO.Direktor) <> "" Then REC.RtfText = REC.RtfText.Replace("[DIREKTOR]", RtfTekst(PO.Direktor))
            REC.RtfText = REC.RtfText.Replace("[UREDJAJ]", TMODE)
            REC.RtfText = REC.RtfText.Replace("[IBFU]", IBFU)
            ' SaveDocument with no arguments writes back to the file loaded into REC. The two
            ' blocks below repeat this sequence for the other templates, so any change to the
            ' placeholders must be made in all three.
            REC.SaveDocument()

            REC.LoadDocument(UGOSP)
            REC.RtfText = REC.RtfText.Replace("[BROJ]", UGN)
            REC.RtfText = REC.RtfText.Replace("[YY]", VB.Year(VB.Now).ToString)
            REC.RtfText = REC.RtfText.Replace("[DATUM]", FormatDateTime(VB.Now, DateFormat.ShortDate))
            REC.RtfText = REC.RtfText.Replace("[FIRMA]", RtfTekst(PO.Naziv))
            REC.RtfText = REC.RtfText.Replace("[GRAD]", RtfTekst(PO.GradIme))
            If NullToPrazno(PO.Ulica) <> "" Then REC.RtfText = REC.RtfText.Replace("[ADRESA]", RtfTekst(PO.Ulica))
            If NullToPrazno(PO.JIB) <> "" Then REC.RtfText = REC.RtfText.Replace("[JIB]", PO.JIB)
            If NullToPrazno(PO.BankaRacun) <> "" Then REC.RtfText = REC.RtfText.Replace("[RACUN]", PO.BankaRacun)
            If NullToPrazno(PO.BankaNaziv) <> "" Then REC.RtfText = REC.RtfText.Replace("[BANKA]", RtfTekst(PO.BankaNaziv))
            If NullToPrazno(PO.Direktor) <> "" Then REC.RtfText = REC.RtfText.Replace("[DIREKTOR]", RtfTekst(PO.Direktor))
            REC.RtfText = REC.RtfText.Replace("[UREDJAJ]", TMODE)
            REC.RtfText = REC.RtfText.Replace("[IBFU]", IBFU)
            REC.SaveDocument()

            REC.LoadDocument(UGOSE)
            REC.RtfText = REC.RtfText.Replace("[BROJ]", UGN)
            REC.RtfText = REC.RtfText.Replace("[YY]", VB.Year(VB.Now).ToString)
            REC.RtfText = REC.RtfText.Replace("[DATUM]", FormatDateTime(VB.Now, DateFormat.ShortDate))
            REC.RtfText = REC.RtfText.Replace("[FIRMA]", RtfTekst(PO.Naziv))
            REC.RtfText = REC.RtfText.Replace("[GRAD]", RtfTekst(PO.GradIme))
            If NullToPrazno(PO.Ulica) <> "" Then REC.RtfText = REC.RtfText.Replace("[ADRESA]", RtfTekst(PO.Ulica))
            If NullToPrazno(PO.JIB) <> "" Then REC.RtfText = REC.RtfText.Replace("[JIB]", PO.JIB)
            If NullToPrazno(PO.BankaRacun) <> "" Then REC.RtfText = REC.RtfText.Replace("[RACUN]", PO.BankaRacun)
            If NullToPrazno(PO.BankaNaziv) <> "" Then REC.RtfText = REC.RtfText.Replace("[BANKA]", RtfTekst(PO.BankaNaziv))
            If NullToPrazno(PO.Direktor) <> "" Then REC.RtfText = REC.RtfText.Replace("[DIREKTOR]", RtfTekst(PO.Direktor))
            REC.RtfText = REC.RtfText.Replace("[UREDJAJ]", TMODE)
            REC.RtfText = REC.RtfText.Replace("[IBFU]", IBFU)
            REC.SaveDocument()

            PO.Dispose()
            Me.Controls.Remove(REC)

            Cursor.Current = Cursors.Default
            ' Process.Start on a folder path opens it in the shell's file browser.
            Process.Start(UGSarajevoFOLDER & UG)

        Catch
            Cursor.Current = Cursors.Default
            MsgBox("Greška kreiranje foldera/urneka!")
        Finally
            If REC IsNot Nothing Then
                Me.Controls.Remove(REC)
                REC.Dispose()
                REC = Nothing
            End If
        End Try



    End Sub

    ''' <summary>
    ''' Cleans a name for use in file and folder names. It trims, then cuts to 50 characters, then
    ''' strips quotes, apostrophes, ampersands, slashes, backslashes and asterisks, so the result
    ''' can end up shorter than 50. For example, "  A&amp;B / d.o.o. " becomes "AB  d.o.o.".
    ''' </summary>
    Private Function OcistiNazivZaDatoteke(Ime As String) As String
        Dim R As String = NullToPrazno(Ime).Trim
        If R.Length > 50 Then R = R.Substring(0, 50)
        R = R.Replace("""", "")
        R = R.Replace("'", "")
        R = R.Replace("&", "")
        R = R.Replace("/", "")
        R = R.Replace("\", "")
        R = R.Replace("*", "")

        Return R
    End Function

    ''' <summary>
    ''' Asks the service for the history of the focused record's ID. It formats the rows as
    ''' fixed-width text under a header line and shows them through MyNotePad.
    ''' </summary>
    Private Sub cm_Historija_Click(sender As Object, e As EventArgs) Handles cm_Historija.Click
        Dim CMD As String = ""

        CMD = "Historija za: " & GView.GetFocusedRowCellValue(colIBFU) & ", " & GView.GetFocusedRowCellValue(colP_NAZIV) & ", " & GView.GetFocusedRowCellValue(colMJESTO) & vbNewLine & vbNewLine

        Dim DTH As New DataTable("DT")

        Dim client1 As New LineWin.CloudAlati.CloudAlatiClient
        client1.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client1.ClientCredentials.UserName.Password = gAutoLoginPassword
        client1.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim ERR As String = String.Empty

        Dim I As Integer = 0

        Try
            ' ERR is filled by the service. Any non-empty value is shown to the user and ends the
            ' method before the rows are read.
            DTH = client1.Fiskalizacija_GetHistorija(gFirmaGUID, GView.GetFocusedRowCellValue(colID), ERR).Tables(0)

            If ERR <> "" Then
                Cursor.Current = Cursors.Default
                WarningMessage(ERR)
                Exit Sub
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            WarningMessage(ex.ToString)
            Exit Sub
        Finally
            ' A faulted channel cannot be closed cleanly, so it is aborted instead. The same
            ' pattern is used in Izmjeni and Brisi.
            If client1.State = System.ServiceModel.CommunicationState.Faulted Then
                client1.Abort()
            Else
                client1.Close()
            End If
        End Try

        For I = 0 To DTH.Rows.Count - 1
            ' The columns are padded to 40, 16, 30 and 30 characters. PadRight never truncates, so
            ' a longer value pushes the rest of its line to the right.
            CMD = CMD & NullToPrazno(DTH.Rows(I).Item("NAPOMENA")).PadRight(40, " ")
            CMD = CMD & FormatDateTime(CDate(DTH.Rows(I).Item("DATUM")), DateFormat.ShortDate).PadRight(16, " ")
            CMD = CMD & "ULAZ:" & DTH.Rows(I).Item("DATUM_IN").ToString.PadRight(30, " ")
            CMD = CMD & "IZLAZ:" & DTH.Rows(I).Item("DATUM_OUT").ToString.PadRight(30, " ")
            CMD = CMD & NullToPrazno(DTH.Rows(I).Item("USER_NAME"))
            CMD = CMD & vbNewLine
        Next

        DTH.Dispose()

        MyNotePad(CMD)

    End Sub

    ''' <summary>
    ''' Starts a new record. It does nothing when btnNovi is disabled. It locks the window for
    ''' editing, clears the fields and fills in the next contract number from the server.
    ''' </summary>
    Private Sub Novi()
        If Not Me.btnNovi.Enabled Then Exit Sub

        LockBasicWindow(True)

        ClearFields()

        txtUgovor.Text = NextUgovor()

        ' These replace the values Izmjeni sets from the focused row. The technical grid GC2 is
        ' hidden because a new record has no IBFU yet.
        myID = -1
        Me.GC2.Visible = False
        myRowIndex = 0

        Me.txtPartner.Select()
        Me.txtPartner.Focus()
    End Sub

    ''' <summary>
    ''' Returns the next contract number from the service. A service error message is shown, but the
    ''' returned value is still used. An exception gives an empty string, leaving txtUgovor blank.
    ''' </summary>
    Private Function NextUgovor() As String
        Dim R As String = ""
        Dim ERR As String = String.Empty

        Dim client1 As New LineWin.CloudAlati.CloudAlatiClient
        client1.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client1.ClientCredentials.UserName.Password = gAutoLoginPassword
        client1.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            R = client1.Fiskalizacija_NextUgovor(gFirmaGUID, ERR)
            ' The client is closed right after a successful call. If the call throws, Close is
            ' skipped and the Catch aborts the client instead.
            client1.Close()

            If ERR <> "" Then
                WarningMessage(ERR)
            End If

        Catch ex As Exception
            client1.Abort()
            WarningMessage(ex.ToString)
            R = ""
        End Try

        Return R
    End Function

    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        ' Column filters are cleared before reloading, so the refreshed grid shows every row
        ' PopulateGrid returns.
        Me.GView.ClearColumnsFilter()
        PopulateGrid()
    End Sub

    ''' <summary>
    ''' Loads the focused grid row into the edit fields. It loads the technical grid for the IBFU,
    ''' then records the row handle and ID. It does nothing if btnIzmjeni is disabled or no data row
    ''' is focused.
    ''' </summary>
    Private Sub Izmjeni()
        Dim selID As String = ""

        If Not Me.btnIzmjeni.Enabled Then Exit Sub
        If GView.FocusedRowHandle < 0 Then Exit Sub

        ' The ID is read before ClearFields and LockBasicWindow run. It is only stored in myID at
        ' the end, after all fields are filled.
        selID = GView.GetRowCellValue(GView.FocusedRowHandle, colID).ToString
        ClearFields()
        LockBasicWindow(True)

        Me.txtPartner.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colPARTNER)
        Me.lbnPartner.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colP_NAZIV)
        Me.txtIBFU.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colIBFU)
        Me.txtMjesto.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colMJESTO)
        Me.txtUgovor.Text = GView.GetRowCellValue(GView.FocusedRowHandle, colUGOVOR)

        ' Empty date cells set the editor to Nothing rather than a date. This pattern repeats for
        ' the defiscalization and service dates.
        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colDAT_FIS)) = "" Then
            Me.deDatumFiskalizacije.EditValue = Nothing
        Else
            Me.deDatumFiskalizacije.EditValue = FMDT(CDate(GView.GetRowCellValue(GView.FocusedRowHandle, colDAT_FIS)), DateFormat.ShortDate)
        End If

        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colDAT_DEF)) = "" Then
            Me.deDatumDefiskalizacije.EditValue = Nothing
        Else
            Me.deDatumDefiskalizacije.EditValue = FMDT(CDate(GView.GetRowCellValue(GView.FocusedRowHandle, colDAT_DEF)), DateFormat.ShortDate)
        End If

        ' If the stored status cannot be assigned to the combo, the error is swallowed and the
        ' status stays as ClearFields left it.
        Try
            cboStatus.EditValue = GView.GetRowCellValue(GView.FocusedRowHandle, colSTATUS)
        Catch
        End Try

        Me.txtNapomena.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colNAPOMENA))
        Me.txtRBRP.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colRBRP))
        Me.txtServisNapomena.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colSERVISNAPOMENA))

        If NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colSERVISDATUM)) = "" Then
            Me.deServisDatum.EditValue = Nothing
        Else
            Me.deServisDatum.EditValue = FMDT(CDate(GView.GetRowCellValue(GView.FocusedRowHandle, colSERVISDATUM)), DateFormat.ShortDate)
        End If

        txtPrioritet.Text = NullToPrazno(GView.GetRowCellValue(GView.FocusedRowHandle, colPRIORITET))


        If txtIBFU.Text <> "" Then
            Me.GC2.Visible = True

            Dim DSi As New DataSet
            Dim ERR As String = String.Empty

            Dim client1 As New LineWin.CloudAlati.CloudAlatiClient
            client1.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client1.ClientCredentials.UserName.Password = gAutoLoginPassword
            client1.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

            Try
                ' If this call throws, DSi stays the empty DataSet created above. Tables.Count is
                ' then 0, and GC2 keeps its previous data source.
                DSi = client1.Fiskalizacija_PopulateGRID_Tehnicki(gFirmaGUID, txtIBFU.Text, txtPartner.Text)
            Catch ex As Exception
                WarningMessage(ex.ToString)
            Finally
                If client1.State = System.ServiceModel.CommunicationState.Faulted Then
                    client1.Abort()
                Else
                    client1.Close()
                End If
            End Try

            If DSi.Tables.Count > 0 Then
                ' A copy of the table is bound, so the grid's data does not depend on the DataSet
                ' disposed on the next line.
                Me.GC2.DataSource = DSi.Tables(0).Copy
            End If
            DSi.Dispose()
        End If

        myRowIndex = GView.FocusedRowHandle
        myID = CInt(selID)

        Me.txtPartner.Select()
        Me.txtPartner.Focus()

    End Sub

    ''' <summary>
    ''' Deletes the focused record after a Yes/No confirmation. On success, or when the ID check
    ''' below is skipped, the grid is reloaded.
    ''' </summary>
    Private Sub Brisi()

        If Not Me.btnBrisi.Enabled Then Exit Sub
        ' Negative handles are group rows and the grid's special rows. None refers to a
        ' record.
        If GView.FocusedRowHandle < 0 Then Exit Sub

        Dim R As String = ""
        Dim R2 As String = ""

        myID = GView.GetRowCellValue(GView.FocusedRowHandle, colID)
        myRowIndex = 0
        ' In Visual Basic, comparing a string to Nothing treats Nothing as an empty string. The
        ' check therefore fails only when the ID's text is empty.
        If myID.ToString <> Nothing Then
            R2 = "ID:" & GView.GetRowCellValue(GView.FocusedRowHandle, colID) & "  IBFU (" & GView.GetRowCellValue(GView.FocusedRowHandle, colIBFU) & ") " & GView.GetRowCellValue(GView.FocusedRowHandle, colP_NAZIV)
            ' ShowYesNo reports the user's choice through the global gYesNo rather than a return
            ' value.
            ShowYesNo(LR(2362, -1) & " " & R2, "", LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then Exit Sub

            myRowIndex = GView.FocusedRowHandle

            Dim DS As New DataSet()

            Dim client1 = New LineWin.CloudAlati.CloudAlatiClient()
            client1.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client1.ClientCredentials.UserName.Password = gAutoLoginPassword
            client1.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

            Try
                ' Fiskalizacija_Brisi returns an empty string on success and an error text
                ' otherwise. A non-empty result is shown and ends the method without reloading the
                ' grid.
                R = client1.Fiskalizacija_Brisi(gFirmaGUID, myID)

                If R <> "" Then
                    WarningMessage(R)
                    Exit Sub
                End If

            Catch ex As Exception
                WarningMessage(ex.ToString)
                Exit Sub
            Finally
                If client1.State = System.ServiceModel.CommunicationState.Faulted Then
                    client1.Abort()
                Else
                    client1.Close()
                End If
            End Try

        End If

        ' R is still empty here both after a successful delete and when the ID check was skipped.
        ' In either case the grid is reloaded.
        If R = "" Then
            PopulateGrid()
        End If

    End Sub

End Class
