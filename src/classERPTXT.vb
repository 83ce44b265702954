''' <summary>
''' ERP Consulting fiscal printers take text command files. Every call builds its file in TEMP and
''' then copies it into the printer's out folder: Racun.txt for a receipt, Komanda.txt for every
''' other command. Each line is "KEY:fields", the fields separated by ";". The printer answers in a
''' .eln file in the in folder with "BF:" and the receipt number, "RF:" and the refund number, or
''' "ERROR:" and the reason (read by TouchPOSForm and FakturePrintForm).
''' Both files have fixed names, so calls must not overlap.
''' </summary>
Public Class classERPTXT
    Inherits classFiskalniTXT

    Private Const FAJL_RACUN As String = "Racun.txt"
    Private Const FAJL_KOMANDA As String = "Komanda.txt"

    ''' <summary>
    ''' Wholesale (VS other than 2) or retail (VS = 2) receipt of an invoice. A non-empty RF makes it
    ''' a refund of that receipt. Duplikat is taken for the callers' sake; a duplicate goes through
    ''' PrintDuplikataRaznih. strErr is set when TEMP cannot be written or the buyer of a wholesale
    ''' receipt has no name.
    ''' </summary>
    Friend Sub PrintRacuna(ByVal OutFolder As String, ByVal FazID As Integer, ByVal BF As String, ByVal RF As String, ByVal Partner As String, ByVal DTStavke As DataTable, ByVal dtNP As DataTable, ByVal VS As Short, ByVal BrojRacuna As String, ByVal Duplikat As Boolean, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add("RACUN:" & OcistiNazivZaFiskalne2(BrojRacuna))
        If Not String.IsNullOrEmpty(RF) Then linije.Add("REKLAMIRANI:" & RF)

        ' The wholesale buyer is printed on every receipt; a retail receipt carries no buyer.
        If VS <> 2 Then
            Dim kupac As New classPartneri(Partner)
            If kupac.Naziv = "" Then
                kupac.Dispose()
                strErr = "Ne postoji kupac u veleprodaji !"
                Exit Sub
            End If
            linije.Add("KUPAC:" & kupac.JIB & ";" & XYFisk(YXFisk(OcistiNazivZaFiskalne(kupac.Naziv), 32), False) & ";" & XYFisk(YXFisk(OcistiNazivZaFiskalne(kupac.Ulica), 32), False) & ";" & NullToPrazno(kupac.Zip) & " " & XYFisk(OcistiNazivZaFiskalne(kupac.GradIme), False))
            kupac.Dispose()
        End If

        For Each drS As DataRow In DTStavke.Rows
            If VS <> 2 Then
                linije.Add(Stavka(drS, drS("RMS_VPC"), NullToNula(drS("RMS_POPUSTPOS"))))
            Else
                ' Retail derives the unit price from the line total over the quantity.
                linije.Add(Stavka(drS, drS("RMS_IZLAZMPV") / drS("RMS_IZLAZ"), 0))
            End If
        Next

        Placanja(linije, RF, dtNP, PreracunUplateVirman(DTStavke))
        linije.Add("KRAJ:")

        PosaljiPrinteru(OutFolder, FAJL_RACUN, linije, strErr)
    End Sub

    ''' <summary>
    ''' Till receipt: prices always come from RMS_IZLAZMPV / RMS_IZLAZ, with no discount. A
    ''' non-empty BFzaStorno makes it a refund of that receipt. The buyer is printed when one is set,
    ''' it is not the generic retail partner and its JIB is not the placeholder 1111111111111.
    ''' LyonessKartica is not printed. strErr is set only when TEMP cannot be written.
    ''' </summary>
    Friend Sub PrintRacunaPOS(ByVal Kupac As KupacPrimalacStrukturaPOS, ByVal BFzaStorno As String, ByVal DTStavke As DataTable, ByVal DTNP As DataTable, ByVal BrojRacuna As String, ByVal LyonessKartica As String, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add("RACUN:" & OcistiNazivZaFiskalne2(BrojRacuna))
        If Not String.IsNullOrEmpty(BFzaStorno) Then linije.Add("REKLAMIRANI:" & BFzaStorno)

        If Not String.IsNullOrEmpty(Kupac.Kupac) AndAlso
            Not Kupac.Kupac = GetFirma.GenerickiPartnerMaloprodaje AndAlso
            Not Kupac.JIB = "1111111111111" Then
            linije.Add("KUPAC:" & Kupac.JIB & ";" & XYFisk(YXFisk(OcistiNazivZaFiskalne(Kupac.NazivKupca), 32), False) & ";" & XYFisk(YXFisk(OcistiNazivZaFiskalne(Kupac.Adresa), 32), False) & ";" & NullToPrazno(Kupac.ZIP) & " " & XYFisk(OcistiNazivZaFiskalne(Kupac.Grad), False))
        End If

        For Each drS As DataRow In DTStavke.Rows
            linije.Add(Stavka(drS, drS("RMS_IZLAZMPV") / drS("RMS_IZLAZ"), 0))
        Next

        Placanja(linije, BFzaStorno, DTNP, PreracunUplateVirman(DTStavke))
        linije.Add("KRAJ:")

        PosaljiPrinteru(gDTFikalni.Rows(0).Item("outfolder"), FAJL_RACUN, linije, strErr)
    End Sub

    ''' <summary>
    ''' Prints Tekst as a non-fiscal document. PoRedovima sends each line of the text as a line of
    ''' its own; otherwise the whole text goes on one line.
    ''' </summary>
    Friend Sub NefiskalniTekst(ByVal OutFolder As String, ByVal Tekst As String, ByRef strErr As String, ByVal PoRedovima As Boolean)
        Dim linije As New List(Of String)
        If PoRedovima Then
            For Each red As String In NullToPrazno(Tekst).Replace(vbCrLf, vbLf).Split(CChar(vbLf))
                linije.Add("TEKST:" & XYFisk(red, False))
            Next
        Else
            linije.Add("TEKST:" & XYFisk(NullToPrazno(Tekst).Replace(vbCrLf, " ").Replace(vbLf, " "), False))
        End If
        PosaljiPrinteru(OutFolder, FAJL_KOMANDA, linije, strErr)
    End Sub

    ''' <summary>
    ''' Cash into the drawer, or out of it when the amount is negative: the amount keeps its sign.
    ''' Zero sends nothing.
    ''' </summary>
    Friend Sub CashIn_Out(ByVal OutFolder As String, ByVal Iznos As Double, ByRef strErr As String)
        If Iznos = 0 Then Exit Sub
        Dim linije As New List(Of String)
        If Iznos < 0 Then
            linije.Add("ISPLATA:" & Broj(Iznos, 2))
        Else
            linije.Add("UPLATA:" & Broj(Iznos, 2))
        End If
        PosaljiPrinteru(OutFolder, FAJL_KOMANDA, linije, strErr)
    End Sub

    ''' <summary>
    ''' Interim state report (X).
    ''' </summary>
    Friend Sub PresjekStanja(ByVal OutFolder As String, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add("IZVJESTAJ:X")
        PosaljiPrinteru(OutFolder, FAJL_KOMANDA, linije, strErr)
    End Sub

    ''' <summary>
    ''' Daily report (Z); it closes the fiscal day.
    ''' </summary>
    Friend Sub DnevniIzvjestaj(ByVal OutFolder As String, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add("IZVJESTAJ:Z")
        PosaljiPrinteru(OutFolder, FAJL_KOMANDA, linije, strErr)
    End Sub

    ''' <summary>
    ''' Periodic report between two dates, written as dd.MM.yyyy.
    ''' </summary>
    Friend Sub PeriodinoIzvjesce(ByVal OutFolder As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add("IZVJESTAJ:P;" & OdDatuma.ToString("dd.MM.yyyy") & ";" & DoDatuma.ToString("dd.MM.yyyy"))
        PosaljiPrinteru(OutFolder, FAJL_KOMANDA, linije, strErr)
    End Sub

    ''' <summary>
    ''' Duplicate of a document: Vrsta P for a fiscal receipt, Z for a daily report and R for a
    ''' refund receipt, Broj its number as the printer gave it.
    ''' </summary>
    Friend Sub PrintDuplikataRaznih(ByVal Vrsta As String, ByVal Broj As String, ByRef strErr As String)
        Dim linije As New List(Of String)
        linije.Add("DUPLIKAT:" & Vrsta & ";" & Broj)
        PosaljiPrinteru(gDTFikalni.Rows(0).Item("outfolder"), FAJL_KOMANDA, linije, strErr)
    End Sub

    ''' <summary>
    ''' One item: name, unit price, quantity, tax group, discount percent and the till's PLU code.
    ''' Amounts are unsigned; a refund is marked by its REKLAMIRANI line.
    ''' </summary>
    Private Function Stavka(ByVal drS As DataRow, ByVal Cijena As Decimal, ByVal Popust As Decimal) As String
        Dim s As String = "STAVKA:"
        s &= YXFisk(XYFisk(OcistiNazivZaFiskalne(drS("RMS_SIFRA") & " " & drS("ART_NAZIV")), False), 32)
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
            linije.Add("PLACANJE:0;" & Broj(Ukupno, 2))
            Exit Sub
        End If
        For Each drNP As DataRow In dtNP.Rows
            Dim uplata As Decimal = NullToNula(drNP("UPLATA"))
            If drNP("TIP") = 3 AndAlso uplata = 0 Then uplata = Ukupno
            linije.Add("PLACANJE:" & CShort(drNP("TIP")) & ";" & Broj(uplata, 2))
        Next
    End Sub

End Class
