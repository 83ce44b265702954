''' <summary>
''' Config fiscal printers take text command files. Every call builds its file in TEMP and then copies
''' it into the printer's out folder: Prodaja.txt for a receipt, Komande.txt for every other
''' command. Each line is one command, "code,1,______,_,__;" followed by its fields separated by
''' ";", the same layout as the F-Link files (classFLink) with the printer's numeric command codes.
''' The printer answers in Odgovor.txt in the in folder; TouchPOSForm and FakturePrintForm read the
''' receipt number from the reply to command 56 there.
''' Both files have fixed names, so calls must not overlap.
''' </summary>
Public Class classConfig
    Inherits classFiskalniTXT

    Private Const KOMANDA_OTVORI_RACUN As String = "48,1,______,_,__;"
    Private Const KOMANDA_STAVKA As String = "49,1,______,_,__;"
    Private Const KOMANDA_PLACANJE As String = "53,1,______,_,__;"
    Private Const KOMANDA_KUPAC As String = "55,1,______,_,__;"
    Private Const KOMANDA_ZATVORI_RACUN As String = "56,1,______,_,__;"
    Private Const KOMANDA_ODUSTANI As String = "60,1,______,_,__;"
    Private Const KOMANDA_NEFISKALNI_OTVORI As String = "38,1,______,_,__;"
    Private Const KOMANDA_NEFISKALNI_TEKST As String = "42,1,______,_,__;"
    Private Const KOMANDA_NEFISKALNI_ZATVORI As String = "39,1,______,_,__;"
    Private Const KOMANDA_IZVJESTAJ As String = "69,1,______,_,__;"
    Private Const KOMANDA_NOVAC As String = "70,1,______,_,__;"
    Protected Const KOMANDA_PERIODICNI As String = "94,1,______,_,__;"
    Private Const KOMANDA_DUPLIKAT As String = "109,1,______,_,__;"

    Private Const FAJL_RACUN As String = "Prodaja.txt"
    Protected Const FAJL_KOMANDE As String = "Komande.txt"

    ''' <summary>
    ''' Wholesale (VS other than 2) or retail (VS = 2) receipt of an invoice. A non-empty RF makes it
    ''' a refund of that receipt. Model "F" prints item names up to 32 characters, any other model up
    ''' to 20. Duplikat and Predracun are taken for the callers' sake; a duplicate goes through
    ''' PrintajDuplikatRacuna. strErr is set when TEMP cannot be written or the buyer of
    ''' a wholesale receipt has no name.
    ''' </summary>
    Friend Sub PrintRacuna(ByVal FazID As Integer, ByVal BF As String, ByVal RF As String, ByVal Partner As String, ByVal DTStavke As DataTable, ByVal dtNP As DataTable, ByVal VS As Short, ByVal BrojRacuna As String, ByVal Duplikat As Boolean, ByVal Predracun As Boolean, ByVal Model As String, ByRef strErr As String)
        Dim linije As New List(Of String)

        ' The wholesale buyer is printed on every receipt; a retail receipt carries no buyer.
        If VS <> 2 Then
            Dim kupac As New classPartneri(Partner)
            If kupac.Naziv = "" Then
                kupac.Dispose()
                strErr = "Ne postoji kupac u veleprodaji !"
                Exit Sub
            End If
            linije.Add(KOMANDA_KUPAC & kupac.JIB & ";" & XYFisk(YXFisk(kupac.Naziv, 32), False) & ";" & XYFisk(YXFisk(kupac.Ulica, 32), False) & ";" & NullToPrazno(kupac.Zip) & " " & XYFisk(OcistiNazivZaFiskalne2(NullToPrazno(kupac.GradIme)), False))
            kupac.Dispose()
        End If

        OtvoriRacun(linije, RF, BrojRacuna)

        For Each drS As DataRow In DTStavke.Rows
            Dim cijena As Decimal
            If VS <> 2 Then
                cijena = drS("RMS_VPC")
            Else
                ' Retail derives the unit price from the line total over the quantity.
                cijena = drS("RMS_IZLAZMPV") / drS("RMS_IZLAZ")
            End If
            Dim popust As Decimal = 0
            If VS <> 2 Then popust = NullToNula(drS("RMS_POPUSTPOS"))
            linije.Add(Stavka(drS, cijena, popust, Model))
        Next

        Placanja(linije, RF, dtNP, PreracunUplateVirman(DTStavke))
        linije.Add(KOMANDA_ZATVORI_RACUN)

        PosaljiPrinteru(gDTFikalni.Rows(0).Item("outfolder"), FAJL_RACUN, linije, strErr)
    End Sub

    ''' <summary>
    ''' Till receipt: prices always come from RMS_IZLAZMPV / RMS_IZLAZ, with no discount. A
    ''' non-empty BFzaStorno makes it a refund of that receipt. The buyer is printed when one is set,
    ''' it is not the generic retail partner and its JIB is not the placeholder 1111111111111.
    ''' LyonessKartica is not printed. strErr is set only when TEMP cannot be written.
    ''' </summary>
    Friend Sub PrintRacunaPOS(ByVal Kupac As KupacPrimalacStrukturaPOS, ByVal BFzaStorno As String, ByVal DTStavke As DataTable, ByVal DTNP As DataTable, ByVal Model As String, ByVal BrojRacuna As String, ByVal LyonessKartica As String, ByRef strErr As String)
        Dim linije As New List(Of String)

        If Not String.IsNullOrEmpty(Kupac.Kupac) AndAlso
            Not Kupac.Kupac = GetFirma.GenerickiPartnerMaloprodaje AndAlso
            Not Kupac.JIB = "1111111111111" Then
            linije.Add(KOMANDA_KUPAC & Kupac.JIB & ";" & XYFisk(YXFisk(Kupac.NazivKupca, 32), False) & ";" & XYFisk(YXFisk(Kupac.Adresa, 32), False) & ";" & NullToPrazno(Kupac.ZIP) & " " & XYFisk(OcistiNazivZaFiskalne2(NullToPrazno(Kupac.Grad)), False))
        End If

        OtvoriRacun(linije, BFzaStorno, BrojRacuna)

        For Each drS As DataRow In DTStavke.Rows
            linije.Add(Stavka(drS, drS("RMS_IZLAZMPV") / drS("RMS_IZLAZ"), 0, Model))
        Next

        Placanja(linije, BFzaStorno, DTNP, PreracunUplateVirman(DTStavke))
        linije.Add(KOMANDA_ZATVORI_RACUN)

        PosaljiPrinteru(gDTFikalni.Rows(0).Item("outfolder"), FAJL_RACUN, linije, strErr)
    End Sub

    ''' <summary>
    ''' Cancels the receipt the printer holds open.
    ''' </summary>
    Friend Sub OdustaniOdRacuna(ByVal OutFolder As String)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_ODUSTANI)
        PosaljiPrinteru(OutFolder, FAJL_KOMANDE, linije, "")
    End Sub

    ''' <summary>
    ''' Prints Tekst as a non-fiscal document, one printer line per line of the text.
    ''' </summary>
    Friend Sub NefiskalniTekst(ByVal OutFolder As String, ByVal Tekst As String, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_NEFISKALNI_OTVORI)
        For Each red As String In NullToPrazno(Tekst).Replace(vbCrLf, vbLf).Split(CChar(vbLf))
            linije.Add(KOMANDA_NEFISKALNI_TEKST & XYFisk(red.Replace(";", " "), False))
        Next
        linije.Add(KOMANDA_NEFISKALNI_ZATVORI)
        PosaljiPrinteru(OutFolder, FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Cash into the drawer, or out of it when the amount is negative: the first field is 0 for a
    ''' deposit and 1 for a payout, the amount is always unsigned. Zero sends nothing.
    ''' </summary>
    Friend Sub CashIn(ByVal OutFolder As String, ByVal Iznos As Decimal, ByRef strErr As String)
        If Iznos = 0 Then Exit Sub
        Dim linije As New List(Of String)
        If Iznos < 0 Then
            linije.Add(KOMANDA_NOVAC & "1;" & Broj(Iznos, 2) & ";")
        Else
            linije.Add(KOMANDA_NOVAC & "0;" & Broj(Iznos, 2) & ";")
        End If
        PosaljiPrinteru(OutFolder, FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Vrsta 0 prints the daily report (Z) and closes the fiscal day, 2 prints the interim state
    ''' (X).
    ''' </summary>
    Friend Sub Dnevni_ili_PresjekStanja(ByVal OutFolder As String, ByVal Vrsta As Short, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_IZVJESTAJ & Vrsta & ";")
        PosaljiPrinteru(OutFolder, FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Periodic report between two dates, both given as ddMMyy; Vrijeme holds the start and end
    ''' times as "HHmmss;HHmmss".
    ''' </summary>
    Friend Sub PeriodicniIzvjestaj(ByVal OutFolder As String, ByVal OdDatuma As String, ByVal DoDatuma As String, ByVal Vrijeme As String, ByRef strErr As String)
        Dim vremena As String() = Vrijeme.Split(";"c)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_PERIODICNI & OdDatuma & ";" & vremena(0) & ";" & DoDatuma & ";" & vremena(vremena.Length - 1) & ";")
        PosaljiPrinteru(OutFolder, FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Duplicate of the fiscal receipt with number BrojBF.
    ''' </summary>
    Friend Sub PrintajDuplikatRacuna(ByVal BrojBF As Integer, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_DUPLIKAT & "0;" & BrojBF & ";")
        PosaljiPrinteru(gDTFikalni.Rows(0).Item("outfolder"), FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Duplicate of the refund receipt with number BrojRF.
    ''' </summary>
    Friend Sub PrintajDuplikatReklamiranogRacuna(ByVal BrojRF As Integer, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_DUPLIKAT & "1;" & BrojRF & ";")
        PosaljiPrinteru(gDTFikalni.Rows(0).Item("outfolder"), FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Duplicate of the daily report with number BrojZ.
    ''' </summary>
    Friend Sub PrintajDuplikatDnevnogIzvjestaja(ByVal BrojZ As Integer, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add(KOMANDA_DUPLIKAT & "2;" & BrojZ & ";")
        PosaljiPrinteru(gDTFikalni.Rows(0).Item("outfolder"), FAJL_KOMANDE, linije, strErr)
    End Sub

    ''' <summary>
    ''' Opens the receipt. A refund names the receipt it refunds; a sale carries the invoice number
    ''' as the header text unless iosa is "N" (iosa "D" prints it as "Racun broj:").
    ''' </summary>
    Private Sub OtvoriRacun(ByVal linije As List(Of String), ByVal RF As String, ByVal BrojRacuna As String)
        If Not String.IsNullOrEmpty(RF) Then
            linije.Add(KOMANDA_OTVORI_RACUN & "1;R;" & RF)
            Exit Sub
        End If
        Dim iosa As String = ""
        If Not IsDBNull(gDTFikalni.Rows(0).Item("iosa")) Then iosa = gDTFikalni.Rows(0).Item("iosa")
        If iosa = "D" Then
            linije.Add(KOMANDA_OTVORI_RACUN & "1;;Racun broj:" & OcistiNazivZaFiskalne2(BrojRacuna))
        ElseIf iosa = "N" Then
            linije.Add(KOMANDA_OTVORI_RACUN & "1;;")
        Else
            linije.Add(KOMANDA_OTVORI_RACUN & "1;;" & OcistiNazivZaFiskalne2(BrojRacuna))
        End If
    End Sub

    ''' <summary>
    ''' One item: name, unit price, quantity, tax group, discount percent and the till's PLU code.
    ''' Amounts are unsigned; a refund is marked only by the opening line.
    ''' </summary>
    Private Function Stavka(ByVal drS As DataRow, ByVal Cijena As Decimal, ByVal Popust As Decimal, ByVal Model As String) As String
        Dim duzinaNaziva As Integer = 20
        If NullToPrazno(Model).ToLower = "f" Then duzinaNaziva = 32
        Dim s As String = KOMANDA_STAVKA
        s &= YXFisk(XYFisk(OcistiNazivZaFiskalne(drS("RMS_SIFRA") & " " & drS("ART_NAZIV")), False), duzinaNaziva)
        s &= ";" & Broj(Cijena, 2)
        s &= ";" & Broj(drS("RMS_IZLAZ"), 3)
        s &= ";" & NamjestiTarifuNSC_Peldetix(drS("RMS_TARIFA"))
        s &= ";" & Broj(Popust, 2)
        If drS.Table.Columns.Contains("ART_POS_PLUKASE") Then
            s &= ";" & NullToPrazno(drS("ART_POS_PLUKASE"))
        Else
            s &= ";"
        End If
        Return s
    End Function

    ''' <summary>
    ''' One line per payment: its type (0 cash, 1 card, 2 cheque, 3 transfer) and amount. A transfer
    ''' of zero is paid with the receipt total. With no payment the receipt is paid in cash in full,
    ''' and a refund is always paid back in cash.
    ''' </summary>
    Private Sub Placanja(ByVal linije As List(Of String), ByVal RF As String, ByVal dtNP As DataTable, ByVal Ukupno As Decimal)
        If Not String.IsNullOrEmpty(RF) OrElse dtNP Is Nothing OrElse dtNP.Rows.Count = 0 Then
            linije.Add(KOMANDA_PLACANJE & "0;" & Broj(Ukupno, 2) & ";")
            Exit Sub
        End If
        For Each drNP As DataRow In dtNP.Rows
            Dim uplata As Decimal = NullToNula(drNP("UPLATA"))
            If drNP("TIP") = 3 AndAlso uplata = 0 Then uplata = Ukupno
            linije.Add(KOMANDA_PLACANJE & CShort(drNP("TIP")) & ";" & Broj(uplata, 2) & ";")
        Next
    End Sub

End Class
