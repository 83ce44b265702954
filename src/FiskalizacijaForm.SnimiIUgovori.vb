' Prints the grid, clears the note fields, builds contract documents for the focused grid row, and
' saves the edited record through a web service. Contract creation finds or creates a per-contract
' folder under a fixed parent directory. It copies the sale template only for a new folder, plus a
' service template chosen by the menu's type code. It then loads each copy into a temporary
' rich-edit control and replaces bracketed placeholders with partner data escaped by RtfTekst.
' Saving validates the inputs and sends them with myID, then either reloads the grid and refocuses
' the new row or writes the values into the focused row; the global gYesNo carries the answer of
' each ShowYesNo prompt.
Imports LineWin
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraPrinting
Imports System.IO

Partial Public Class FiskalizacijaForm
    Inherits DevExpress.XtraEditors.XtraForm




    Private Sub Printaj()

        Dim myFirmaNaziv As String = GetFirma.FirmaIme
        Dim myFormIme As String = Text
        Dim myVrstaDok As String = ""
        Dim myFooterLeft As String = My.Application.Info.Copyright
        ' DevExpress replaces this page-info pattern at print time with the current page number
        ' and the page count.
        Dim myFooterCenter As String = "[Page # of Pages #]"

        Dim myUser As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "

        ' The user text is the first name plus the surname's first letter and a dot; when
        ' DatumNaDokumentima is True the current date and time are appended.
        If GetFirma.DatumNaDokumentima = True Then
            myUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            myUser = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim phf As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)

        ' Both areas are cleared first so that repeated printing does not add a second set of
        ' entries to the same link.
        phf.Header.Content.Clear()
        phf.Footer.Content.Clear()

        phf.Header.Content.AddRange(New String() {myFirmaNaziv, myFormIme, myVrstaDok})
        phf.Footer.Content.AddRange(New String() {myFooterLeft, myFooterCenter, myUser})

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Clearing the service note and date together keeps the pair consistent with Snimi, which
    ''' rejects one without the other.
    ''' </summary>
    Private Sub lblServis_Click(sender As Object, e As EventArgs) Handles lblServis.Click
        txtServisNapomena.Text = ""
        deServisDatum.EditValue = Nothing

    End Sub

    Private Sub lblNapomena_Click(sender As Object, e As EventArgs) Handles lblNapomena.Click
        txtNapomena.Text = ""
    End Sub

    ''' <summary>
    ''' Each of these menu items passes a type code that selects the service template
    ''' "&lt;code&gt;.docx" in the parent folder and is also written into the service contract's
    ''' file name.
    ''' </summary>
    Private Sub cm_KreirajFolderNN14_Click(sender As Object, e As EventArgs) Handles cm_KreirajFolderNN14.Click
        Novi_Template_Ugovora("NN14")
    End Sub

    Private Sub cm_KreirajFolderNN19_Click(sender As Object, e As EventArgs) Handles cm_KreirajFolderNN19.Click
        Novi_Template_Ugovora("NN19")
    End Sub

    Private Sub cm_KreirajFolderNO14_Click(sender As Object, e As EventArgs) Handles cm_KreirajFolderNO14.Click
        Novi_Template_Ugovora("NO14")
    End Sub

    Private Sub cm_KreirajFolderNO19_Click(sender As Object, e As EventArgs) Handles cm_KreirajFolderNO19.Click
        Novi_Template_Ugovora("NO19")
    End Sub

    ''' <summary>
    ''' Works on the focused grid row. It finds or creates its folder, copies the templates, fills
    ''' the placeholders in each copy and opens the folder. When the folder already exists and the
    ''' user confirms, only the service contract is produced inside it.
    ''' </summary>
    Private Sub Novi_Template_Ugovora(Vrsta As String)

        Cursor.Current = Cursors.WaitCursor

        Dim myUgovor As String = ""

        myUgovor = GView.GetFocusedRowCellValue(colUGOVOR)
        ' The contract value loses its first character, so "X1234" becomes "1234", and that number
        ' is used for folder matching and as the [BROJ] value.
        myUgovor = myUgovor.Substring(1)

        Dim myPNAZIV As String = GView.GetFocusedRowCellValue(colP_NAZIV)
        ' The partner name is passed through OcistiNazivZaDatoteke before it becomes part of
        ' folder and file names.
        myPNAZIV = OcistiNazivZaDatoteke(myPNAZIV)

        Dim myPartner As String = GView.GetFocusedRowCellValue(colPARTNER)
        Dim myIBFU As String = GView.GetFocusedRowCellValue(colIBFU)

        Dim gSkip As Boolean = False

        Dim myPOSTOJECI As String = ""

        Dim myFolderParentSarajevo As String = "Z:\AA-Fiskalizacija 2010\Ugovori po klijentima II krug\Sarajevo\"
        Dim di As DirectoryInfo


        Try

            ' If the parent directory cannot be read, for example because it does not exist, the
            ' Catch treats it as having no matching folder and creation goes ahead.
            Dim dr As DirectoryInfo = New DirectoryInfo(myFolderParentSarajevo)

            For Each di In dr.GetDirectories()

                ' A folder matches when its name is the contract number or starts with it followed
                ' by a space, and the first match ends the search.
                If di.Name = myUgovor OrElse di.Name.StartsWith(myUgovor & " ") = True Then
                    myPOSTOJECI = di.Name
                    Exit For
                End If

            Next

        Catch ex As Exception
            myPOSTOJECI = ""

        End Try

        If myPOSTOJECI <> "" Then
            'Folder već postoji, da li forsira kreiranje?
            Cursor.Current = Cursors.Default

            ' Answering No leaves everything untouched; Yes sets gSkip, so the existing folder is
            ' reused and the sale contract is not created again.
            ShowYesNo("Folder već postoji.", "Da li želite samo formirati Novi Ugovor?", "PODVRDA", False)

            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            Else
                gSkip = True
            End If
        End If

        ' From here on myPOSTOJECI holds the bare contract number, and myUgovor becomes the confirmed
        ' existing folder, otherwise the folder name "number name". For example, "1234" and a name "ABC" give the folder "1234 ABC".
        Dim myPostojeciFolder As String = myPOSTOJECI
        myPOSTOJECI = myUgovor
        If gSkip = True Then
            myUgovor = myPostojeciFolder
        Else
            myUgovor = myUgovor & " " & myPNAZIV
        End If


        ' For number "1234", name "ABC" and type "NN14" in a new folder, the files are "1234
        ' ABC\1234 ABC Ugovor_o_kupoprodaji_distributer_kupac.docx" and "1234 ABC\1234 NN14  ABC
        ' Ugovor_o_servisiranju_Serviser_kupac.docx", with two spaces after the type code.
        Dim myNovi_Template_Ugovora As String = myFolderParentSarajevo & myUgovor & "\" & myPOSTOJECI & " " & myPNAZIV & " Ugovor_o_kupoprodaji_distributer_kupac.docx"
        Dim myNovi_TemplateServis_Ugovora As String = myFolderParentSarajevo & myUgovor & "\" & myPOSTOJECI & " " & Vrsta & "  " & myPNAZIV & " Ugovor_o_servisiranju_Serviser_kupac.docx"

        Try


            ' CreateDirectory does nothing when the folder exists, so the same call serves both
            ' the new and the reused folder.
            Directory.CreateDirectory(myFolderParentSarajevo & myUgovor)

            If gSkip = False Then
                ' File.Copy is called without overwrite, so an existing target file throws. The
                ' Catch below then shows the exception and nothing further is filled.
                System.IO.File.Copy(myFolderParentSarajevo & "URNEK - Ugovor_o_kupoprodaji_distributer_kupac.docx", myNovi_Template_Ugovora)
            End If

            System.IO.File.Copy(myFolderParentSarajevo & Vrsta & ".docx", myNovi_TemplateServis_Ugovora)

            ' The editor control exists only while the contracts are filled; it is removed from
            ' the form and disposed once the filling ends.
            REC = New DevExpress.XtraRichEdit.RichEditControl()

            REC.Name = "REC"
            REC.Size = New System.Drawing.Size(971, 421)
            REC.TabIndex = 0
            Controls.Add(REC)

            Dim classPartner As classPartneri = New classPartneri(myPartner)


            ' The first two characters of IBFU select the device label written into [UREDJAJ]; a
            ' prefix not listed keeps the default set on the next line.
            Dim myIBPR As String = GView.GetFocusedRowCellValue(colIBFU).ToString.Substring(0, 2)
            Dim myTipUredjajaIBFU As String = "Tring"

            Select Case myIBPR
                Case "AA"
                    myTipUredjajaIBFU = "Tring Favourite"
                Case "AB"
                    myTipUredjajaIBFU = "Tring Favourite Plus"
                Case "AC"
                    myTipUredjajaIBFU = "Tring Partner"
                Case "AD"
                    myTipUredjajaIBFU = "TringEpson T260"
                Case "AE"
                    myTipUredjajaIBFU = "TringEpsonT200"
                Case "AF"
                    myTipUredjajaIBFU = "Tring FP1"
                Case "AG"
                    myTipUredjajaIBFU = "Tring ONE"
                Case "AH"
                    myTipUredjajaIBFU = "Tring T202"
                Case "AI"
                    myTipUredjajaIBFU = "Tring"
                Case "AJ"
                    myTipUredjajaIBFU = "TringFP1 Plus"
                Case "AL"
                    myTipUredjajaIBFU = "TringFP1 C"

            End Select

            ' The sale contract is filled only when its copy was made, which happens only for a
            ' new folder.
            If gSkip = False Then
                'Ugovor o kupoprodaji 
                REC.LoadDocument(myNovi_Template_Ugovora)
                ' Each Replace reads the whole RTF, replaces every occurrence of one placeholder
                ' and writes the result back. A placeholder is found only if it appears in the RTF
                ' as one unbroken piece of literal text.
                REC.RtfText = REC.RtfText.Replace("[BROJ]", myPOSTOJECI)
                REC.RtfText = REC.RtfText.Replace("[YY]", Year(Now).ToString)
                REC.RtfText = REC.RtfText.Replace("[DATUM]", FormatDateTime(Now, vbShortDate))
                ' Name-like values go through RtfTekst so backslashes, braces and non-ASCII
                ' letters become valid RTF; JIB, account, date, number and IBFU are inserted
                ' unescaped.
                REC.RtfText = REC.RtfText.Replace("[FIRMA]", RtfTekst(classPartner.Naziv))
                REC.RtfText = REC.RtfText.Replace("[GRAD]", RtfTekst(classPartner.GradIme))


                ' Optional partner fields are replaced only when non-empty, so an empty value
                ' leaves its placeholder visible in the document.
                If NullToPrazno(classPartner.Ulica) <> "" Then
                    REC.RtfText = REC.RtfText.Replace("[ADRESA]", RtfTekst(classPartner.Ulica))
                End If


                If NullToPrazno(classPartner.JIB) <> "" Then
                    REC.RtfText = REC.RtfText.Replace("[JIB]", classPartner.JIB)
                End If

                If NullToPrazno(classPartner.BankaRacun) <> "" Then
                    REC.RtfText = REC.RtfText.Replace("[RACUN]", classPartner.BankaRacun)
                End If

                If NullToPrazno(classPartner.BankaNaziv) <> "" Then
                    REC.RtfText = REC.RtfText.Replace("[BANKA]", RtfTekst(classPartner.BankaNaziv))
                End If

                If NullToPrazno(classPartner.Direktor) <> "" Then
                    REC.RtfText = REC.RtfText.Replace("[DIREKTOR]", RtfTekst(classPartner.Direktor))
                End If

                REC.RtfText = REC.RtfText.Replace("[UREDJAJ]", myTipUredjajaIBFU)
                REC.RtfText = REC.RtfText.Replace("[IBFU]", myIBFU)

                ' Saving without arguments writes back to the file that was loaded, so the copied
                ' template is overwritten by the filled contract.
                REC.SaveDocument()

            End If


            'Ugovor o servisu 
            REC.LoadDocument(myNovi_TemplateServis_Ugovora)
            REC.RtfText = REC.RtfText.Replace("[BROJ]", myPOSTOJECI)
            REC.RtfText = REC.RtfText.Replace("[YY]", Year(Now).ToString)
            REC.RtfText = REC.RtfText.Replace("[DATUM]", FormatDateTime(Now, vbShortDate))
            REC.RtfText = REC.RtfText.Replace("[FIRMA]", RtfTekst(classPartner.Naziv))
            REC.RtfText = REC.RtfText.Replace("[GRAD]", RtfTekst(classPartner.GradIme))


            If NullToPrazno(classPartner.Ulica) <> "" Then
                REC.RtfText = REC.RtfText.Replace("[ADRESA]", RtfTekst(classPartner.Ulica))
            End If


            If NullToPrazno(classPartner.JIB) <> "" Then
                REC.RtfText = REC.RtfText.Replace("[JIB]", classPartner.JIB)
            End If

            If NullToPrazno(classPartner.BankaRacun) <> "" Then
                REC.RtfText = REC.RtfText.Replace("[RACUN]", classPartner.BankaRacun)
            End If

            If NullToPrazno(classPartner.BankaNaziv) <> "" Then
                REC.RtfText = REC.RtfText.Replace("[BANKA]", RtfTekst(classPartner.BankaNaziv))
            End If

            If NullToPrazno(classPartner.Direktor) <> "" Then
                REC.RtfText = REC.RtfText.Replace("[DIREKTOR]", RtfTekst(classPartner.Direktor))
            End If


            REC.RtfText = REC.RtfText.Replace("[UREDJAJ]", myTipUredjajaIBFU)
            REC.RtfText = REC.RtfText.Replace("[IBFU]", myIBFU)

            REC.SaveDocument()
            classPartner.Dispose()

            Controls.Remove(REC)

            Cursor.Current = Cursors.Default
            ' Starting a process on a folder path opens that folder in the shell's file browser.
            Diagnostics.Process.Start(myFolderParentSarajevo & myUgovor)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.ToString)
        Finally
            ' Runs after success and after failure, and setting REC to Nothing lets a later check
            ' see that no editor exists.
            If REC IsNot Nothing Then
                Controls.Remove(REC)
                REC.Dispose()
                REC = Nothing
            End If
        End Try
    End Sub

    Private Function RtfTekst(Tekst As String) As String
        If Tekst Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In Tekst
            Dim n As Integer = AscW(ch)
            If ch = "\"c OrElse ch = "{"c OrElse ch = "}"c Then
                sb.Append("\"c).Append(ch)
            ElseIf n > 127 Then
                If n > 32767 Then n -= 65536
                sb.Append("\u").Append(n).Append("?"c)
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Validates the inputs, sends the record to the service, and then refreshes the grid for a new
    ''' record or updates the focused row for an existing one. Any failed check or service error
    ''' returns before LockBasicWindow(False) is reached.
    ''' </summary>
    Private Sub Snimi()


        Dim myMessage As String = ""
        Dim myControl As Control = Nothing

        ' The partner check reads lbnPartner, but focus on failure goes to txtPartner.
        If lbnPartner.Text = "" Then
            ' The LR(176) heading is added once, before the first missing field, and every missing
            ' field adds a " - label" line. myControl ends as the last missing control, so with
            ' partner and contract both empty the message has two lines and focus goes to
            ' txtUgovor.
            myMessage = LR(176, -1) & vbNewLine
            myMessage = myMessage & " - " & lblPartner.Text & vbNewLine
            myControl = txtPartner
        End If

        If txtIBFU.Text = "" Then
            If myMessage = "" Then myMessage = LR(176, -1) & vbNewLine
            myMessage = myMessage & " - " & lblIBFU.Text & vbNewLine
            myControl = txtIBFU
        End If

        If txtUgovor.Text = "" Then
            If myMessage = "" Then myMessage = LR(176, -1) & vbNewLine
            myMessage = myMessage & " - " & lblUgovor.Text & vbNewLine
            myControl = txtUgovor
        End If

        If deDatumFiskalizacije.Text = "" Then
            If myMessage = "" Then myMessage = LR(176, -1) & vbNewLine
            myMessage = myMessage & " - " & lblDatumFiskalizacije.Text & vbNewLine
            myControl = deDatumFiskalizacije

        End If


        ' The defiscalization date is required only for these two statuses.
        Select Case cboStatus.EditValue
            Case "DE-FISKALIZOVAN", "PROSLIJEĐEN >"
                If deDatumDefiskalizacije.Text = "" Then
                    If myMessage = "" Then myMessage = LR(176, -1) & vbNewLine
                    myMessage = myMessage & " - " & lblDatumDefiskalizacije.Text & vbNewLine
                    myControl = deDatumDefiskalizacije
                End If

        End Select


        If myMessage <> "" Then
            WarningMessage(myMessage & vbNewLine & LR(352, -1))
            myControl.Focus()
            Exit Sub
        End If

        ' An IBFU whose length is not 8 only triggers a warning, and the user may continue.
        If txtIBFU.Text.Length <> 8 Then
            ShowYesNo("IBFU nije ispravan. Dužina nije 8.", "Da li želite nastaviti?", "UPOZORENJE", False)
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If
        End If

        ' The service note and the service date must be both filled or both empty; each direction
        ' of the mismatch is checked separately and focuses the missing field.
        If txtServisNapomena.Text <> "" Then
            If deServisDatum.Text.Trim = "" Then
                WarningMessage("Upisali ste Servisnu Napomenu, a niste upisali Datum Servisa.")
                deServisDatum.Focus()
                Exit Sub
            End If
        End If

        If txtServisNapomena.Text = "" Then
            If deServisDatum.Text.Trim <> "" Then
                WarningMessage("Upisali ste Servisni Datum, a niste upisali Servisnu Napomenu.")
                txtServisNapomena.Focus()
                Exit Sub
            End If
        End If

        Dim myNoviID As Integer = 0
        Dim myERRMSG As String = ""
        ' The service client authenticates with the auto-login credentials and uses an endpoint
        ' address resolved by Get_BL_Service_URI.
        Dim c As New CloudAlati.CloudAlatiClient

        c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        c.ClientCredentials.UserName.Password = gAutoLoginPassword
        c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            ' Date editors showing empty text are reset to Nothing so that the EditValue sent to
            ' the service matches the blank display.
            If deDatumDefiskalizacije.Text = "" Then
                deDatumDefiskalizacije.EditValue = Nothing
            End If

            If deServisDatum.Text = "" Then
                deServisDatum.EditValue = Nothing
            End If

            ' The service gets myID and returns the record's ID; a non-empty myERRMSG after the
            ' call is shown and ends the save.
            myNoviID = c.Fiskalizacija_Snimi(gFirmaGUID, myID,
                                         txtPartner.Text, txtIBFU.Text.Trim(), txtMjesto.Text,
                                         txtUgovor.Text.ToUpper.Trim(), deDatumFiskalizacije.EditValue, deDatumDefiskalizacije.EditValue, cboStatus.EditValue, txtNapomena.Text,
                                         txtRBRP.Text, txtServisNapomena.Text, deServisDatum.EditValue, txtPrioritet.Text,
                                         myERRMSG)

            If myERRMSG <> "" Then
                WarningMessage(myERRMSG)
                Exit Sub
            End If

        Catch ex As Exception

            WarningMessage(ex.ToString)
            Exit Sub

        Finally

            ' A faulted WCF channel cannot be closed cleanly, so it is aborted; otherwise it is
            ' closed normally.
            If c.State = System.ServiceModel.CommunicationState.Faulted Then
                c.Abort()
            Else
                c.Close()
            End If

        End Try

        ' myID of -1 marks a new record. The grid is reloaded, and the row whose ID equals the
        ' returned ID is selected and focused.
        If myID = -1 Then
            PopulateGrid()


            For i As Integer = 0 To GView.RowCount - 1

                If GView.GetRowCellValue(i, colID) = myNoviID Then
                    myRowIndex = i
                    GView.ClearSelection()
                    GView.SelectRow(myRowIndex)
                    GView.FocusedRowHandle = myRowIndex
                    Exit For
                End If

            Next


        Else
            ' For an existing record, the focused row is updated in place without reloading. Its
            ' timestamp column gets today's short date from this machine rather than a value from
            ' the service.
            GView.SetRowCellValue(GView.FocusedRowHandle, colPARTNER, txtPartner.Text)
            GView.SetRowCellValue(GView.FocusedRowHandle, colP_NAZIV, lbnPartner.Text)
            GView.SetRowCellValue(GView.FocusedRowHandle, colIBFU, txtIBFU.Text)
            GView.SetRowCellValue(GView.FocusedRowHandle, colMJESTO, txtMjesto.Text)
            GView.SetRowCellValue(GView.FocusedRowHandle, colUGOVOR, txtUgovor.Text.ToUpper.Trim)
            GView.SetRowCellValue(GView.FocusedRowHandle, colSTATUS, cboStatus.EditValue)
            GView.SetRowCellValue(GView.FocusedRowHandle, colNAPOMENA, txtNapomena.Text)
            GView.SetRowCellValue(GView.FocusedRowHandle, colUSERNAME, GetUser.Login)

            GView.SetRowCellValue(GView.FocusedRowHandle, colDATUM_VRIJEME, FormatDateTime(Now, vbShortDate))
            GView.SetRowCellValue(GView.FocusedRowHandle, colRBRP, txtRBRP.Text)
            GView.SetRowCellValue(GView.FocusedRowHandle, colSERVISNAPOMENA, txtServisNapomena.Text)

            ' Empty date editors store DBNull in their cells rather than empty strings.
            If deDatumFiskalizacije.Text = "" Then
                GView.SetRowCellValue(GView.FocusedRowHandle, colDAT_FIS, DBNull.Value)
            Else
                GView.SetRowCellValue(GView.FocusedRowHandle, colDAT_FIS, deDatumFiskalizacije.Text)
            End If

            If deDatumDefiskalizacije.Text = "" Then
                GView.SetRowCellValue(GView.FocusedRowHandle, colDAT_DEF, DBNull.Value)
            Else
                GView.SetRowCellValue(GView.FocusedRowHandle, colDAT_DEF, deDatumDefiskalizacije.Text)
            End If

            If deServisDatum.Text = "" Then
                GView.SetRowCellValue(GView.FocusedRowHandle, colSERVISDATUM, DBNull.Value)
            Else
                GView.SetRowCellValue(GView.FocusedRowHandle, colSERVISDATUM, deServisDatum.Text)
            End If

            GView.SetRowCellValue(GView.FocusedRowHandle, colPRIORITET, txtPrioritet.Text)

            GView.RefreshData()
        End If

        LockBasicWindow(False)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub

End Class
