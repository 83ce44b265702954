' Runs one of four modes chosen by myPosiljalac, which must be set before the form loads because
' Load reads it to pick captions and hide controls. The two warehouse-picker modes pass the chosen
' warehouse either to a label form or back through PomocniCallBack. The XML-preparation mode loads
' a file into sourceDS and builds ledger rows on a pool thread, reporting progress through Invoke.
' It then writes up to four XML files, one per GKM_VN group, and AlvatecKraj closes the form or
' restores it on the UI thread. The default mode sends the chosen file's bytes with warehouse,
' customer, date, unit and approval to the import service, then queues cache refreshes.
Imports System.Threading

Public Class RMUpitnaImportRNForm
    ''' <summary>
    ''' Source warehouse key, used as myFAZ for the label form, as the lookup key into
    ''' classSklad.cacheSklad for the unit code, and as the import service's source warehouse.
    ''' </summary>
    Friend polaznoSkladiste As Integer = 0
    ''' <summary>
    ''' Table handed unchanged to RMLabeleUpitnaForm in the PomDok mode.
    ''' </summary>
    Friend dtZaLabele As DataTable
    ''' <summary>
    ''' Compared only against the literals "PomDok", "PomDokDeklaracijeCSV" and "alvatec"; any other
    ''' value, including Nothing, gives the full import layout and behaviour.
    ''' </summary>
    Friend myPosiljalac As String ' sluzi kod Pomocni record na koji import treba vratiti rezultate

    Private isLoading As Boolean
    ''' <summary>
    ''' Created anew on each customer validation and disposed at the end of ZaKupcaValidating.
    ''' </summary>
    Private cPartner As classPartneri
    ''' <summary>
    ''' Holds the parsed preparation file; it is Reset before each read so Tables(0) is always the
    ''' latest file's first table.
    ''' </summary>
    Private sourceDS As New DataSet("GK")

    ''' <summary>
    ''' Called with the selected warehouse ID and its type in the PomDokDeklaracijeCSV mode; if it
    ''' is Nothing the save button does nothing in that mode.
    ''' </summary>
    Friend PomocniCallBack As SetPartnerDelegat = Nothing
    ''' <summary>
    ''' Customer code captured on focus, so Validating can skip the partner lookup when the text did
    ''' not change.
    ''' </summary>
    Private oldKupac As String = ""
    ''' <summary>
    ''' Path and date are copied from the controls on the UI thread so the background preparation
    ''' never reads controls directly.
    ''' </summary>
    Private alvatecDatoteka As String = ""
    Private alvatecDatum As Object = Nothing

    ''' <summary>
    ''' Resursi runs first so captions and visibility are set from myPosiljalac before the warehouse
    ''' lookup is filled; the date defaults to today.
    ''' </summary>
    Private Sub RMUpitnaImportRNForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        isLoading = True
        Resursi()
        lbnZaKupca.Text = ""
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        PopulateLookupNaSkladista()
        isLoading = False
    End Sub

    ''' <summary>
    ''' Each branch sets the title and button caption and hides the controls its mode does not use;
    ''' btnIzlaz gets its caption in every mode.
    ''' </summary>
    Private Sub Resursi()
        If myPosiljalac = "PomDok" Or myPosiljalac = "PomDokDeklaracijeCSV" Then
            Me.Text = "Odabir skladišta"
            btnSnimi.Text = LR(357, 0)
            lblSkladiste.Text = LR(1040, -1) & "/" & LR(1041, -1)

            lblDatum.Visible = False
            deDatum.Visible = False
            lblZaKupca.Visible = False
            txtZaKupca.Visible = False
            lbnZaKupca.Visible = False
            lblTender.Visible = False
            LookUpTender.Visible = False
            lbldatoteka.Visible = False
            txtDatoteka.Visible = False
            btnBrowse.Visible = False
        ElseIf myPosiljalac = "alvatec" Then
            Me.Text = "Priprema alvatec fajlova"
            btnSnimi.Text = LR(508, 0)
            lblDatum.Text = LR(443, -1)

            lblZaKupca.Visible = False
            txtZaKupca.Visible = False
            lbnZaKupca.Visible = False
            lblTender.Visible = False
            LookUpTender.Visible = False
            lblSkladiste.Visible = False
            LookUpSkladistaNa.Visible = False

            lbldatoteka.Text = LR(2078, -1)
        Else

            Me.Text = "Import"
            btnSnimi.Text = LR(162, 0)
            lblDatum.Text = LR(445, -1)
            lblSkladiste.Text = LR(1391, -1)
            lblZaKupca.Text = LR(2034, -1)
            lbldatoteka.Text = LR(2078, -1)
            lblTender.Text = LR(2337, -1)
        End If
        btnIzlaz.Text = LR(56, 0)

    End Sub

#Region "Event handlers"

    ''' <summary>
    ''' Opens the partner picker; the picker fills code and name through PartnerCallBack, and Using
    ''' disposes it after the dialog returns.
    ''' </summary>
    Private Sub lblZaKupca_Click(sender As Object, e As EventArgs) Handles lblZaKupca.Click
        Using forma As New PartneriForm(1)
            forma.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
            forma.StartPosition = FormStartPosition.WindowsDefaultLocation
            forma.ShowDialog(Me)
            forma.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Shared callback for both partner pickers; it writes the code into txtZaKupca and the name
    ''' into the label beside it.
    ''' </summary>
    Private Sub PartnerCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String)
        txtZaKupca.Text = PartnerSifra
        lbnZaKupca.Text = partnerNaziv
    End Sub

    ''' <summary>
    ''' Binds warehouses by SKL_ID with SKL_NAZIV shown; Columns.Add appends, and this runs once
    ''' from Load.
    ''' </summary>
    Private Sub PopulateLookupNaSkladista()
        LookUpSkladistaNa.Properties.DataSource = classSklad.PopulateLookupSklad(0, -1)
        LookUpSkladistaNa.Properties.ValueMember = "SKL_ID"
        LookUpSkladistaNa.Properties.DisplayMember = "SKL_NAZIV"
        Dim colSklad As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SKL_NAZIV", "SKL_NAZIV", 200)
        LookUpSkladistaNa.Properties.Columns.Add(colSklad)
    End Sub

    ''' <summary>
    ''' The chosen path goes into txtDatoteka, which both the preparation mode and the default
    ''' import mode read.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        OpenFD.DefaultExt = "xml"
        OpenFD.Filter = "XML Files (*.xml)|*.xml"
        OpenFD.Title = "Import Transport File"
        OpenFD.AddExtension = True
        OpenFD.FileName = ""
        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtDatoteka.Text = OpenFD.FileName
        End If
    End Sub

    ' RADNI NALOZI IMPORT
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Dim myVrstaSkladista As Object = Nothing
        ' When no warehouse is selected, the type falls back to 3; CType of the Nothing EditValue
        ' to Short then gives 0 as mySklad.
        If (myPosiljalac = "PomDok") Then
            If LookUpSkladistaNa.EditValue IsNot Nothing Then
                myVrstaSkladista = LookUpSkladistaNa.GetColumnValue("SKL_VRSTA_SKLADISTA")
            Else
                myVrstaSkladista = 3
            End If
            Using forma As New RMLabeleUpitnaForm
                forma.mySort = ""
                forma.myTKM = 0
                forma.myFAZ = polaznoSkladiste
                ' The type value goes through its string form before conversion to the
                ' VrsteSkladista enum.
                forma.myVS = CType(myVrstaSkladista.ToString(), VrsteSkladista)
                forma.myDT = dtZaLabele
                forma.pozivIzPomDok = True
                forma.mySklad = CType(LookUpSkladistaNa.EditValue, Short)
                forma.ShowDialog(Me)
            End Using


        ElseIf myPosiljalac = "alvatec" Then
            ' Preparation needs a file path; without one it warns and stops before touching
            ' sourceDS.
            If txtDatoteka.Text = "" Then
                WarningMessage("Odaberite datoteku za pripremu alvatec importa!")
                Exit Sub
            End If
            ' Reset drops tables and schema from an earlier run; otherwise a second file could
            ' merge into old tables.
            sourceDS.Reset()
            ' A file that ReadXml cannot parse is reported and the form stays open for another
            ' choice.
            Try
                sourceDS.ReadXml(txtDatoteka.Text)
            Catch ex As Exception
                WarningMessage("Neispravna datoteka za pripremu!")
                Exit Sub
            End Try
            If sourceDS IsNot Nothing Then
                ' A file that parses but yields no table is rejected, since the preparation reads
                ' Tables(0).
                If sourceDS.Tables.Count = 0 Then
                    WarningMessage("Neispravna datoteka za pripremu!")
                    Exit Sub
                End If
            End If

            ' One progress step is taken per source row, skipped rows included, so the maximum
            ' equals the row count.
            ProgreSS.Properties.Maximum = sourceDS.Tables(0).Rows.Count
            lblPoruka.Visible = True
            ProgreSS.Visible = True
            SetHourGlass(True)
            ' The button stays disabled while the background work runs; AlvatecKraj re-enables it
            ' on failure or closes the form on success.
            btnSnimi.Enabled = False
            ' Refresh, DoEvents and the short sleep let the progress bar and message paint before
            ' the work starts.
            Me.Refresh()
            Application.DoEvents()
            Threading.Thread.Sleep(15)

            ' Returns at once; the work continues on a pool thread.
            AlvatecPripremaImportaPoziv()
        ElseIf myPosiljalac = "PomDokDeklaracijeCSV" Then
            If PomocniCallBack IsNot Nothing Then
                If LookUpSkladistaNa.EditValue IsNot Nothing Then
                    myVrstaSkladista = LookUpSkladistaNa.GetColumnValue("SKL_VRSTA_SKLADISTA")
                Else
                    ' In this mode the fallback type is 2, unlike the 3 used by the other two
                    ' branches; EditValue may still be passed as Nothing.
                    myVrstaSkladista = 2
                End If
                PomocniCallBack.Invoke(LookUpSkladistaNa.EditValue, myVrstaSkladista)
                Me.Close()
            End If

        Else
            ' With no file chosen the click does nothing and shows no message.
            If String.IsNullOrEmpty(txtDatoteka.Text) Then Return

            Dim myBIN() As Byte = Nothing
            myBIN = IO.File.ReadAllBytes(txtDatoteka.Text)

            If myBIN Is Nothing Then
                WarningMessage("Neispravan fajl!")
                Exit Sub
            End If

            ' The approval lookup is filled only after a customer validates, so this also stops
            ' imports with no customer chosen.
            If LookUpTender.EditValue = Nothing Then
                WarningMessage("Morate odabrati odobrenje po kojem pravite radne naloge!")
                Exit Sub
            End If

            Dim myOdgovor As String = ""

            SetHourGlass(True)
            If LookUpSkladistaNa.EditValue IsNot Nothing Then
                myVrstaSkladista = LookUpSkladistaNa.GetColumnValue("SKL_VRSTA_SKLADISTA")
            Else
                myVrstaSkladista = 3
            End If

            'uzimamo obrazac jedinice iz skladista  
            Dim myObrJed As String = ""
            ' Reads the unit code from the cached warehouse row keyed by polaznoSkladiste; an
            ' empty code falls back to classObrJed.GetObrJedPrvuNasilno.
            myObrJed = CStr(classSklad.cacheSklad.Rows.Find(polaznoSkladiste)("SKH_OBRJED"))
            If String.IsNullOrEmpty(myObrJed) Then
                Dim myErrText As String = String.Empty
                myObrJed = classObrJed.GetObrJedPrvuNasilno(myErrText)
            End If

            ' An empty reply means success; any text is treated as an error report.
            myOdgovor = classServisiRM.RadniNalozi_ImportGS(myBIN, polaznoSkladiste, LookUpSkladistaNa.EditValue, CInt(myVrstaSkladista.ToString()), txtZaKupca.Text, deDatum.EditValue, myObrJed, LookUpTender.EditValue)
            SetHourGlass(False)
            ' A non-empty reply is parsed and shown in a notepad window, and the result is Abort;
            ' setting DialogResult closes a modal form in either case.
            If Not String.IsNullOrEmpty(myOdgovor) Then
                MyNotePad(ParsirajCloudOdgovor(myOdgovor))
                Me.DialogResult = Windows.Forms.DialogResult.Abort
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If

            ' Articles, customs tariffs and warehouse prices are refreshed on pool threads with
            ' state 2, whatever the import result.
            ThreadPool.QueueUserWorkItem(Sub(o) classArtikal.QueueArtikli(o), 2)
            ThreadPool.QueueUserWorkItem(Sub(o) classCarinskeTarife.QueueCarinskeTarife(o), 2)
            ThreadPool.QueueUserWorkItem(Sub(o) classCjenovnik.QueueSkladCijene_Stream(o), 2)
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' Plays the cancel sound before closing.
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared by the file box and the date editor; SelectAll is late-bound on sender.
    ''' </summary>
    Private Sub deDatum_GotFocus(sender As Object, e As EventArgs) Handles txtDatoteka.GotFocus, deDatum.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub txtZaKupca_GotFocus(sender As Object, e As EventArgs) Handles txtZaKupca.GotFocus
        ' Remembers the value at focus time for the unchanged check in Validating.
        oldKupac = NullToPrazno(CType(sender, DevExpress.XtraEditors.TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    ''' <summary>
    ''' An empty code clears the name and is accepted; an unchanged code skips the lookup; a failed
    ''' lookup sets Cancel and keeps focus in the box.
    ''' </summary>
    Private Sub txtZaKupca_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtZaKupca.Validating
        Dim ctlParCode As DevExpress.XtraEditors.TextEdit = DirectCast(sender, DevExpress.XtraEditors.TextEdit)
        If ctlParCode.Text = "" Then
            lbnZaKupca.Text = ""
            Exit Sub

        Else
            If ctlParCode.Text = oldKupac Then Return
            If Not ZaKupcaValidating(ctlParCode) Then e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' A code that resolves to a name is accepted directly; otherwise a partner picker opens,
    ''' prefilled with the typed text.
    ''' </summary>
    Private Function ZaKupcaValidating(ctl As DevExpress.XtraEditors.TextEdit) As Boolean
        Dim vracamOK As Boolean = True
        cPartner = New classPartneri(ctl.Text)
        If cPartner.Naziv <> "" Then
            lbnZaKupca.Text = cPartner.Naziv
        Else
            Dim forma As New PartneriForm(1)
            ' A leading "-" switches the picker to search by name instead of code.
            If ctl.Text.StartsWith("-") Then forma.VrstaPoziva = VrstaPozivaEnum.Naziv
            forma.SetPartnerCallBack = New SetPartnerDelegat(AddressOf PartnerCallBack)
            forma.PosiljalacVrijednost = ctl.Text
            ' Closing the picker without OK clears code and name and returns False, which cancels
            ' validation.
            If forma.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                ctl.Text = ""
                lbnZaKupca.Text = ""
                vracamOK = False
            End If
            forma.Close()
        End If

        ' The approval list depends on date and customer, so it is reloaded on each accepted
        ' customer; txtZaKupca is read because the picker may have replaced the code.
        If vracamOK Then PopulateLookupTenderi(deDatum.EditValue, txtZaKupca.Text)

        cPartner.Dispose()
        Return vracamOK
    End Function

    ''' <summary>
    ''' Clears the data source and columns before rebinding so repeated calls do not stack columns;
    ''' rows bind by VM and show DM.
    ''' </summary>
    Private Sub PopulateLookupTenderi(naDan As Date, zaPartnera As String)
        LookUpTender.Properties.DataSource = Nothing
        LookUpTender.Properties.Columns.Clear()
        Dim dt As New DataTable("Tenderi")
        Dim myRMZag As New classRMZag
        dt = myRMZag.PopulateTenderiZaFakturuKalkulaciju(naDan, zaPartnera, 1)
        LookUpTender.Properties.DataSource = dt
        LookUpTender.Properties.ValueMember = "VM"
        LookUpTender.Properties.DisplayMember = "DM"
        Dim colTender As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 200)
        LookUpTender.Properties.Columns.Add(colTender)
        ' TabStop is off when the list is Nothing or empty, so Tab skips an approval box that has
        ' nothing to choose.
        If dt IsNot Nothing Then
            If dt.Rows.Count = 0 Then
                LookUpTender.TabStop = False
            Else
                LookUpTender.TabStop = True
            End If
        Else
            LookUpTender.TabStop = False
        End If
        myRMZag.Dispose()
    End Sub

    ' ALVATEC PRIPREMA DATOTEKE
    Private Sub AlvatecPripremaImportaPoziv()
        ' BeginInvoke runs the preparation on a pool thread. AlvatecKraj is called when it
        ' finishes.
        alvatecDatoteka = txtDatoteka.Text
        ' Read here on the UI thread before the background call starts.
        alvatecDatum = deDatum.EditValue
        Dim thread As New PokreniAlvatecImportDelegat(AddressOf AlvatecPripremaImporta)
        thread.BeginInvoke(New AsyncCallback(AddressOf AlvatecKraj), thread)
    End Sub

    ''' <summary>
    ''' Runs on a pool thread and writes ledger rows into a clone of the cached master table, one
    ''' per source row with a non-blank konto.
    ''' </summary>
    Private Sub AlvatecPripremaImporta()
        Dim i As Integer
        Dim sDir As String = IO.Path.GetDirectoryName(alvatecDatoteka)
        Dim dv As New DataView(sourceDS.Tables(0))
        ' Sorting by order type first keeps rows of one type together, so the next-number lookup
        ' below runs once per run of equal types.
        dv.Sort = "vrsta_naloga,datum_dokumenta,konto"

        Dim myRow As DataRow
        Dim dt As New DataTable
        ' Clone copies the columns of classGKDnevni.cachoGKMaster without rows, so the written
        ' files share its layout.
        dt = classGKDnevni.cachoGKMaster.Clone
        Dim myGKNalog As String = "00"
        Dim myVN As String = ""
        ' Starts at "-1" so the first non-blank row always triggers the type mapping and number
        ' lookup.
        Dim myRac As String = "-1"
        Dim UlozniPDVIznos As Decimal = 0D
        Dim UlozniPDVOsnovica As Decimal = 0D
        ' One timestamp is taken for the whole run and stamped on every row.
        Dim myCreated As DateTime = FMDT(Now, DateFormat.LongDate)
        Dim myIznos As Decimal = 0

        For i = 0 To dv.Count - 1
            ' Rows with a null or blank konto add no ledger row but still advance the progress
            ' bar.
            If (IsDBNull(dv.Item(i).Item("konto"))) Then
                ' prazan konto se preskace
            ElseIf String.IsNullOrWhiteSpace(dv.Item(i).Item("konto")) Then
                ' prazan konto se preskace
            Else
                'ako nalog nije isti ponovno odredi GKnalog
                If myRac <> dv.Item(i).Item("vrsta_naloga") Then
                    ' Types map BIZ to IR, PR to UK, NIV to NI, and IZD and IZR both to PR; an
                    ' unlisted type keeps the previous myVN.
                    myRac = dv.Item(i).Item("vrsta_naloga") : Select Case myRac
                        Case "BIZ"
                            myVN = "IR"
                        Case "PR"
                            myVN = "UK"
                        Case "NIV"
                            myVN = "NI"
                        Case "IZD"
                            myVN = "PR"
                        Case "IZR"
                            myVN = "PR"
                    End Select
                    'zadnji broj naloga
                    myGKNalog = classGKSingle.GetZadnjiNalog(myVN)
                End If
                ' Account 211 rows take one of two shapes, chosen by whether the debit is zero;
                ' other accounts get a row carrying both sides.
                If dv.Item(i).Item("konto") = "211" Then
                    'samo prihodi...
                    UlozniPDVIznos = dv.Item(i).Item("duguje")
                    ' Source amounts are in hundredths, so 11700 becomes 117.00 before rounding to
                    ' two places.
                    UlozniPDVIznos = UlozniPDVIznos / 100
                    UlozniPDVIznos = FMDec(UlozniPDVIznos, 2)
                    If UlozniPDVIznos <> 0D Then
                        'PRIHODI I AVANSI...
                        myRow = dt.NewRow
                        myRow("GKM_ID") = NewIntExt(dt)
                        myRow("GKM_KONTO") = dv.Item(i).Item("konto")
                        ' Only account 211 rows carry a partner; rows for other accounts leave it
                        ' empty.
                        myRow("GKM_PARTNER") = modMain.GetFirma().GenerickiPartnerMaloprodaje
                        myRow("GKM_VN") = myVN
                        myRow("GKM_NALOG") = myGKNalog
                        myRow("GKM_DATNALOG") = alvatecDatum
                        myRow("GKM_DOK") = dv.Item(i).Item("dokument")
                        myRow("GKM_DATDOK") = dv.Item(i).Item("datum_dokumenta")

                        myRow("GKM_DUGUJE") = UlozniPDVIznos
                        myRow("GKM_POTRAZUJE") = 0
                        myRow("GKM_OPIS") = "import alvatec"
                        myRow("GKM_DPO") = dv.Item(i).Item("dpo")
                        myRow("GKM_OBRJED") = dv.Item(i).Item("obrjed")

                        'samo na POS prihodi pdv iznos i osnovica PDV
                        myIznos = ((UlozniPDVIznos * 17) / 117)
                        ' From a debit of 117.00, myIznos is 117 * 17 / 117 = 17.00, and the base
                        ' becomes 117.00 - 17.00 = 100.00.
                        myIznos = FMDec(myIznos, 2)
                        UlozniPDVOsnovica = UlozniPDVIznos - myIznos
                        myRow("GKM_PDVOSNOVICAIZLAZ") = UlozniPDVOsnovica
                        myRow("GKM_PDVOSNOVICAULAZ") = 0
                        myRow("GKM_PDVIZNOS") = myIznos
                        myRow("GKM_PDVKNJIGA") = "1976"

                        myRow("GKM_GRADID") = 28
                        myRow("GKM_PROTUKONTO") = ""
                        myRow("GKM_OPOMENA1") = DBNull.Value
                        myRow("GKM_OPOMENA2") = DBNull.Value
                        myRow("GKM_OPOMENA3") = DBNull.Value
                        myRow("GKM_GALRANIA") = ""
                        myRow("GKM_GALRANIA2") = ""
                        myRow("GKM_DDC") = ""
                        myRow("GKM_VEZNIID") = 0
                        myRow("GKM_KNJIZENO") = 0
                        myRow("GKM_DATUM_VRIJEME") = myCreated
                        myRow("GKR_MJESEC") = 0
                        myRow("GKR_GODINA") = 0
                        myRow("GKM_VRSTAUNOSA") = CByte(0)
                        myRow("GKM_DPDV") = 0
                        dt.Rows.Add(myRow)

                    Else
                        'prihodi
                        myRow = dt.NewRow
                        myRow("GKM_ID") = NewIntExt(dt)
                        myRow("GKM_KONTO") = dv.Item(i).Item("konto")
                        myRow("GKM_PARTNER") = modMain.GetFirma().GenerickiPartnerMaloprodaje
                        myRow("GKM_VN") = myVN
                        myRow("GKM_NALOG") = myGKNalog
                        myRow("GKM_DATNALOG") = alvatecDatum
                        myRow("GKM_DOK") = dv.Item(i).Item("dokument")
                        myRow("GKM_DATDOK") = dv.Item(i).Item("datum_dokumenta")
                        myRow("GKM_DUGUJE") = 0
                        ' With a zero debit the credit is used instead, scaled the same way (for
                        ' example 5050 becomes 50.50), with no base or tax split.
                        UlozniPDVIznos = dv.Item(i).Item("potrazuje")
                        UlozniPDVIznos = UlozniPDVIznos / 100
                        UlozniPDVIznos = FMDec(UlozniPDVIznos, 2)
                        myRow("GKM_POTRAZUJE") = UlozniPDVIznos
                        myRow("GKM_OPIS") = "import alvatec"
                        myRow("GKM_DPO") = dv.Item(i).Item("dpo")
                        myRow("GKM_OBRJED") = dv.Item(i).Item("obrjed")
                        myRow("GKM_PDVOSNOVICAIZLAZ") = 0
                        myRow("GKM_PDVOSNOVICAULAZ") = 0
                        myRow("GKM_PDVIZNOS") = 0
                        myRow("GKM_PDVKNJIGA") = 0

                        myRow("GKM_GRADID") = 0
                        myRow("GKM_PROTUKONTO") = ""
                        myRow("GKM_OPOMENA1") = DBNull.Value
                        myRow("GKM_OPOMENA2") = DBNull.Value
                        myRow("GKM_OPOMENA3") = DBNull.Value
                        myRow("GKM_GALRANIA") = ""
                        myRow("GKM_GALRANIA2") = ""
                        myRow("GKM_DDC") = ""
                        myRow("GKM_VEZNIID") = 0
                        myRow("GKM_KNJIZENO") = 0
                        myRow("GKM_DATUM_VRIJEME") = myCreated
                        myRow("GKR_MJESEC") = 0
                        myRow("GKR_GODINA") = 0
                        myRow("GKM_VRSTAUNOSA") = CByte(0)
                        myRow("GKM_DPDV") = 0
                        dt.Rows.Add(myRow)
                    End If
                Else
                    'ostala konta osim 211...

                    myRow = dt.NewRow
                    myRow("GKM_ID") = NewIntExt(dt)
                    myRow("GKM_KONTO") = dv.Item(i).Item("konto")
                    myRow("GKM_PARTNER") = ""
                    myRow("GKM_VN") = myVN
                    myRow("GKM_NALOG") = myGKNalog
                    myRow("GKM_DATNALOG") = alvatecDatum
                    myRow("GKM_DOK") = dv.Item(i).Item("dokument")
                    myRow("GKM_DATDOK") = dv.Item(i).Item("datum_dokumenta")
                    ' Debit and credit are both taken, so a row with amounts on both sides keeps
                    ' both.
                    UlozniPDVIznos = dv.Item(i).Item("duguje")
                    UlozniPDVIznos = UlozniPDVIznos / 100
                    UlozniPDVIznos = FMDec(UlozniPDVIznos, 2)
                    myRow("GKM_DUGUJE") = UlozniPDVIznos

                    UlozniPDVIznos = dv.Item(i).Item("potrazuje")
                    UlozniPDVIznos = UlozniPDVIznos / 100
                    UlozniPDVIznos = FMDec(UlozniPDVIznos, 2)
                    myRow("GKM_POTRAZUJE") = UlozniPDVIznos
                    myRow("GKM_OPIS") = "import alvatec"
                    myRow("GKM_DPO") = dv.Item(i).Item("dpo")
                    myRow("GKM_OBRJED") = dv.Item(i).Item("obrjed")
                    myRow("GKM_PDVOSNOVICAIZLAZ") = 0
                    myRow("GKM_PDVOSNOVICAULAZ") = 0
                    myRow("GKM_PDVIZNOS") = 0
                    myRow("GKM_PDVKNJIGA") = 0

                    myRow("GKM_GRADID") = 0
                    myRow("GKM_PROTUKONTO") = ""
                    myRow("GKM_OPOMENA1") = DBNull.Value
                    myRow("GKM_OPOMENA2") = DBNull.Value
                    myRow("GKM_OPOMENA3") = DBNull.Value
                    myRow("GKM_GALRANIA") = ""
                    myRow("GKM_GALRANIA2") = ""
                    myRow("GKM_DDC") = ""
                    myRow("GKM_VEZNIID") = 0
                    myRow("GKM_KNJIZENO") = 0
                    myRow("GKM_DATUM_VRIJEME") = myCreated
                    myRow("GKR_MJESEC") = 0
                    myRow("GKR_GODINA") = 0
                    myRow("GKM_VRSTAUNOSA") = CByte(0)
                    myRow("GKM_DPDV") = 0
                    dt.Rows.Add(myRow)
                End If
            End If
            ' Runs once per source row, blank or not, keeping the bar in step with its maximum.
            UpdateAlvatecProgress()
            Threading.Thread.Sleep(1)
        Next

        Dim j As Integer = 0 'brojac obradjenih datoteka

        'IR
        Dim vw As New DataView(dt)
        vw.RowFilter = "GKM_VN='IR'"
        Dim myIntTable As New DataTable("tblGKMaster")
        myIntTable = vw.ToTable
        myIntTable.Columns.Remove("GKM_ID")         ' Ne treba ID
        myIntTable.Columns.Remove("GKM_SALDO")      ' Ne treba saldo
        ' A group with no rows writes nothing, so a file of the same name from an earlier run is
        ' left as it was.
        If myIntTable.Rows.Count > 0 Then
            myIntTable.WriteXml(sDir & "\a_Mal_Alvatec_IR.xml", XmlWriteMode.WriteSchema)
            j = j + 1
        End If
        myIntTable.Clear()
        myIntTable.Dispose()

        'UK
        Dim vw1 As New DataView(dt)
        vw1.RowFilter = "GKM_VN='UK'"
        myIntTable = New DataTable("tblGKMaster")
        myIntTable = vw1.ToTable
        myIntTable.Columns.Remove("GKM_ID")         ' Ne treba ID
        myIntTable.Columns.Remove("GKM_SALDO")      ' Ne treba saldo
        If myIntTable.Rows.Count > 0 Then
            myIntTable.WriteXml(sDir & "\a_Mal_Alvatec_UK.xml", XmlWriteMode.WriteSchema)
            j = j + 1
        End If
        myIntTable.Clear()
        myIntTable.Dispose()

        'NI
        Dim vw2 As New DataView(dt)
        vw2.RowFilter = "GKM_VN='NI'"
        myIntTable = New DataTable("tblGKMaster")
        myIntTable = vw2.ToTable
        myIntTable.Columns.Remove("GKM_ID")         ' Ne treba ID
        myIntTable.Columns.Remove("GKM_SALDO")      ' Ne treba saldo
        If myIntTable.Rows.Count > 0 Then
            myIntTable.WriteXml(sDir & "\a_Mal_Alvatec_NI.xml", XmlWriteMode.WriteSchema)
            j = j + 1
        End If
        myIntTable.Clear()
        myIntTable.Dispose()

        'PR
        Dim vw3 As New DataView(dt)
        vw3.RowFilter = "GKM_VN='PR'"
        myIntTable = New DataTable("tblGKMaster")
        myIntTable = vw3.ToTable
        myIntTable.Columns.Remove("GKM_ID")         ' Ne treba ID
        myIntTable.Columns.Remove("GKM_SALDO")      ' Ne treba saldo
        If myIntTable.Rows.Count > 0 Then
            myIntTable.WriteXml(sDir & "\a_Mal_Alvatec_PR.xml", XmlWriteMode.WriteSchema)
            j = j + 1
        End If
        myIntTable.Clear()
        myIntTable.Dispose()

    End Sub

    ''' <summary>
    ''' Invoked on the pool thread when the work ends, then re-invoked on the UI thread so controls
    ''' can be touched.
    ''' </summary>
    Private Sub AlvatecKraj(rezultat As IAsyncResult)
        If InvokeRequired Then
            Dim d As New KrajDelegat(AddressOf AlvatecKraj)
            Dim args() As Object = {rezultat}
            Invoke(d, args)
            Return
        End If
        Try
            ' EndInvoke rethrows any exception raised by the background work; it is shown, and the
            ' button is enabled again for another try.
            CType(rezultat.AsyncState, PokreniAlvatecImportDelegat).EndInvoke(rezultat)
        Catch ex As Exception
            SetHourGlass(False)
            btnSnimi.Enabled = True
            WarningMessage(ex.Message)
            Return
        End Try
        ' On success a message box confirms and the form closes.
        MsgBox("Priprema gotova.")
        Close()
    End Sub

    ''' <summary>
    ''' Invoke blocks the background thread until each step is painted on the UI thread.
    ''' </summary>
    Private Sub UpdateAlvatecProgress()
        If ProgreSS.InvokeRequired Then
            Dim d As New OsvjezavanjeUI(AddressOf UpdateAlvatecProgress)
            ProgreSS.Invoke(d)
        Else
            ProgreSS.PerformStep()
        End If
    End Sub

    ''' <summary>
    ''' These three delegates carry the background call, the progress step and the completion
    ''' callback between threads.
    ''' </summary>
    Private Delegate Sub PokreniAlvatecImportDelegat()
    Private Delegate Sub OsvjezavanjeUI()
    Private Delegate Sub KrajDelegat(rez As IAsyncResult)

#End Region

End Class
