' Turns finished fuel-dispensing records, which arrive as files in the till's PumpeIN directory,
' into receipt lines on the POS form. It also holds helpers for fiscal printers, customer debt
' limits, stock availability and editor input. PozivRacunaSaPumpe looks for a file for the chosen
' pump side: an IGST_ text file, or a pumpaNN.ini file when there is none. It stores the matching
' format in PumpeSoftver, parses quantity and article code, looks up discounts through
' classPolitike.classPopust and adds lines through DodajStavku. PozivNaknadnoRacunaCallback runs
' the same item-adding steps for values picked in the POSPumpaNaknadno form. Both set form fields
' such as iBrojPumpe, iBrojPistolja, pumpeFajlGotovi and myArtikalStruktura before each
' DodajStavku call.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports DevExpress
Imports System.Windows
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.Skins
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraCharts
Imports System.IO
Imports System.Data.SqlTypes
Imports ICSharpCode.SharpZipLib.Zip
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraLayout
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraSplashScreen

Partial Public Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Creates a fresh classERPTXT, passes the text to NefiskalniTekst for the fiscal output
    ''' FiskOutG, and disposes the object before checking the result. An empty txtERRMSG counts as
    ''' success; any other text is shown as an error only after the object has been released.
    ''' </summary>
    Private Sub PrintPumpeTotali_ERP(tekstPrint As String)
        cERP = New classERPTXT()
        Dim txtERRMSG As String = String.Empty
        cERP.NefiskalniTekst(modConstants.FiskOutG, tekstPrint, txtERRMSG, True)
        cERP.Dispose()
        If txtERRMSG <> "" Then
            ErrorMessage(txtERRMSG)
        End If
    End Sub
    ''' <summary>
    ''' Acts only when the till licence is PUMPE. It builds the same two-digit ini name that the
    ''' receipt lookup searches for and deletes that file: side 3 gives pumpa03.ini, side 12 stays
    ''' pumpa12.ini. If no such file exists nothing is shown. Any I/O exception is caught and
    ''' reported as a warning with its message.
    ''' </summary>
    Private Sub OslobadjanjePistoljaCaljkusic(PumpaStrana As Short)
        If POSKasaVrsta = POSKasaLicenca.PUMPE Then
            Try
                Dim strPumpa As String = CStr(PumpaStrana)
                Dim strFajl As String = ""
                If strPumpa.Length = 1 Then strPumpa = "0" & strPumpa
                strFajl = GetKasa.PumpeIN & "pumpa" & strPumpa & ".ini"
                If IO.File.Exists(strFajl) Then
                    IO.File.Delete(strFajl)
                    OKMessage("Pištolj " & CStr(PumpaStrana) & " oslobođen. Ponovite štampanje računa!")
                End If
            Catch ex As Exception
                WarningMessage("Ne može se osloboditi pištolj ovom procedurom." & vbNewLine & ex.Message)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Card-based dispensing is switched off here: the method only shows a warning and adds nothing
    ''' to the receipt.
    ''' </summary>
    Private Sub PozivKarticnogTocenja_DeltaPerol()
        WarningMessage("Nije u funkciji, dok se ne riješe popusti kod izdavanja goriva na kartice!")
    End Sub
    Private Sub PozivKarticnogPlacanjaCallback(xDT As DataTable, strMsg As String)


    End Sub

    ''' <summary>
    ''' Opens the POSPumpaNaknadno picker for a later receipt. It does so only when no fuel line is
    ''' on the open receipt, PumpeSoftver holds the text-file format value, and PumpeIN is
    ''' configured and exists. The picker reports its choice back through
    ''' PozivNaknadnoRacunaCallback.
    ''' </summary>
    Private Sub PozivViseRacunaSaPumpe_DeltaPetrol()


        ' Duplicate-fuel guard: a grid row whose print-order cell is 10 or 20 makes the sum
        ' positive, e.g. one row with 20 gives 20, and the method stops. Only whether the sum is
        ' above zero matters, not its size.
        If gView.RowCount > 0 Then
            Dim iKolUlazne As Short = 0
            For t As Integer = 0 To gView.RowCount - 1
                If CInt(gView.GetRowCellValue(t, colRMS_POS_PRINTORDER)) = 10 Or CInt(gView.GetRowCellValue(t, colRMS_POS_PRINTORDER)) = 20 Then
                    iKolUlazne += CInt(gView.GetRowCellValue(t, colRMS_POS_PRINTORDER))
                End If
            Next
            If iKolUlazne > 0 Then
                WarningMessage("Već ste dodali gorivo na ovaj račun. Ne možete dva puta dodati gorivo na jedan račun." & vbNewLine & "Zaključite otvoreni račun pa pokušajte ponovo.")
                Exit Sub
            End If
        End If

        ' PumpeSoftver is a form field that PozivRacunaSaPumpe sets from the kind of file it last
        ' found, so with any other value this method does nothing and shows no message.
        If PumpeSoftver = PumpeSoftverEnum.DeltaPetrol Then
            If String.IsNullOrWhiteSpace(GetKasa.PumpeIN) Then
                WarningMessage("Nije definiran direktorij za prijem datoteka točenja goriva!")
                Exit Sub
            End If

            Dim dirKasa As DirectoryInfo = New DirectoryInfo(GetKasa.PumpeIN)

            If Not dirKasa.Exists Then
                WarningMessage("Nije definiran direktorij za prijem datoteka točenja goriva!")
                Exit Sub
            End If

            Dim frmPREG = New POSPumpaNaknadno()
            frmPREG.myPozivalac = "OLD"
            frmPREG.SetPumpeCallback = AddressOf PozivNaknadnoRacunaCallback
            ' Without full-screen mode the picker becomes an MDI child of this form's parent; in
            ' full-screen mode it is shown as a window owned by this form, with its own taskbar
            ' entry.
            If Not POSKasaPuniEkran Then
                frmPREG.MdiParent = Me.MdiParent
                frmPREG.Show()
            Else
                frmPREG.ShowInTaskbar = True
                frmPREG.Show(Me)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Callback from the POSPumpaNaknadno picker. It repeats the item-adding steps of the text-file
    ''' branch of PozivRacunaSaPumpe, using the pump, pistol, file path, article code and litres the
    ''' picker supplies.
    ''' </summary>
    Private Sub PozivNaknadnoRacunaCallback(pumpa As String, pistolj As String, puniFajlPut As String, sifraGoriva As String, litara As Decimal)
        iBrojPumpe = 0
        iBrojPistolja = 0

        ' The fields are zeroed first, so a pump or pistol string that does not parse leaves 0
        ' rather than a value from an earlier dispensing.
        Short.TryParse(pumpa, iBrojPumpe)
        Short.TryParse(pistolj, iBrojPistolja)
        'obratiti pažnju na broj pumpe ako postoje više pumpi
        pumpeFajlGotovi = puniFajlPut

        ' The litres and the article code go into the entry controls and into myArtikalStruktura
        ' before DodajStavku is called, because that call takes no quantity or article argument of
        ' its own.
        ceKolicina.EditValue = FMDec(litara, gK)
        txtSifra.Text = sifraGoriva
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(sifraGoriva, GetKasa.Skladiste, True)
        ' Articles whose Vrsta is "347" skip this price check. For any other article, a zero NC or
        ' MPC blocks the sale, clears the code box and ends the callback before any line is added.
        If myArtikalStruktura.Vrsta <> "347" Then
            If myArtikalStruktura.NC = 0D Or myArtikalStruktura.MPC = 0D Then
                WarningMessage("Artikal nema zadanu NC ili MPC. Prodaja nije moguća.")
                txtSifra.Text = String.Empty
                Exit Sub
            End If
        End If

        ' Discounts are looked up for the actual customer when StvarniKupac is set; otherwise they
        ' use the firm's generic retail partner with an empty partner type.
        Dim sifraKupca As String
        Dim tipPartnera As String
        If String.IsNullOrEmpty(StvarniKupac) Then
            sifraKupca = GetFirma().GenerickiPartnerMaloprodaje
            tipPartnera = ""
        Else
            sifraKupca = StvarniKupac
            tipPartnera = myKupac.TipPartnera
        End If

        ' The discount object's total, description and base are copied into the article structure
        ' and into the discount editor, and the object is then disposed at once.
        clPolitike = New classPolitike.classPopust(sifraKupca, myArtikalStruktura.Sifra, Now, tipPartnera, myArtikalStruktura.Proizvodjac, myArtikalStruktura.Marka, CStr(myArtikalStruktura.GrupaID), myArtikalStruktura.Rang, 0, CInt(drSkladPOS("POS_VRSTA_SKLADISTA")), GetKasa.Skladiste, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC)
        myArtikalStruktura.PopustPos = clPolitike.PopustUkupno
        myArtikalStruktura.PopustOpis = clPolitike.NazivBaza
        myArtikalStruktura.PopustRacunica = clPolitike.PopustBaza

        cePopust.EditValue = clPolitike.PopustUkupno
        clPolitike.Dispose()


        ' Local copies keep the pump and pistol numbers so they can be written back before the
        ' second item, whatever the first DodajStavku call leaves in the form fields.
        Dim _BrojPumpe As Integer = iBrojPumpe
        Dim _BrojPistolja As Integer = iBrojPistolja


        pumpeZapamcene = iBrojPumpe
        pistoljZapamceni = iBrojPistolja

        myBarKodMultiplikator = CInt(myArtikalStruktura.Multiplikator)
        myBarKodPopust = myArtikalStruktura.PopustBarKoda

        ' Article code "10" is added with 20 as the second argument and every other code with 10.
        ' These are the same two values the duplicate guard looks for in the print-order column.
        If sifraGoriva = "10" Then
            DodajStavku(False, 20)
        Else
            DodajStavku(False, 10)
        End If

        ' For any code other than "10", a second line for article "00" follows, using the same
        ' file path, pump and pistol. Its quantity is at least one litre: 0.4 becomes 1, while
        ' 25.3 stays 25.3. The line is added only when article "00" resolves to a non-empty label
        ' name.
        If Not sifraGoriva = "10" Then
            '''' ako se radi o High Oktanu onda se mora napraviti i nova stavka za redovni

            sifraGoriva = "00"
            txtSifra.Text = "00"

            pumpeFajlGotovi = puniFajlPut

            If litara < 1D Then litara = 1D
            ceKolicina.EditValue = FMDec(litara, gK)

            iBrojPistolja = CShort(_BrojPistolja)
            iBrojPumpe = CShort(_BrojPumpe)


            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(sifraGoriva, GetKasa.Skladiste, True)
            If Not String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                DodajStavku(False, 10)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Adds the finished dispensing for one pump side to the open receipt. It refuses a receipt
    ''' that already holds fuel and requires the PumpeIN directory. It prefers an IGST_NN*.TXT file
    ''' and falls back to pumpaNN.ini, sets PumpeSoftver from whichever it found, parses that file
    ''' and adds one or two lines through DodajStavku.
    ''' </summary>
    Private Sub PozivRacunaSaPumpe(PumpaStrana As Short)

        If gView.RowCount > 0 Then
            Dim iKolUlazne As Short = 0
            For t As Integer = 0 To gView.RowCount - 1
                If CInt(gView.GetRowCellValue(t, colRMS_POS_PRINTORDER)) = 10 Or CInt(gView.GetRowCellValue(t, colRMS_POS_PRINTORDER)) = 20 Then
                    iKolUlazne += CInt(gView.GetRowCellValue(t, colRMS_POS_PRINTORDER))
                End If
            Next
            If iKolUlazne > 0 Then
                WarningMessage("Već ste dodali gorivo na ovaj račun. Ne možete dva puta dodati gorivo na jedan račun." & vbNewLine & "Zaključite otvoreni račun pa pokušajte ponovo.")
                Exit Sub
            End If
        End If

        ' The directory must be configured and must exist; both failures show the same warning and
        ' stop before any file is searched.
        If String.IsNullOrWhiteSpace(GetKasa.PumpeIN) Then
            WarningMessage("Nije definiran direktorij za prijem datoteka točenja goriva!")
            Exit Sub
        End If

        Dim dirKasa As DirectoryInfo = New DirectoryInfo(GetKasa.PumpeIN)

        If Not dirKasa.Exists Then
            WarningMessage("Nije definiran direktorij za prijem datoteka točenja goriva!")
            Exit Sub
        End If

        Dim strPumpa As String = CStr(PumpaStrana)
        If strPumpa.Length = 1 Then strPumpa = "0" & strPumpa

        ' Side numbers are zero-padded to two digits, so side 4 searches IGST_04*.TXT. When
        ' several files match, only the first one returned by GetFiles is used.
        Dim searchPattern As String = String.Format("IGST_{0}*.TXT", strPumpa)
        Dim filesKasa() As FileInfo = dirKasa.GetFiles(searchPattern)

        Dim fajlObrada As FileInfo = Nothing
        Dim puniTXT As String = ""
        Dim myTimeOut As Integer
        Dim address As DateTime
        Dim vSplit() As String
        Dim pumpeKol As Decimal = 0D
        Dim pumpeNC As Decimal = 0D
        Dim pumpeMPC As Decimal = 0D
        Dim pumpeARTSifra As String = ""
        Dim stringIzDbl As String
        Dim odDecSeparat As Integer

        For Each fiPump As FileInfo In filesKasa
            fajlObrada = fiPump : Exit For
        Next

        ' The ini pattern is tried only when no text file matched, so a text file for the same
        ' side always wins. PumpeSoftver keeps its previous value when neither pattern matches.
        If fajlObrada Is Nothing Then
            searchPattern = String.Format("pumpa{0}*.ini", strPumpa)
            filesKasa = dirKasa.GetFiles(searchPattern)
            For Each fiPump As FileInfo In filesKasa
                fajlObrada = fiPump : Exit For
            Next

            If fajlObrada IsNot Nothing Then PumpeSoftver = PumpeSoftverEnum.Caljkusic
        Else
            PumpeSoftver = PumpeSoftverEnum.DeltaPetrol
        End If

        If fajlObrada Is Nothing Then
            WarningMessage("Još nije gotovo točenje goriva na odabranoj pumpi!")
            Exit Sub
        End If

        ' Status, remembered pump and remembered pistol are reset before parsing, so a failed read
        ' does not leave the previous dispensing's values in them.
        statusCaljkusic = 0
        pumpeZapamcene = 0
        pistoljZapamceni = 0

        Dim pumpeImePut As String = fajlObrada.FullName
        If PumpeSoftver = PumpeSoftverEnum.DeltaPetrol Then
            myTimeOut = 0
            ' Reads are retried while the result is empty, which covers both a read that throws
            ' and an empty file. There are up to 10 attempts with a 300 ms busy-wait between them:
            ' about 2.7 s of spinning on the calling thread at most, since no wait follows the
            ' tenth attempt.
            While puniTXT = ""
                Try
                    puniTXT = System.IO.File.ReadAllText(fajlObrada.FullName)
                Catch ex As Exception

                End Try
                myTimeOut += 1
                If myTimeOut >= 10 Then Exit While
                address = Date.Now
                address = address.AddMilliseconds(300)
                While Date.Now <= address
                End While
            End While

            ' The text must split into exactly four semicolon-separated fields: article code,
            ' quantity, NC and MPC. With any other count nothing is parsed, no message is shown
            ' and the method ends without adding a line.
            If Not String.IsNullOrWhiteSpace(puniTXT) Then
                vSplit = puniTXT.Split(";")

                Dim spliteriZareza As String

                If vSplit.GetLength(0) = 4 Then
                    'VrstaGoriva
                    pumpeARTSifra = vSplit(0).ToString

                    'PrometKolicina
                    If decimalniSeparator = "," Then
                        ' When the local separator is a comma, the last dot in a field is replaced
                        ' by it before Double.TryParse, which uses the current culture: 12.50
                        ' becomes 12,50 and parses as twelve and a half. A field with no dot is
                        ' parsed as it stands, and any text that fails to parse gives 0.
                        odDecSeparat = vSplit(1).ToString.LastIndexOf(".")
                        If Not odDecSeparat = -1 Then
                            stringIzDbl = vSplit(1).ToString.Substring(0, odDecSeparat)
                            spliteriZareza = vSplit(1).ToString.Substring(odDecSeparat + 1)
                            Dim sFinal As String = stringIzDbl & decimalniSeparator & spliteriZareza
                            Dim mdlProd As Double = CType(pumpeKol, Double)
                            Double.TryParse(sFinal, mdlProd)
                            pumpeKol = mdlProd
                        Else
                            Dim mdlProd As Double = CType(pumpeKol, Double)
                            Double.TryParse(vSplit(1).ToString, mdlProd)
                            pumpeKol = mdlProd
                        End If

                        'PrometNC
                        odDecSeparat = vSplit(2).ToString.LastIndexOf(".")
                        If Not odDecSeparat = -1 Then
                            stringIzDbl = vSplit(2).ToString.Substring(0, odDecSeparat)
                            spliteriZareza = vSplit(2).ToString.Substring(odDecSeparat + 1)
                            Dim sFinal As String = stringIzDbl & decimalniSeparator & spliteriZareza
                            Dim mdlProd As Double = CType(pumpeNC, Double)
                            Double.TryParse(sFinal, mdlProd)
                            pumpeNC = mdlProd
                        Else
                            Dim mdlProd As Double = CType(pumpeNC, Double)
                            Double.TryParse(vSplit(2).ToString, mdlProd)
                            pumpeNC = mdlProd
                        End If

                        'PrometMPC
                        odDecSeparat = vSplit(3).ToString.LastIndexOf(".")
                        If Not odDecSeparat = -1 Then
                            stringIzDbl = vSplit(3).ToString.Substring(0, odDecSeparat)
                            spliteriZareza = vSplit(3).ToString.Substring(odDecSeparat + 1)
                            Dim sFinal As String = stringIzDbl & decimalniSeparator & spliteriZareza
                            Dim mdlProd As Double = CType(pumpeMPC, Double)
                            Double.TryParse(sFinal, mdlProd)
                            pumpeMPC = mdlProd
                        Else
                            Dim mdlProd As Double = CType(pumpeMPC, Double)
                            Double.TryParse(vSplit(3).ToString, mdlProd)
                            pumpeMPC = mdlProd
                        End If

                    Else
                        ' With any other separator, the three numeric fields go straight to
                        ' Double.TryParse; text that fails to parse again gives 0.
                        Dim mdlProd As Double = CType(pumpeKol, Double)
                        Double.TryParse(vSplit(1).ToString, mdlProd)
                        pumpeKol = mdlProd

                        mdlProd = CType(pumpeNC, Double)
                        Double.TryParse(vSplit(2).ToString, mdlProd)
                        pumpeNC = mdlProd

                        mdlProd = CType(pumpeMPC, Double)
                        Double.TryParse(vSplit(3).ToString, mdlProd)
                        pumpeMPC = mdlProd
                    End If

                    ' Pump and pistol come from the file name, not from its content. The part
                    ' after the last underscore gives the pump from its first two characters and
                    ' the pistol from the fourth onward. A tail of 01x03 yields pump 1 and pistol
                    ' 3, and the third character is skipped.
                    pumpeImePut = IO.Path.GetFileNameWithoutExtension(pumpeImePut)
                    pumpeImePut = pumpeImePut.Substring(pumpeImePut.LastIndexOf("_") + 1)

                    iBrojPumpe = 0
                    iBrojPistolja = 0

                    Short.TryParse(pumpeImePut.Substring(0, 2), iBrojPumpe)
                    Short.TryParse(pumpeImePut.Substring(3), iBrojPistolja)
                    'obratiti pažnju na broj pumpe ako postoje više pumpi

                    pumpeFajlGotovi = fajlObrada.FullName

                    ceKolicina.EditValue = FMDec(pumpeKol, gK)
                    txtSifra.Text = pumpeARTSifra
                    myArtikalStruktura = classCjenovnik.GetArtikalNameEx(pumpeARTSifra, GetKasa.Skladiste, True)
                    ' For a code the catalogue does not know, ObavjestKadNemaArtikla decides what
                    ' happens. Either the missing-article dialog is shown, or the article list is
                    ' sorted for that code and gets focus. In both cases no line is added.
                    If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                        If GetKasa.ObavjestKadNemaArtikla = True Then 'Ne postoji artikal
                            Using frmNemaArtiklaPorukaPOS As NemaArtiklaFrm = New NemaArtiklaFrm 'Poruka 
                                frmNemaArtiklaPorukaPOS.ShowDialog(Me)
                            End Using
                        Else
                            PodesiSortGVArtikala(pumpeARTSifra)
                            txtSifra.Text = String.Empty
                            If ArtikliDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide Then ArtikliDokPanel.ShowSliding()
                            ArtikliDokPanel.Focus()
                            GCArtikli.Focus()
                        End If
                    ElseIf myArtikalStruktura.Vrsta <> "347" AndAlso (myArtikalStruktura.NC = 0D Or myArtikalStruktura.MPC = 0D) Then
                        WarningMessage("Artikal nema zadanu NC ili MPC. Prodaja nije moguća.")
                        txtSifra.Text = String.Empty
                    Else
                        Dim sifraKupca As String
                        Dim tipPartnera As String
                        If String.IsNullOrEmpty(StvarniKupac) Then
                            sifraKupca = GetFirma().GenerickiPartnerMaloprodaje
                            tipPartnera = ""
                        Else
                            sifraKupca = StvarniKupac
                            tipPartnera = myKupac.TipPartnera
                        End If

                        clPolitike = New classPolitike.classPopust(sifraKupca, myArtikalStruktura.Sifra, Now, tipPartnera, myArtikalStruktura.Proizvodjac, myArtikalStruktura.Marka, CStr(myArtikalStruktura.GrupaID), myArtikalStruktura.Rang, 0, CInt(drSkladPOS("POS_VRSTA_SKLADISTA")), GetKasa.Skladiste, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC)
                        myArtikalStruktura.PopustPos = clPolitike.PopustUkupno
                        myArtikalStruktura.PopustOpis = clPolitike.NazivBaza
                        myArtikalStruktura.PopustRacunica = clPolitike.PopustBaza

                        cePopust.EditValue = clPolitike.PopustUkupno
                        clPolitike.Dispose()


                        Dim _BrojPumpe As Integer = iBrojPumpe
                        Dim _BrojPistolja As Integer = iBrojPistolja


                        pumpeZapamcene = iBrojPumpe
                        pistoljZapamceni = iBrojPistolja

                        myBarKodMultiplikator = CInt(myArtikalStruktura.Multiplikator)
                        myBarKodPopust = myArtikalStruktura.PopustBarKoda

                        ' From here the steps match the callback: one line with 20 or 10 as the
                        ' second argument, then an extra "00" line of at least one litre for codes
                        ' other than "10".
                        If pumpeARTSifra = "10" Then
                            DodajStavku(False, 20)
                        Else
                            DodajStavku(False, 10)
                        End If

                        If Not pumpeARTSifra = "10" Then
                            '''' ako se radi o High Oktanu onda se mora napraviti i nova stavka za redovni

                            pumpeARTSifra = "00"
                            txtSifra.Text = "00"

                            pumpeFajlGotovi = fajlObrada.FullName

                            If pumpeKol < 1D Then pumpeKol = 1D
                            ceKolicina.EditValue = FMDec(pumpeKol, gK)
                            iBrojPistolja = CShort(_BrojPistolja)
                            iBrojPumpe = CShort(_BrojPumpe)

                            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(pumpeARTSifra, GetKasa.Skladiste, True)
                            If Not String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                                DodajStavku(False, 10)
                            End If
                        End If
                    End If

                    ' After a four-field file is processed, the pump and pistol fields are zeroed
                    ' and the method returns, whether or not a line was added.
                    iBrojPumpe = 0
                    iBrojPistolja = 0

                    Exit Sub

                End If
            Else
                ' Reached when every read attempt returned nothing or only whitespace.
                WarningMessage("Ne može se pročitati primljena datotaka točenja. Zovite servis!")
            End If
        ElseIf PumpeSoftver = PumpeSoftverEnum.Caljkusic Then
            ' The ini branch uses the same 10-attempt, 300 ms retry, but stops as soon as
            ' ReadAllBytes succeeds, so an empty file is accepted on the first read.
            myTimeOut = 0
            Dim arTxt As Byte() = Nothing
            While arTxt Is Nothing
                Try
                    arTxt = System.IO.File.ReadAllBytes(fajlObrada.FullName)
                Catch ex As Exception
                End Try
                myTimeOut += 1
                If myTimeOut >= 10 Then Exit While
                address = Date.Now
                address = address.AddMilliseconds(300)
                While Date.Now <= address
                End While
            End While
            If Not arTxt Is Nothing Then
                Dim mStream As New System.IO.MemoryStream(arTxt)
                mStream.Position = 0
                Dim sReader As New System.IO.StreamReader(mStream)
                Dim rowTxt As String = sReader.ReadLine
                Dim iBrojRedaka As Int16 = 0
                Dim sDelimiter As String

                iBrojRedaka += 1
                While rowTxt IsNot Nothing
                    If iBrojRedaka = 2 Then

                        Dim znakJednako As Integer = rowTxt.IndexOf("=")
                        If Not znakJednako = -1 Then
                            ' With a comma separator, the text between "=" and the last dot is
                            ' joined to the digits after that dot: Q=12.50 gives 12,50. A value
                            ' with no dot leaves the quantity at 0 in this case.
                            If decimalniSeparator = "," Then
                                Dim indexTocke As Integer = rowTxt.LastIndexOf(".")
                                If Not indexTocke = -1 Then
                                    stringIzDbl = rowTxt.Substring(znakJednako + 1, indexTocke - znakJednako - 1)
                                    sDelimiter = rowTxt.Substring(indexTocke + 1)

                                    Dim sFinal As String = stringIzDbl & decimalniSeparator & sDelimiter
                                    Dim mdlKolicina As Double = CType(pumpeKol, Double)
                                    Double.TryParse(sFinal, mdlKolicina)
                                    pumpeKol = mdlKolicina
                                End If
                            Else
                                Dim mdlKolicina As Double = CType(pumpeKol, Double)
                                Double.TryParse(rowTxt.Substring(znakJednako + 1), mdlKolicina)
                                pumpeKol = mdlKolicina
                            End If

                        End If

                    ElseIf iBrojRedaka = 5 Then
                        Dim znakJednako As Integer = rowTxt.IndexOf("=")
                        If Not znakJednako = -1 Then
                            pumpeARTSifra = rowTxt.Substring(znakJednako + 1).Trim
                        End If

                    ElseIf iBrojRedaka = 6 Then

                        Dim znakJednako As Integer = rowTxt.IndexOf("=")
                        If Not znakJednako = -1 Then
                            Int32.TryParse(rowTxt.Substring(znakJednako + 1), statusCaljkusic)
                        End If

                    End If
                    iBrojRedaka += 1
                    rowTxt = sReader.ReadLine

                End While

                ' The ini record carries no pump number, so the pump is fixed at 1 and the pistol
                ' is the side number passed in. Both are also copied to the remembered pump and
                ' pistol fields.
                iBrojPistolja = PumpaStrana
                iBrojPumpe = 1
                pistoljZapamceni = iBrojPistolja
                pumpeZapamcene = 1

                pumpeFajlGotovi = fajlObrada.FullName

                ceKolicina.EditValue = FMDec(pumpeKol, gK)
                txtSifra.Text = pumpeARTSifra
                ' From here the handling matches the text-file branch: the unknown-article path,
                ' the price check, the discount lookup, and one or two DodajStavku calls.
                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(pumpeARTSifra, GetKasa.Skladiste, True)
                If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                    If GetKasa.ObavjestKadNemaArtikla = True Then 'Ne postoji artikal
                        Using frmNemaArtiklaPorukaPOS As NemaArtiklaFrm = New NemaArtiklaFrm 'Poruka 
                            frmNemaArtiklaPorukaPOS.ShowDialog(Me)
                        End Using
                    Else
                        PodesiSortGVArtikala(pumpeARTSifra)
                        txtSifra.Text = String.Empty
                        If ArtikliDokPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide Then ArtikliDokPanel.ShowSliding()
                        ArtikliDokPanel.Focus()
                        GCArtikli.Focus()
                    End If
                ElseIf myArtikalStruktura.Vrsta <> "347" AndAlso (myArtikalStruktura.NC = 0D Or myArtikalStruktura.MPC = 0D) Then
                    WarningMessage("Artikal nema zadanu NC ili MPC. Prodaja nije moguća.")
                    txtSifra.Text = String.Empty
                Else
                    Dim sifraKupca As String
                    Dim tipPartnera As String
                    If String.IsNullOrEmpty(StvarniKupac) Then
                        sifraKupca = GetFirma().GenerickiPartnerMaloprodaje
                        tipPartnera = ""
                    Else
                        sifraKupca = StvarniKupac
                        tipPartnera = myKupac.TipPartnera
                    End If

                    clPolitike = New classPolitike.classPopust(sifraKupca, myArtikalStruktura.Sifra, Now, tipPartnera, myArtikalStruktura.Proizvodjac, myArtikalStruktura.Marka, CStr(myArtikalStruktura.GrupaID), myArtikalStruktura.Rang, 0, CInt(drSkladPOS("POS_VRSTA_SKLADISTA")), GetKasa.Skladiste, myArtikalStruktura.NC, myArtikalStruktura.VPC, myArtikalStruktura.MPC)
                    myArtikalStruktura.PopustPos = clPolitike.PopustUkupno
                    myArtikalStruktura.PopustOpis = clPolitike.NazivBaza
                    myArtikalStruktura.PopustRacunica = clPolitike.PopustBaza

                    cePopust.EditValue = clPolitike.PopustUkupno
                    clPolitike.Dispose()


                    Dim _BrojPumpe As Integer = iBrojPumpe
                    Dim _BrojPistolja As Integer = iBrojPistolja


                    myBarKodMultiplikator = CInt(myArtikalStruktura.Multiplikator)
                    myBarKodPopust = myArtikalStruktura.PopustBarKoda

                    If pumpeARTSifra = "10" Then
                        DodajStavku(False, 20)
                    Else
                        DodajStavku(False, 10)
                    End If

                    If Not pumpeARTSifra = "10" Then
                        '''' ako se radi o High Oktanu onda se mora napraviti i nova stavka za redovni

                        pumpeARTSifra = "00"
                        txtSifra.Text = "00"

                        pumpeFajlGotovi = fajlObrada.FullName

                        If pumpeKol < 1D Then pumpeKol = 1D
                        ceKolicina.EditValue = FMDec(pumpeKol, gK)
                        iBrojPistolja = CShort(_BrojPistolja)
                        iBrojPumpe = CShort(_BrojPumpe)

                        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(pumpeARTSifra, GetKasa.Skladiste, True)
                        If Not String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                            DodajStavku(False, 10)
                        End If
                    End If

                End If

                ' The fields are zeroed after the ini path too. When all read attempts fail, this
                ' branch shows no message.
                iBrojPumpe = 0
                iBrojPistolja = 0

            End If

        End If

    End Sub

    ''' <summary>
    ''' Cancels the pending receipt on whichever fiscal printer FiskVrstaG names; any other printer
    ''' type does nothing.
    ''' </summary>
    Private Sub PonistiZahtjevZaPrint_NSC()

        Select Case FiskVrstaG
            Case FiskalniPrinter.NSC
                cNSC = New classNSCtxt
                cNSC.OdustaniOdRacuna(FiskOutG)
                cNSC.Dispose()
            ' Two requests are sent in order through PosaljiServeru: first prekiniracun, then
            ' resetzahtjevanaserveru. Exceptions are caught without action and the error text is
            ' not displayed.
            Case FiskalniPrinter.TRING
                Dim strPOSTxt As Stream = Nothing
                Dim txtERRMSG As String = ""

                cTring = New classTringXML(FiskOutG, CInt(FiskInG))
                Try
                    strPOSTxt = cTring.prekiniracun
                    cTring.PosaljiServeru(strPOSTxt, txtERRMSG)
                    strPOSTxt = cTring.resetzahtjevanaserveru
                    cTring.PosaljiServeru(strPOSTxt, txtERRMSG)
                Catch ex As Exception

                End Try
                cTring.Dispose()
                If strPOSTxt IsNot Nothing Then strPOSTxt.Dispose()
            Case FiskalniPrinter.CONFIG
                cCONFIG = New classConfig
                cCONFIG.OdustaniOdRacuna(FiskOutG)
                cCONFIG.Dispose()
            Case Else

        End Select


    End Sub

    ''' <summary>
    ''' Starts a background lookup of the customer's remaining debt limit. The values travel in
    ''' ParametriKonsignatora: the limit goes into IdArtikla and the debt kind into NazivPartnera.
    ''' </summary>
    Private Sub PrikaziPreostaloZaduzenjePartnera(zaKupca As String, MaxDug As Decimal, VrstaDuga As Short, maxDugVrijediOd As Date)

        Dim parPar As New ParametriKonsignatora
        parPar.KonsignatorID = zaKupca
        parPar.IdArtikla = MaxDug
        parPar.NazivPartnera = VrstaDuga
        parPar.MaxDugVrijediOd = maxDugVrijediOd

        ' The lookup runs only for a real customer with a non-zero limit; for the generic retail
        ' partner or a zero limit the label is just cleared. The thread is a background thread, so
        ' it does not keep the process alive on exit.
        If Not parPar.KonsignatorID = GetFirma().GenerickiPartnerMaloprodaje AndAlso Not parPar.IdArtikla = 0D Then
            Dim lclPartnerDugBT As New BTPokreniThreadDUG
            lclPartnerDugBT.PartnerDugPar = parPar
            lclPartnerDugBT.kPosKasa = New classPOSKasa(Me, Me.Name, "MaxDug")

            threadDugPartnera = New System.Threading.Thread(AddressOf lclPartnerDugBT.PokreniThreadDug)
            threadDugPartnera.Name = "MaksimalniDug"
            threadDugPartnera.IsBackground = True
            threadDugPartnera.Start()
        Else
            lblPreostaloDug.Text = ""
        End If


    End Sub
    ''' <summary>
    ''' Shows the given remaining limit with two decimals in the label.
    ''' </summary>
    Friend Sub PrikaziPreostaloZaduzenjeCallBack(preostalo As Decimal)
        lblPreostaloDug.Text = "Preostali limit: " & FormatNumber(preostalo, 2)
    End Sub

    Private Sub PoveziPredracunSaOvomFakturom(FakID As Integer, PredrID As Integer)
        classPOSKasa.PoveziPredracunIzPOSa(FakID, PredrID)
    End Sub

    ''' <summary>
    ''' Only Sifra is used: it fills the code box and reloads the article's label name, multiplier
    ''' and bar-code discount. The other arguments are ignored.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(Sifra As String, KatBr As String, Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)
        txtSifra.Text = Sifra
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, GetKasa.Skladiste, True)
        lbnSifra.Text = myArtikalStruktura.NazivZaLablu
        myBarKodMultiplikator = CInt(myArtikalStruktura.Multiplikator)
        myBarKodPopust = myArtikalStruktura.PopustBarKoda
    End Sub

    ''' <summary>
    ''' Returns an empty string when stock covers the request and a warning text otherwise. With 3
    ''' available against 5 requested it reports 3 as available; 5 against 5 returns empty. The
    ''' stock query runs on the caller's thread.
    ''' </summary>
    Private Function PrikazRaspoloziveKolicineSYNC(zaArtikal As String, trazenaKolicina As Decimal) As String
        Dim Raspolozivo As Decimal = 0D
        PrikazRaspoloziveKolicineSYNC = ""
        Raspolozivo = classPOSKasa.RaspolozivostArtiklaSYNC(zaArtikal, GetKasa.Skladiste)
        If Raspolozivo < trazenaKolicina Then
            PrikazRaspoloziveKolicineSYNC = "Artikal " & zaArtikal & " nema dovoljne količine na stanju. Raspoloživo: " & FormatNumber(Raspolozivo, gK)
        End If
    End Function

    ''' <summary>
    ''' When online, a non-empty code starts a background availability thread. When offline, the
    ''' label shows N/A, N/A is appended to the dock panel caption on every call, and
    ''' bDonioRasolozivost is set to True at once.
    ''' </summary>
    Private Sub PrikazRaspoloziveKolicine(zaArtikal As String)
        Dim parPar As New ParametriArtikla
        parPar.sArtikalSifra = zaArtikal

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            If Not String.IsNullOrEmpty(parPar.sArtikalSifra) Then
                Dim lclArtikalRasBT As New BTPokreniThreadRAS
                lclArtikalRasBT.ARTPar = parPar
                lclArtikalRasBT.kPosKasa = New classPOSKasa(Me, Me.Name, "Raspolozivost")

                threadRaspolozivo = New System.Threading.Thread(AddressOf lclArtikalRasBT.PokreniThreadRAS)
                threadRaspolozivo.Name = "Raspolozivost"
                threadRaspolozivo.IsBackground = True
                threadRaspolozivo.Start()
            End If
        Else
            lblRaspolozivo.Text = "N/A"
            UnosDokPanel.Text = UnosDokPanel.Text & " Raspoloživo: N/A"
            bDonioRasolozivost = True
        End If

    End Sub

    ''' <summary>
    ''' Stores the focused editor in ZadnjiCtl and selects its text. SelectAll is called late-bound
    ''' on the Object sender, so every control in the Handles list must have that method.
    ''' </summary>
    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) _
        Handles ceCijena2.GotFocus, ceIznos2.GotFocus, ceKolicina.GotFocus, ceKolicina2.GotFocus, cePopust.GotFocus,
            cePopust2.GotFocus, txtKupac.GotFocus, txtRecept.GotFocus
        ZadnjiCtl = sender
        sender.SelectAll()
    End Sub

    Private Sub ceKontrole_Spin(sender As Object, e As DevExpress.XtraEditors.Controls.SpinEventArgs) _
        Handles ceCijena2.Spin, ceIznos2.Spin, ceKolicina.Spin, ceKolicina2.Spin, cePopust.Spin, cePopust2.Spin,
            txtKupac.Spin, txtRecept.Spin, txtSifra.Spin
        ' In SendKeys notation, +{tab} is Shift+Tab.
        If e.IsSpinUp Then
            ' Spin up moves focus back one field and spin down moves it forward; the value itself is not changed.
            SendKeys.Send("+{tab}")
        Else
            SendKeys.Send("{tab}")
        End If
        e.Handled = True
    End Sub

    Private Sub btnIzmjeni_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnIzmjeni.ItemClick
        IzmjeniProc()
    End Sub

    Private Sub btnParametri_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnParametri.ItemClick
        ParametriProc()
    End Sub

    Private Sub btnReklamirani_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReklamirani.ItemClick
        ReklamiraniProc()
    End Sub

    ''' <summary>
    ''' Both context-menu items open the article info with an empty argument.
    ''' </summary>
    Private Sub cm_ArtikalInfo_Click(sender As Object, e As EventArgs) _
        Handles cm_ArtikalInfo.Click, cm_ArtikalInfo2.Click
        ArtikalInfoProc("")
    End Sub
End Class
