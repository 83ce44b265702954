' Handles saving of a two-level document, a header with its items, and two export actions started
' from the same toolbar. The save methods validate the editor fields and write them into a row of
' dtZag or dtSta, keyed by the ids in zagId or staId. They add a new row to the table and focus it
' in its grid, then start a background thread that passes the row to classServisiRMSnimiAsync.
' SnimiZagEnd and SnimiStaEnd take the old id, the new id and a message: they either swap the
' temporary key for the new one, or remove the row and show an error. The New and Edit methods set
' isNew, zagId and staId before showing an editing panel through LockBasicWindow, and the save
' methods read those same fields. The label and CSV actions both open RMUpitnaImportRNForm; the
' CSV is built in a callback that the form is given.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Threading
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Partial Public Class PomocniDokumentiForm
    Inherits XtraForm

#Region "Declarations and methods"
#Region "Declarations"

#Region "Local Variables"

#End Region


#End Region

#Region "Methods/Functions"

#End Region

#End Region

#Region "Event Handlers"
#Region "Form"
#End Region

#Region "Buttons"
    ''' <summary>
    ''' Needs a focused header row, because its PZ_ID is passed to the dialog as polaznoSkladiste.
    ''' Only item rows whose PS_SIFRA is filled in and is found in classArtikal.cacheArtikli go into
    ''' the label table; other rows are dropped without any message.
    ''' </summary>
    Private Sub btnLabelePrint_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnLabelePrint.ItemClick
        If Me.GVZag.FocusedRowHandle >= 0 Then
            Dim dtZaLabele As New DataTable("Labele")
            dtZaLabele.Columns.Add("SKC_SIFRA", GetType(String))
            dtZaLabele.Columns.Add("UNESENIBARKOD", GetType(String))
            dtZaLabele.Columns.Add("PLU", GetType(Integer))
            dtZaLabele.Columns.Add("KOL", GetType(Decimal))
            Dim i As Integer
            Dim drStavka As DataRow
            Dim drArtikal As DataRow
            Dim sUnesenBarKod As String = ""
            ' Reads dtSta directly rather than the item grid, so rows hidden by a grid filter
            ' still get labels. The CSV export reads the grid instead.
            With Me.dtSta
                For i = 0 To .Rows.Count - 1
                    If Not IsDBNull(.Rows(i).Item("PS_SIFRA")) AndAlso Not String.IsNullOrEmpty(CStr(.Rows(i).Item("PS_SIFRA"))) Then
                        drArtikal = classArtikal.cacheArtikli.Rows.Find(.Rows(i).Item("PS_SIFRA"))
                        If drArtikal IsNot Nothing Then
                            drStavka = dtZaLabele.NewRow
                            drStavka.Item("SKC_SIFRA") = .Rows(i).Item("PS_SIFRA")
                            sUnesenBarKod = NullToPrazno(.Rows(i).Item("PS_UNESENIBARKOD"))
                            drStavka.Item("UNESENIBARKOD") = sUnesenBarKod
                            drStavka.Item("KOL") = .Rows(i).Item("PS_KOLICINA")
                            drArtikal = classArtikal.cacheArtikli.Rows.Find(.Rows(i).Item("PS_SIFRA"))
                            drStavka.Item("PLU") = drArtikal.Item("ART_POS_PLUKASE")
                            dtZaLabele.Rows.Add(drStavka)
                        End If
                    End If
                Next
            End With
            ' The label table is handed to the dialog as an object. The Using block disposes the
            ' dialog once ShowDialog returns.
            Using Dok As New RMUpitnaImportRNForm
                Dok.myPosiljalac = "PomDok"
                Dok.dtZaLabele = dtZaLabele
                Dok.polaznoSkladiste = CInt(Me.GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, colPZ_ID))
                Dok.ShowDialog()
            End Using
        End If
    End Sub


    ''' <summary>
    ''' Builds no CSV itself. It gives the dialog a different myPosiljalac and a delegate to
    ''' PomocniDeklaracijeCallBack, which receives the warehouse and VS values when the dialog
    ''' invokes it.
    ''' </summary>
    Private Sub btnDeklaracijeExportCSV_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDeklaracijeExportCSV.ItemClick
        Using Dok As New RMUpitnaImportRNForm
            Dok.myPosiljalac = "PomDokDeklaracijeCSV"
            Dok.PomocniCallBack = AddressOf PomocniDeklaracijeCallBack
            Dok.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Writes one semicolon-terminated line per item row that has a code, with no header row. Each
    ''' line has 35 fields: the code, text and packaging fields, producer, importer, country,
    ''' document number, quantity twice, two prices, tariff and percentage, group, masses, volume,
    ''' brand fields, producer contacts, year and a final empty field. The user then picks where to
    ''' save it.
    ''' </summary>
    Private Sub PomocniDeklaracijeCallBack(ByVal Skladiste As String, ByVal VS As String)
        ' The document number and the year come from the focused header, so without one there is
        ' nothing to export.
        If Me.GVZag.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Dim sOutput As String = ""
        Dim sBrojDokPredracuna As String = NullToPrazno(Me.GVZag.GetFocusedRowCellValue(Me.colPZ_DOK))
        Dim sKoli As String = ""
        Dim i As Integer
        Dim sSifra As String = ""
        Dim myarti As classArtikal
        Dim myPartner As classPartneri
        Dim drDrzava As DataRow
        Dim myCjeno As classCjenovnik
        Dim sProizvodjacAdresa As String = ""
        Dim sProizvodjacPost As String = ""
        Dim sProizvodjacTel As String = ""
        Dim sProizvodjacFax As String = ""
        Dim sProizvodjacMail As String = ""
        Dim sProizvodjacGrad As String = ""
        ' CDate throws if the focused header has no date. SnimiZaglavlje does not let a header be
        ' saved without a date.
        Dim iGodinaDokumenta As Integer = Year(CDate(Me.GVZag.GetFocusedRowCellValue(Me.colPZ_DATDOK)))

        ' An empty Skladiste or "-1" skips the loop. sOutput then stays empty, and the check
        ' further down shows no save dialog.
        If NullToPrazno(Skladiste) <> "" And NullToPrazno(Skladiste) <> "-1" Then
            ' Goes over the rows the item grid currently shows, using row handles in display
            ' order, so a grid filter limits the export.
            For i = 0 To Me.GVSta.RowCount - 1
                sSifra = NullToPrazno(Me.GVSta.GetRowCellValue(i, Me.colPS_SIFRA)).Trim()
                If sSifra <> "" Then
                    ' Only values passed through CsvPolje are quoted when needed; the other fields
                    ' are appended as they are.
                    sOutput += CsvPolje(sSifra) + ";"
                    myarti = New classArtikal(sSifra)
                    sOutput += CsvPolje(myarti.Naziv) + ";"
                    ' Only CR-LF pairs become spaces. A lone CR or LF left in the text makes
                    ' CsvPolje quote the field.
                    sOutput += CsvPolje(myarti.Naziv2.Replace(vbCrLf, " ")) + ";" 'Napomena
                    sOutput += CsvPolje(myarti.JM) + ";"
                    sOutput += CsvPolje(myarti.KatBr) + ";" 'Kataloski broj
                    sOutput += myarti.Pakovanje & ";"
                    ' When an article has no producer, the six contact variables are reset.
                    ' Otherwise the producer address fields of the previous row would be repeated
                    ' in this row's columns.
                    If NullToPrazno(myarti.ProizvId) <> "" Then
                        myPartner = New classPartneri(myarti.ProizvId)
                        sOutput += myPartner.Naziv + ";"
                        sProizvodjacAdresa = myPartner.Ulica
                        sProizvodjacPost = myPartner.Zip
                        sProizvodjacTel = myPartner.Tel
                        sProizvodjacFax = myPartner.Fax
                        sProizvodjacMail = myPartner.Email
                        sProizvodjacGrad = myPartner.GradIme
                        myPartner.Dispose()
                    Else
                        sOutput += ";"
                        sProizvodjacAdresa = ""
                        sProizvodjacPost = ""
                        sProizvodjacTel = ""
                        sProizvodjacFax = ""
                        sProizvodjacMail = ""
                        sProizvodjacGrad = ""
                    End If
                    If NullToPrazno(myarti.Uvoznik) <> "" Then
                        myPartner = New classPartneri(myarti.Uvoznik)
                        sOutput += myPartner.Naziv + ";"
                        myPartner.Dispose()
                    Else
                        sOutput += ";"
                    End If
                    ' A zero or missing country id, or one not found in cacheDrzave, gives an
                    ' empty field, which keeps the column count.
                    If NullToNula(myarti.ZemljaPorijekla) > 0 Then
                        drDrzava = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(myarti.ZemljaPorijekla)
                        If drDrzava IsNot Nothing Then
                            sOutput += drDrzava.Item("DR_IME").ToString() + ";"
                        Else
                            sOutput += ";"
                        End If
                    Else
                        sOutput += ";"
                    End If
                    sOutput += sBrojDokPredracuna + ";" 'Broj predracuna
                    sKoli = NullToPrazno(Me.GVSta.GetRowCellValue(i, Me.colPS_KOLICINA))
                    sOutput += sKoli + ";"
                    ' The same quantity fills two consecutive columns.
                    sOutput += sKoli + ";" 'Ovo saljem i kao kol kartice

                    ' CShort throws if VS is not a number in Short range. The prices use ToString
                    ' with the current culture, so the decimal separator follows the machine's
                    ' settings.
                    myCjeno = New classCjenovnik(sSifra, Skladiste, CShort(VS))
                    If myCjeno IsNot Nothing Then
                        sOutput += myCjeno.CijenaBez.ToString() + ";" + myCjeno.CijenaSa.ToString() + ";"
                    Else
                        sOutput += ";;"
                    End If
                    sOutput += myarti.Tarifa + ";"
                    ' The string comparison with "" is true for any non-empty tariff code.
                    ' drDrzava is reused here to hold the row from cacheTarife.
                    If NullToPrazno(myarti.Tarifa) > "" Then
                        drDrzava = classTarife.cacheTarife.Rows.Find(myarti.Tarifa)
                        If drDrzava IsNot Nothing Then
                            sOutput += drDrzava.Item("TAR_POSTO").ToString() + ";"
                        Else
                            sOutput += ";"
                        End If
                    Else
                        sOutput += ";"
                    End If
                    sOutput += myarti.Grupa + ";"
                    sOutput += myarti.GrupaNaziv + ";"
                    sOutput += myarti.MasaNeto & ";"
                    sOutput += myarti.MasaBruto & ";"
                    sOutput += myarti.Zapremina & ";"
                    sOutput += myarti.Marka + ";"
                    sOutput += myarti.Rang + ";"
                    sOutput += myarti.Brend + ";"
                    sOutput += myarti.OrgBroj + ";"
                    sOutput += myarti.CarinskaTarifa + ";"
                    sOutput += myarti.Zamjenski + ";" 'Sacuvati ovo zbog robe iz totala
                    sOutput += sProizvodjacAdresa + ";" 'Proizvodjac adresa
                    sOutput += sProizvodjacPost + ";" 'Proizvodjac post
                    sOutput += sProizvodjacTel + ";" 'Proizvodjac tel
                    sOutput += sProizvodjacFax + ";" 'Proizvodjac fax
                    sOutput += sProizvodjacMail + ";" 'Proizvodjac mail
                    sOutput += sProizvodjacGrad + ";" 'Proizvodjac grad
                    sOutput += iGodinaDokumenta.ToString() + ";" 'Godina deklaracije
                    sOutput += ";" 'ART_CARINA - posebne namjene
                    ' The price and article objects are disposed for every exported row, and each
                    ' partner is disposed right after its fields are read.
                    myCjeno.Dispose()
                    myarti.Dispose()
                    sOutput += vbCrLf
                End If
            Next
        End If
        If sOutput <> "" Then
            Dim path As String = My.Computer.FileSystem.SpecialDirectories.Desktop
            ' Spaces are removed, then every character invalid in a file name becomes "_". For
            ' example, "PD 12/3" becomes "PD12/3", then "PD12_3", giving the default name
            ' "Deklaracije_PomDok_PD12_3.csv".
            Dim sBrojZaIme As String = String.Join("_", sBrojDokPredracuna.Replace(" ", "").Split(IO.Path.GetInvalidFileNameChars()))
            If path.EndsWith("\") Then
                path = path + "Deklaracije_PomDok_" + sBrojZaIme + ".csv"
            Else
                path = path + "\Deklaracije_PomDok_" + sBrojZaIme + ".csv"
            End If

            ' Encoding.Unicode gives UTF-16 little-endian bytes. GetBytes adds no byte order mark,
            ' so the file is written without one.
            Dim data As Byte() = System.Text.Encoding.Unicode.GetBytes(sOutput)
            Dim dlg As New System.Windows.Forms.SaveFileDialog()

            dlg.Title = "Save CSV File"
            dlg.FilterIndex = 0
            dlg.DefaultExt = "csv"
            dlg.Filter = "CSV Files (*.csv)|*.csv"
            dlg.AddExtension = True
            ' WriteAllBytes replaces an existing file, so the dialog asks before overwriting.
            dlg.OverwritePrompt = True
            dlg.FileName = IO.Path.GetFileName(path)

            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                System.IO.File.WriteAllBytes(dlg.FileName, data)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Nothing becomes an empty field. The value is wrapped in quotes, with inner quotes doubled,
    ''' only if it contains ';', CR or LF. For example, a;"b" becomes "a;""b""", while x"y is
    ''' returned unchanged because it has no delimiter.
    ''' </summary>
    Private Function CsvPolje(ByVal s As String) As String
        If s Is Nothing Then Return ""
        If s.IndexOfAny(New Char() {";"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
            Return """" & s.Replace("""", """""") & """"
        End If
        Return s
    End Function

    Private Sub btnServisi_Click(sender As System.Object, e As System.EventArgs) Handles btnServisi.Click

    End Sub

    Private Sub btnSnimiIzgled_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSnimiIzgled.ItemClick
        SaveUserSettings()
    End Sub

    Private Sub btnDefaultIzgled_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDefaultIzgled.ItemClick
        DeleteUserSettings()
    End Sub
    Private Sub btnProvjeraArtikala_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnProvjeraArtikala.ItemClick
        ProvjeraArtikala()
    End Sub
    Private Sub btnDodajPostojecemArtiklu_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnDodajPostojecemArtiklu.ItemClick
        DodajPostojecemArtiklu()
    End Sub
    Private Sub btnServisRaspodjeleLagera_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnServisRaspodjeleLagera.ItemClick
        ServisRaspodjeleArtikala()
    End Sub

    ''' <summary>
    ''' SnimiZaglavlje returns True once validation passes and the background save has started,
    ''' before the database result is known. For a new header the item table is emptied, because the
    ''' new header has no items yet.
    ''' </summary>
    Private Sub btnSnimiZag_Click(sender As Object, e As EventArgs) Handles btnSnimiZag.Click
        If SnimiZaglavlje() Then
            Sviraj("STAVKA")
            LockBasicWindow(0)
            If Me.isNew Then
                ButtonsEnabled()
                If dtSta IsNot Nothing Then
                    dtSta.Rows.Clear()
                End If
                Me.btnNovaStavka.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancelling only hides the panels. The values typed stay in the editors until ClearZaglavlje
    ''' runs the next time a header is opened.
    ''' </summary>
    Private Sub btnOzkaziZag_Click(sender As Object, e As EventArgs) Handles btnOtkaziZag.Click
        LockBasicWindow(0)
        Sviraj("OTKAZ")
    End Sub
#End Region

#Region "Main Buttons and Separate window"

    ''' <summary>
    ''' Checks number, date and title in turn. Each missing field adds a " - label" line under the
    ''' LR(176) heading, and ctrl remembers the first failing editor. Returns False without saving
    ''' when any check fails.
    ''' </summary>
    Private Function SnimiZaglavlje() As Boolean
        Dim mydr As DataRow
        Dim IsValidData As Boolean = True
        Dim sError As String = ""
        Dim sBroj As String
        Dim ctrl As Control = Nothing
        If Me.txtBroj.Text = "" Then
            sError = LR(176) + vbCrLf
            sError += " - " + Me.lblBroj.Text + vbCrLf
            ctrl = Me.txtBroj
        End If
        If Me.deDatum.EditValue = Nothing Then
            If String.IsNullOrEmpty(sError) Then
                sError = LR(176) + vbCrLf
                ctrl = Me.deDatum
            End If
            sError += " - " + Me.lblDatum.Text + vbCrLf
        End If

        If String.IsNullOrEmpty(Me.txtNaslov.Text) Then
            If String.IsNullOrEmpty(sError) Then
                sError = LR(176) + vbCrLf
                ctrl = Me.txtNaslov
            End If
            sError += " - " + Me.lblNaslov.Text + vbCrLf
        End If
        ' A partner code that is typed but has a blank name label replaces the whole message built
        ' so far with LR(177). ctrl keeps an earlier failing editor if there was one.
        If String.IsNullOrWhiteSpace(Me.lbnPartner.Text) And Not String.IsNullOrWhiteSpace(Me.txtPartner.Text) Then
            sError = LR(177) & vbCrLf
            sError = sError & " - " + Me.lblPartner.Text & vbCrLf
            If ctrl Is Nothing Then
                ctrl = Me.txtPartner
            End If
        End If

        If sError <> "" Then
            WarningMessage(sError + vbCrLf + LR(352))
            ctrl.Focus()
            Return False
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        sError = String.Empty
        ' For an edit, zagId must be a key of dtZag, or Find returns Nothing and the next line
        ' throws. AcceptChanges first puts the row back to Unchanged, so the assignments below
        ' leave it Modified.
        If Me.isNew Then
            mydr = Me.dtZag.NewRow()
        Else
            mydr = Me.dtZag.Rows.Find(Me.zagId)
            mydr.AcceptChanges()
        End If
        mydr("PZ_ID") = Me.zagId
        If Me.isNew Then
            ' With this licence the number is fetched again at save time and replaces what the
            ' user typed, unless the service returns "000000".
            If ImaBeldeliaLicencu() Then
                sBroj = classServisiRM.PomDok_NoviBroj()
                If Not sBroj.Equals("000000") Then
                    If Not sBroj.Equals(Me.txtBroj.Text) Then
                        Me.txtBroj.Text = sBroj
                    End If
                End If
            End If
        End If

        mydr("PZ_DOK") = Me.txtBroj.Text
        mydr("PZ_DATDOK") = Me.deDatum.EditValue
        mydr("PZ_NASLOV") = Me.txtNaslov.Text
        mydr("PZ_NAPOMENA") = Me.txtNapomena.Text
        mydr("PZ_PARTNER") = Me.txtPartner.Text
        ' For an edit, the value is read from the focused grid row, so focus must still be on the
        ' header being edited.
        If Me.isNew Then
            mydr("PZ_OTAC_ID") = 0
        Else
            mydr("PZ_OTAC_ID") = Me.GVZag.GetFocusedRowCellValue(colPZ_OTAC_ID)
        End If
        mydr("PARTNERNAZIV") = Me.lbnPartner.Text
        If Me.ceStatus.Checked Then
            mydr("PZ_STATUS") = 1
        Else
            mydr("PZ_STATUS") = 0
        End If
        ' The second argument is 0 here and 1 in SnimiStavku. IsBackground lets the application
        ' close while a save is still running.
        Dim myDBArgument As New classServisiRMSnimiAsync(Me, 0, Me.Name)
        SnimiZagThread = New Thread(Sub() myDBArgument.SnimiPomDokZaglavlje(mydr))
        SnimiZagThread.Name = "SnimiPomDokZag"
        SnimiZagThread.IsBackground = True
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        ' isLoading is raised while the row is added. After the refresh, the new row is found by
        ' its temporary PZ_ID and focused.
        If Me.isNew Then
            Me.isLoading = True
            Me.dtZag.Rows.Add(mydr)
            Me.isLoading = False
            Me.GCZag.RefreshDataSource()
            myFazRowIndex = Me.GVZag.LocateByValue(0, colPZ_ID, zagId)
            Me.GVZag.FocusedRowHandle = myFazRowIndex
        End If
        ' Started once the row is in its table: the save reads the row the add would change under it.
        SnimiZagThread.Start()
        ' IsValidData is never changed, so a save that reaches this point always returns True
        ' whatever the thread's outcome.
        Return IsValidData
    End Function

    ''' <summary>
    ''' A non-blank message removes the row from the grid, for an edit as well as an insert. A
    ''' numeric message is read as an LR index; any other text is shown with a "CallBack: " prefix.
    ''' A blank message copies newID into the grid's PZ_ID cell and enables new items.
    ''' </summary>
    Friend Sub SnimiZagEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim rowIndex As Integer = Me.GVZag.LocateByValue(0, colPZ_ID, OldID)
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
                Me.GVZag.DeleteRow(rowIndex)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage)))
            Else
                ErrorMessage("CallBack: " + sMessage)
            End If
        Else
            ' Jedino u slucaju Insert-a moram izmjeniti PK i id u BindingSource-u
            If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
                Me.GVZag.SetRowCellValue(rowIndex, colPZ_ID, newID)
                Me.btnNovaStavka.Enabled = True
                ' Find by the old key may return Nothing at this point, and that case is allowed.
                ' Any exception from the update is swallowed.
                If OldID <> newID Then
                    Try
                        Dim dr As DataRow = Me.dtZag.Rows.Find(OldID)
                        If dr IsNot Nothing Then
                            dr.Item("PZ_ID") = newID
                            dr.AcceptChanges()
                        End If
                    Catch ex As Exception

                    End Try

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Quantity is always required; code or barcode is required except under ImaLicencuCyteRen.
    ''' When validation fails there is no Return, so the function ends with its default value,
    ''' False.
    ''' </summary>
    Private Function SnimiStavku() As Boolean
        Dim mydr As DataRow
        Dim IsValidData As Boolean = True
        Dim sUnesenBarKod As String = ""
        Dim sZaMsg As String = ""
        Dim ctrl As Control = Nothing


        If Me.ceKolicina.Text = "" Then
            If sZaMsg = "" Then
                sZaMsg = LR(176) & vbCrLf
                ctrl = Me.ceKolicina
            End If
            sZaMsg = sZaMsg & " - " & Me.lblKolicina.Text & vbCrLf
        End If
        ' Under ImaLicencuCyteRen the code-or-barcode requirement is not checked, only quantity.
        If Not ImaLicencuCyteRen() Then
            If Me.txtSifra.Text = "" AndAlso Me.txtBarKod.Text = "" Then
                If sZaMsg = "" Then
                    sZaMsg = LR(176) + vbCrLf
                    ctrl = Me.txtSifra
                End If
                sZaMsg = sZaMsg & " - " & Me.lblSifra.Text & " ili " & Me.lblUneseniBarkod.Text
            End If
        End If
        If sZaMsg <> "" Then
            WarningMessage(sZaMsg & vbCrLf & LR(352))
            ' ctrl is set by whichever check first wrote the message, so it is not Nothing here.
            ctrl.Focus()
        Else
            ' When dtSta has no schema yet, Clone copies the tblPomSta structure from cachoPomDok
            ' without its rows.
            If Me.dtSta Is Nothing OrElse Me.dtSta.Columns.Count = 0 Then
                Me.dtSta = classRMServOffline.cachoPomDok.Tables("tblPomSta").Clone()
                Me.dtSta.Rows.Clear()
            End If
            ' Used only when code and barcode are both empty: the barcode is the 14 characters
            ' starting at index 2 of Code128. A value shorter than 16 characters makes Substring
            ' throw, and the barcode is left empty.
            If Me.txtSifra.Text = "" AndAlso Me.txtBarKod.Text = "" AndAlso Me.txtCode128.Text <> "" Then
                Try
                    sUnesenBarKod = Me.txtCode128.Text.Substring(2, 14)
                Catch
                    sUnesenBarKod = ""
                End Try
            Else
                sUnesenBarKod = Me.txtBarKod.Text
            End If
            If Me.isNew Then
                mydr = Me.dtSta.NewRow()
            Else
                ' staId must be a key of dtSta for an edit, for the same reason as the header row.
                mydr = Me.dtSta.Rows.Find(Me.staId)
                mydr.AcceptChanges()
            End If
            mydr("PS_ID") = Me.staId
            mydr("PZ_ID") = Me.zagId
            mydr("PS_SIFRA") = Me.txtSifra.Text
            mydr("PS_UNESENIBARKOD") = sUnesenBarKod
            mydr("PS_KOLICINA") = Me.ceKolicina.EditValue
            mydr("PS_CODE128") = Me.txtCode128.Text
            ' myArtikalStruktura must already describe the entered article; this method does not
            ' look it up from txtSifra.
            mydr("ART_NAZIV") = myArtikalStruktura.Naziv
            mydr("ART_JM") = myArtikalStruktura.JM
            mydr("ART_GRUPA") = myArtikalStruktura.GrupaID
            mydr("AGP_NAZIV") = myArtikalStruktura.GrupaNaziv
            Dim myDBArgument As New classServisiRMSnimiAsync(Me, 1, Me.Name)
            SnimiStaThread = New Thread(Sub() myDBArgument.SnimiPomDokStavka(mydr))
            SnimiStaThread.Name = "SnimiPomDokSta"
            SnimiStaThread.IsBackground = True
            ' The new row is added, shown and focused before the save thread starts, as for the
            ' header. Here isLoading is not raised around Rows.Add.
            If Me.isNew Then
                Me.dtSta.Rows.Add(mydr)
                Me.GCSta.RefreshDataSource()
                myFasRowIndex = Me.GVSta.LocateByValue(0, colPS_ID, Me.staId)
                Me.GVSta.FocusedRowHandle = myFasRowIndex
            End If
            SnimiStaThread.Start()
            Return IsValidData
        End If
    End Function

    ''' <summary>
    ''' Error handling is the same as in SnimiZagEnd. On success, the grid handle is turned into a
    ''' table index, because sorting or filtering makes handles differ from positions in dtSta. The
    ''' new key is written into the table row and into the grid cell.
    ''' </summary>
    Friend Sub SnimiStaEnd(ByVal OldID As Integer, ByVal newID As Integer, ByVal sMessage As String)
        Dim rowIndex As Integer = Me.GVSta.LocateByValue(0, colPS_ID, OldID)
        Dim iDataSourceRowIndex As Integer
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
                Me.GVSta.DeleteRow(rowIndex)
            End If
            If IsNumeric(sMessage) Then
                ErrorMessage(LR(CInt(sMessage)))
            Else
                ErrorMessage("CallBack: " + sMessage)
            End If
        Else
            ' Jedino u slucaju Insert-a moram izmjeniti PK i id u BindingSource-u
            If rowIndex <> Integer.MinValue AndAlso rowIndex >= 0 Then
                iDataSourceRowIndex = Me.GVSta.GetDataSourceRowIndex(rowIndex)
                Me.dtSta.Rows(iDataSourceRowIndex).Item("PS_ID") = newID
                Me.GVSta.SetRowCellValue(rowIndex, colPS_ID, newID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' lbnPartner is cleared but txtPartner is not.
    ''' </summary>
    Private Sub ClearZaglavlje()
        Me.txtBroj.Text = String.Empty
        Me.deDatum.EditValue = Nothing
        Me.txtNaslov.Text = String.Empty
        Me.txtNapomena.Text = String.Empty
        Me.txtObrJed.Text = String.Empty
        Me.lbnPartner.Text = String.Empty
        Me.lbnObrJed.Text = String.Empty
        Me.ceStatus.Checked = False
    End Sub

    Private Sub ClearStavke()
        Me.txtSifra.Text = String.Empty
        Me.lbnNaziv.Text = String.Empty
        Me.txtBarKod.Text = String.Empty
        Me.ceKolicina.EditValue = FMDec(0, gK)
        Me.txtCode128.Text = String.Empty
        Me.GCSkladista.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Mode 0 is grid mode: it hides both panels, shows the main buttons and sets Escape to exit.
    ''' Mode 1 shows the header panel and mode 2 the item panel, each with its own cancel button.
    ''' Neither hides the other panel. Any value other than 0 takes the else branch and hides the
    ''' main buttons.
    ''' </summary>
    Private Sub LockBasicWindow(ByVal iNacin As Short)
        Select Case iNacin
            Case 0
                Me.pnlZag.Visible = False
                Me.pnlSta.Visible = False
                Me.CancelButton = Me.btnIzlaz
            Case 1
                Me.pnlZag.Visible = True
                Me.pnlZag.BringToFront()
                Me.CancelButton = Me.btnOtkaziZag
            Case 2
                Me.pnlSta.Visible = True
                Me.pnlSta.BringToFront()
                Me.CancelButton = Me.btnOtkaziSta
        End Select
        If iNacin = 0 Then
            Me.SCC.Visible = True
            Me.btnNovoZaglavlje.Visible = True
            Me.btnIzmjeniZaglavlje.Visible = True
            Me.btnIzmjeniStavku.Visible = True
            Me.btnNovaStavka.Visible = True
            Me.btnServisi.Visible = True
            Me.btnIzlaz.Visible = True
            Me.btnPrint.Visible = True
            Me.GCSta.TabStop = True
        Else
            Me.SCC.Visible = False
            Me.btnNovoZaglavlje.Visible = False
            Me.btnIzmjeniZaglavlje.Visible = False
            Me.btnIzmjeniStavku.Visible = False
            Me.btnNovaStavka.Visible = False
            Me.btnServisi.Visible = False
            Me.btnIzlaz.Visible = False
            Me.btnPrint.Visible = False
            Me.GCSta.TabStop = False
        End If
    End Sub
#End Region

#Region "Nova, Izmjeni, Brisi i Ostali"
    ''' <summary>
    ''' Does nothing while the New header button is disabled. zagId gets a temporary key from
    ''' NewInt, which SnimiZaglavlje writes into the row. The number shown here may be replaced at
    ''' save time under ImaBeldeliaLicencu.
    ''' </summary>
    Private Sub NovoZaglavlje()
        If Not Me.btnNovoZaglavlje.Enabled Then Exit Sub
        Me.ClearZaglavlje()
        isNew = True
        Me.zagId = NewInt()
        txtBroj.Text = classServisiRM.PomDok_NoviBroj()
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        myFazRowIndex = 0
        Me.GVZag.ClearColumnsFilter()
        LockBasicWindow(1)
        Me.txtBroj.Focus()
        Me.txtBroj.Select()
        isLoading = False
    End Sub

    ''' <summary>
    ''' With True, it needs the New item button enabled, clears the item grid filters and opens the
    ''' item panel. With False, the panel and filters are left as they are and only the fields and
    ''' ids are reset. Either way zagId is taken from the focused header.
    ''' </summary>
    Private Sub NovaStavka(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme Then
            If Not Me.btnNovaStavka.Enabled Then Exit Sub
        End If
        If Me.GVZag.FocusedRowHandle = Integer.MinValue Or Me.GVZag.FocusedRowHandle = Integer.MinValue + 2 Then
            Exit Sub
        End If
        Me.zagId = CInt(Me.GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, colPZ_ID))
        Me.ClearStavke()
        If pritisnutoJeDugme Then
            Me.GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = 0
        End If

        isNew = True
        Me.staId = NewInt()
        Me.txtSifra.Focus()
        Me.txtSifra.Select()
    End Sub

    ''' <summary>
    ''' zagId is not set here, yet SnimiZaglavlje finds the row to update by zagId. It must
    ''' therefore already refer to the focused header when the user saves.
    ''' </summary>
    Private Sub IzmjeniZaglavlje()
        If Not Me.btnIzmjeniZaglavlje.Enabled Then Exit Sub
        If Me.GVZag.FocusedRowHandle = Integer.MinValue Or Me.GVZag.FocusedRowHandle = Integer.MinValue + 2 Then
            Exit Sub
        End If
        myFazRowIndex = GVZag.FocusedRowHandle
        SetHourGlass(True)
        ClearZaglavlje()
        LoadZaglavlje()
        LockBasicWindow(1)
        isNew = False
        Me.txtBroj.Focus()
        Me.txtBroj.Select()
        SetHourGlass(False)
        isLoading = False
    End Sub

    ''' <summary>
    ''' Guarded by the New item button's Enabled state, which SnimiZagEnd turns on after a header
    ''' save. A focused item row is required. When the loaded code is not blank, the article details
    ''' are loaded with PrikaziStvariZaArtikalASYNC.
    ''' </summary>
    Private Sub IzmjeniStavku(ByVal pritisnutoJeDugme As Boolean)
        If pritisnutoJeDugme Then
            If Not Me.btnNovaStavka.Enabled Then Exit Sub
        End If
        If Me.GVZag.FocusedRowHandle = Integer.MinValue Or Me.GVZag.FocusedRowHandle = Integer.MinValue + 2 Then
            Exit Sub
        End If
        Me.zagId = CInt(Me.GVZag.GetRowCellValue(Me.GVZag.FocusedRowHandle, colPZ_ID))
        If Me.GVSta.FocusedRowHandle < 0 Then
            Exit Sub
        End If
        Me.ClearStavke()
        LoadStavku()
        If pritisnutoJeDugme Then
            Me.GVSta.ClearColumnsFilter()
            SwitchControls(True)
            LockBasicWindow(2)
            myFasRowIndex = Me.GVSta.FocusedRowHandle
        End If
        If Not String.IsNullOrWhiteSpace(Me.txtSifra.Text) Then
            PrikaziStvariZaArtikalASYNC(Me.txtSifra.Text)
        End If
        isNew = False
        Me.txtSifra.Focus()
        Me.txtSifra.Select()
    End Sub

#End Region
#End Region

End Class
