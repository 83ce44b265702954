' Builds and sends fiscal-printer output for the point-of-sale form: a plain-text receipt for the
' DOS printer type, raw control-code files for its cash drawer and cutter, and cash
' deposit/withdrawal, non-fiscal text and interim (X) report requests for the other printer types.
' The receipt, drawer and cutter routines all write a temporary file and then copy it over the
' FiskOutG target, pausing briefly around the copy. Most other printer types are handled by
' creating a fresh driver object in a form-level field (cTring, cNSC, cERP and so on), issuing one
' request, disposing it, and then showing any error text the driver returned. Cash and X-report
' routines take their folders from the first row of gDTFikalni, while non-fiscal printing uses
' FiskOutG and FiskInG.
Imports LineWin
Imports System.IO
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm



#Region "DOS.TXT"


    ''' <summary>
    ''' Builds the DOS receipt from the rows bound to GCC and sends it to FiskOutG. The order is:
    ''' printer settings from FiskInG, drawer command, shop header, column headings, a two-line
    ''' block per item, totals, customer, operator and till lines, trailing line feeds, then file
    ''' output.
    ''' </summary>
    Private Sub PrintRacuna_DOS(ByVal BrojRacuna As String, ByRef strErr As String, ByVal prenosZaVirman As Decimal)

        Dim sFiskalniString As New System.Text.StringBuilder
        Dim sFiskalniStringTMP As String = String.Empty

        Dim lcf As Integer

        Dim zbirSaPDV As Decimal = 0
        Dim zbirPDV As Decimal = 0
        Dim zbirBezPDV As Decimal = 0

        Dim dukupnoSaPorezom As Decimal

        Dim dukupnoBezPorez As Decimal, dukupanPorez As Decimal

        Dim nIznedPorezom As Decimal, nIzJedPorezom As Decimal

        Dim sDOSLINE As String

        Dim fName As String ' filename

        Dim n As Integer

        ' Items come straight from the grid's DataTable, so the receipt prints whatever rows GCC
        ' holds at call time. With no rows, only the header and totals summed from zero are
        ' printed.
        Dim dtStavkeFiskalni As DataTable = CType(GCC.DataSource, DataTable)

        'FiskInG = 5#NONE#40#10#"
        Dim arrFISK_IN As String() = modConstants.FiskInG.Split("#"c)

        ' Each of the four '#' fields is read in its own Try. A missing field or a failing
        ' conversion therefore falls back to that field's own default: 6 feed lines, no cutter
        ' sequence, 40 characters and no drawer sequence.
        Try
            prniBrojLinijaDoCut = arrFISK_IN(0).ToString
        Catch ex As Exception
            prniBrojLinijaDoCut = 6
        End Try

        Try
            prniSekvencaRezacaDOS = arrFISK_IN(1).ToString
        Catch ex As Exception
            prniSekvencaRezacaDOS = ""
        End Try

        Try
            prniBrojKaraktera = arrFISK_IN(2).ToString
        Catch ex As Exception
            prniBrojKaraktera = 40
        End Try

        Try
            prniSekvencaLadiceDOS = arrFISK_IN(3).ToString
        Catch ex As Exception
            prniSekvencaLadiceDOS = ""
        End Try

        ' The drawer command goes out before the receipt text, as its own file copied to the same
        ' FiskOutG target.
        If Not String.IsNullOrWhiteSpace(prniSekvencaLadiceDOS) Then OtvoriLadicuDOS(prniSekvencaLadiceDOS)

        sFiskalniString.AppendLine(drProdavnica.Item("SKL_NAZIV"))

        ' JIB and the optional PDV number share one line, and that line is ended only after the
        ' conditional part.
        sFiskalniString.Append("JIB: " & drProdavnica.Item("SKH_JIB"))
        If Not String.IsNullOrWhiteSpace(modPomocneFunkcije.NullToPrazno(drProdavnica.Item("SKH_PDV"))) Then
            sFiskalniString.Append("  PDV:" & drProdavnica.Item("SKH_PDV"))
        End If
        sFiskalniString.Append(Environment.NewLine)

        sFiskalniString.AppendLine(modPomocneFunkcije.NullToPrazno(drProdavnica.Item("SKH_NAZIV")))
        sFiskalniString.AppendLine(modPomocneFunkcije.NullToPrazno(drProdavnica.Item("SKH_ADRESA")))

        sFiskalniString.AppendLine(Now)

        sFiskalniString.AppendLine("Račun br. " & BrojRacuna)
        ' Separator rows are exactly prniBrojKaraktera characters wide.
        sFiskalniString.Append("="c, prniBrojKaraktera)
        sFiskalniString.Append(Environment.NewLine)
        sFiskalniString.Append("Artikal" & vbCrLf)
        ' The heading fills the width exactly: 8+7+6+4+4+5 = 34 fixed characters plus width-34
        ' spaces before 'Iznos'. At a width of 40 that is 6 spaces. Math.Max keeps Space from
        ' getting a negative count when the width is under 34.
        sFiskalniString.Append("Količina" & Space(7) & "Cijena" & Space(4) & "Pop%" & Space(Math.Max(0, prniBrojKaraktera - 8 - 7 - 6 - 4 - 4 - 5)) & "Iznos" & vbCrLf)
        sFiskalniString.Append("="c, prniBrojKaraktera)
        sFiskalniString.Append(Environment.NewLine)

        For lcf = 0 To (dtStavkeFiskalni.Rows.Count - 1)
            ' Each item prints as two lines: the name, passed through YXFisk with 33, and then a
            ' numeric row.
            sFiskalniString.Append(modPomocneFunkcije.YXFisk(dtStavkeFiskalni.Rows(lcf).Item("ART_NAZIV"), 33) & vbCrLf)
            ' Numeric row layout: quantity right-aligned in 8 columns, '  *' in 3, price in 10 and
            ' discount in 8, totalling 29. The amount is right-aligned in the remaining width-29
            ' columns, which is 11 at width 40. Clamping n to 0 lets an over-long value push the
            ' row wider instead of failing.
            n = 8 - Len(modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_IZLAZ")), 2).ToString)
            If n < 0 Then n = 0
            sFiskalniString.Append(Space(n) & modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_IZLAZ")), 2))

            sFiskalniString.Append(Space(2) & "*")

            n = 10 - Len(modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_MPC")), 2).ToString)
            If n < 0 Then n = 0
            sFiskalniString.Append(Space(n) & modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_MPC")), 2))

            n = 8 - Len(modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_POPUSTPOS")), 2).ToString)
            If n < 0 Then n = 0
            sFiskalniString.Append(Space(n) & modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_POPUSTPOS")), 2))

            n = (prniBrojKaraktera - 29) - Len(modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_IZLAZMPV")), 2).ToString)
            If n < 0 Then n = 0
            sFiskalniString.Append(Space(n) & modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_IZLAZMPV")), 2) & vbCrLf)

            ' The totals add the same FMDec(...,2) values that are printed per line, so the footer
            ' agrees with the printed lines. zbirSaPDV holds the amount with VAT, zbirPDV the VAT and
            ' zbirBezPDV the amount without VAT.
            zbirSaPDV = zbirSaPDV + modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_IZLAZMPV")), 2)
            zbirPDV = zbirPDV + modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_IZLAZPOREZV")), 2)
            zbirBezPDV = zbirBezPDV + modPomocneFunkcije.FMDec(CDec(dtStavkeFiskalni.Rows(lcf).Item("RMS_IZLAZVPV")), 2)

        Next

        sFiskalniString.Append("-"c, prniBrojKaraktera)
        sFiskalniString.Append(Environment.NewLine)

        dukupnoBezPorez = zbirBezPDV
        dukupnoSaPorezom = zbirSaPDV
        dukupanPorez = zbirPDV

        sFiskalniString.Append("Ukupno bez PDV:")
        ' Each label's length is subtracted from the padding ('Ukupno bez PDV:' is 15 characters,
        ' 'PDV:' 4 and 'Ukupno sa PDV:' 14), so every total ends at the right edge. For example,
        ' width 40 and '123.45' (6 characters) gives 40-6-15 = 19 spaces.
        n = prniBrojKaraktera - Len(modPomocneFunkcije.FMDec(dukupnoBezPorez, 2).ToString) - 15
        If n < 0 Then n = 0
        sFiskalniString.Append(Space(n) & modPomocneFunkcije.FMDec(dukupnoBezPorez, 2) & Environment.NewLine)
        sFiskalniString.Append("PDV:")
        n = prniBrojKaraktera - Len(modPomocneFunkcije.FMDec(dukupanPorez, 2).ToString) - 4
        If n < 0 Then n = 0
        sFiskalniString.Append(Space(n) & modPomocneFunkcije.FMDec(dukupanPorez, 2) & Environment.NewLine)

        sFiskalniString.Append("Ukupno sa PDV:")
        n = prniBrojKaraktera - Len(modPomocneFunkcije.FMDec(dukupnoSaPorezom, 2).ToString) - 14
        If n < 0 Then n = 0
        sFiskalniString.Append(Space(n) & modPomocneFunkcije.FMDec(dukupnoSaPorezom, 2) & Environment.NewLine)

        sFiskalniString.Append("-"c, prniBrojKaraktera)
        sFiskalniString.Append(Environment.NewLine)

        ' Ako je kupac drugi od generickog, onda ga stampamo na Kupljen na racun :
        If myKupac.Kupac <> "" AndAlso myKupac.Kupac <> GetFirma().GenerickiPartnerMaloprodaje AndAlso myKupac.JIB <> "1111111111111" Then
            sFiskalniString.AppendLine("Kupac:" & myKupac.NazivKupca)
        End If

        ' Operator and till lines are always printed, after the optional customer line.
        sFiskalniString.AppendLine("Operater: " & GetUser().Ime & " " & GetUser().Prezime)
        sFiskalniString.AppendLine("Kasa: " & GetKasa().Kasa)


        ' The bounds are inclusive, so the loop runs prniBrojLinijaDoCut+1 times; the default 6
        ' adds 7 trailing line breaks.
        For lcf = 0 To prniBrojLinijaDoCut
            sFiskalniString.Append(Environment.NewLine)
        Next

        sFiskalniStringTMP = sFiskalniString.ToString


        ' The whole text passes through XYFisk with True before writing, so the file holds
        ' XYFisk's result rather than the raw builder text.
        sFiskalniStringTMP = modPomocneFunkcije.XYFisk(sFiskalniStringTMP, True)

        ' out
        fName = IO.Path.GetTempPath & "PCKAsa_loc.txt"
        If IO.File.Exists(fName) Then
            Try
                System.IO.File.Delete(fName)
            Catch ex As Exception
                fName = IO.Path.GetTempPath & "PCKasa_loc_" & nNow() & ".txt"
            End Try
        End If

        ' WriteAllText sits outside any Try, so a write failure propagates to the caller, unlike a
        ' failed copy below.
        File.WriteAllText(fName, sFiskalniStringTMP)

        Try
            ' The copy overwrites whatever is at FiskOutG, and the 100 ms pause follows only a
            ' successful copy. A failed copy is shown in a message box and the method returns
            ' normally. The temp file stays until the next call deletes or renames around it.
            File.Copy(fName, FiskOutG, True)
            System.Threading.Thread.Sleep(100)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If Not String.IsNullOrWhiteSpace(prniSekvencaRezacaDOS) Then
        End If

    End Sub

    ''' <summary>
    ''' Writes a drawer control sequence to a temp file and copies it to FiskOutG. Sekvenca is a
    ''' ';'-separated list of character codes, and each token is turned into a character with Chr,
    ''' so '65;66' yields 'AB'.
    ''' </summary>
    Private Sub OtvoriLadicuDOS(ByVal Sekvenca As String)

        Dim fName As String
        Dim nFile As Integer

        Dim komanda As Object
        Dim arrKom As String()
        Dim poruka As Object = Nothing

        ' Nista nije poslato, a ni nista se ne ocekuje
        If Sekvenca = "0" Then Exit Sub

        ' FreeFile reserves a legacy VB file number for the FileOpen, PrintLine and FileClose
        ' calls below, so it must be taken before FileOpen.
        nFile = FreeFile()

        fName = IO.Path.GetTempPath & "PCLadica.txt"

        If File.Exists(fName) Then
            Try
                System.IO.File.Delete(fName)
            Catch ex As Exception
                fName = IO.Path.GetTempPath & "PCLadica_" & nNow() & ".txt"
            End Try
        End If

        Try
            FileOpen(nFile, fName, OpenMode.Output)
        Catch ex As Exception
        End Try

        ' PrintLine writes the joined characters followed by a line terminator. A token Chr cannot
        ' convert raises an exception; the file number is closed and the exception rethrown, so
        ' nothing is copied to FiskOutG.
        arrKom = Split(Sekvenca, ";")
        Try
            For Each komanda In arrKom
                poruka = poruka & Chr(komanda)
            Next
            PrintLine(nFile, poruka)
        Catch ex As Exception
            FileClose(nFile)
            Throw
        End Try

        ' FileClose must come before the copy so the output is complete on disk. The temp file is
        ' deleted after copying, and any failure here is shown with the full exception text rather
        ' than raised.
        Try
            FileClose(nFile)
            Thread.Sleep(100)
            File.Copy(fName, FiskOutG, True)
            Thread.Sleep(100)
            File.Delete(fName)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same temp-file-and-copy steps as OtvoriLadicuDOS for a cutter sequence in the
    ''' same ';'-separated code format. Here a token Chr cannot convert does not raise: conversion
    ''' stops there, and the characters gathered so far are still printed and copied.
    ''' </summary>
    Private Sub OkiniRezacDOS(ByVal Sekvenca As String)

        Dim fName As String
        Dim nFile As Integer

        Dim komanda As Object
        Dim arrKom As String()
        Dim poruka As Object = Nothing

        If Sekvenca = "0" Then Exit Sub

        nFile = FreeFile()
        fName = IO.Path.GetTempPath & "PCRezac.txt"

        If File.Exists(fName) Then
            Try
                System.IO.File.Delete(fName)
            Catch ex As Exception
                fName = IO.Path.GetTempPath & "PCRezac_" & nNow() & ".txt"
            End Try

        End If

        Try
            FileOpen(nFile, fName, OpenMode.Output)
        Catch ex As Exception

        End Try

        arrKom = Split(Sekvenca, ";")
        Try
            ' Starting from an empty string keeps poruka a string even when the first token
            ' already fails.
            poruka = ""
            For Each komanda In arrKom
                poruka = poruka & Chr(komanda)
            Next
        Catch ex As Exception
        End Try

        PrintLine(nFile, poruka)

        Try
            FileClose(nFile)
            Thread.Sleep(100)
            File.Copy(fName, FiskOutG, True)
            Thread.Sleep(100)
            File.Delete(fName)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

#End Region

#Region " UNOS / ISPLATA NOVCA "

    ''' <summary>
    ''' Positive amounts are sent as a deposit through unosnovca, while zero and negative amounts go
    ''' through povratnovca with the absolute value. PosaljiServeru reports failure by filling
    ''' strMSG. The stream and driver are disposed whether or not strMSG was set.
    ''' </summary>
    Private Sub UnosNovca_TRING(ByVal iznos As Decimal)

        Dim strMSG As String = "", tmpStream As Stream = Nothing

        cTring = New classTringXML(gDTFikalni.Rows(0).Item("outfolder"), gDTFikalni.Rows(0).Item("infolder"))

        If iznos > 0 Then
            tmpStream = cTring.unosnovca(iznos)
        Else
            tmpStream = cTring.povratnovca(Math.Abs(iznos))
        End If

        cTring.PosaljiServeru(tmpStream, strMSG)

        If Not String.IsNullOrEmpty(strMSG) Then ErrorMessage("Došlo je do greške prilikom procedure unosa/povrata novca." & vbCrLf & strMSG)

        If tmpStream IsNot Nothing Then tmpStream.Dispose()
        cTring.Dispose()

    End Sub

    ''' <summary>
    ''' The sign chooses CashIn or CashOut, iznos is passed to either as received, and no error text
    ''' comes back to display.
    ''' </summary>
    Private Sub UnosNovca_PELDETIX(ByVal iznos As Decimal)

        cPELDETIX = New classPeldetixXML(gDTFikalni.Rows(0).Item("outfolder"))

        If iznos > 0 Then
            cPELDETIX.CashIn(iznos)
        Else
            cPELDETIX.CashOut(iznos)
        End If

        cPELDETIX.Dispose()

    End Sub

    ''' <summary>
    ''' CashIn gets the signed amount whatever its direction. Problems come back through strErr,
    ''' which is shown only after the driver is disposed.
    ''' </summary>
    Private Sub UnosNovca_NSC(ByVal iznos As Decimal)

        Dim strErr As String = ""

        cNSC = New classNSCtxt

        cNSC.CashIn(gDTFikalni.Rows(0).Item("outfolder"), iznos, strErr)

        cNSC.Dispose()

        If Not String.IsNullOrEmpty(strErr) Then ErrorMessage(strErr)

    End Sub

    ''' <summary>
    ''' Same flow as UnosNovca_NSC, using classConfig and the same outfolder value.
    ''' </summary>
    Private Sub UnosNovca_Config(ByVal iznos As Decimal)

        Dim strErr As String = ""

        cCONFIG = New classConfig

        cCONFIG.CashIn(gDTFikalni.Rows(0).Item("outfolder"), iznos, strErr)

        cCONFIG.Dispose()

        If Not String.IsNullOrEmpty(strErr) Then ErrorMessage(strErr)

    End Sub

    ''' <summary>
    ''' The operation is expressed only through constructor arguments: "CASH_IN" with the amount
    ''' when positive, otherwise "CASH_OUT" with its absolute value, so 0 becomes a CASH_OUT of 0.
    ''' Dispose follows with no other call.
    ''' </summary>
    Private Sub UnosNovca_HCP(ByVal iznos As Decimal)

        If iznos > 0 Then
            cHCP = New classHCPxml("CASH_IN", iznos, gDTFikalni.Rows(0).Item("outfolder"))
        Else
            cHCP = New classHCPxml("CASH_OUT", Math.Abs(iznos), gDTFikalni.Rows(0).Item("outfolder"))
        End If

        cHCP.Dispose()

    End Sub

    ''' <summary>
    ''' CashIn_Out receives the signed amount, leaving the direction to classERPTXT, and any error
    ''' returns through strErr.
    ''' </summary>
    Private Sub UnosNovca_ERP(ByVal iznos As Decimal)

        Dim strErr As String = ""

        cERP = New classERPTXT

        cERP.CashIn_Out(gDTFikalni.Rows(0).Item("outfolder"), iznos, strErr)

        cERP.Dispose()

        If Not String.IsNullOrEmpty(strErr) Then ErrorMessage(strErr)

    End Sub

    Private Sub UnosNovca_FISLINK(ByVal iznos As Decimal)

    End Sub

    ''' <summary>
    ''' A zero amount sends nothing. Otherwise the direction is read from the sign before Math.Abs,
    ''' and the magnitude is rounded to two decimals with FormatNumber. PripremiBroj then fills
    ''' Cijeli and Decimala (called with 100), and the amount is sent as 'Cijeli.DD'.
    ''' </summary>
    Private Sub UnosNovca_FLINK(ByVal iznos As Decimal)

        Dim Broj_d As Double = -1
        Dim Cijeli, Decimala As Integer
        Dim Cijeli_s, Tmp, Decimala_s As String

        Dim Komanda As String
        Dim Komanda_r As String
        Dim Msg As String


        Try
            Broj_d = CDbl(iznos)
        Catch ex As Exception
            Broj_d = 0
        End Try

        If (Broj_d) <> 0 Then
            Dim nIznos As Decimal = CDec(Broj_d)

            Broj_d = Math.Abs(Broj_d)

            Broj_d = CDbl(FormatNumber(Broj_d, 2))

            PripremiBroj(Broj_d, Cijeli, Decimala, 100)

            ' Pads the decimal part to two digits: Decimala 5 gives Left("00", 1) & "5" = "05", so
            ' Cijeli 12 yields Tmp "12.05". A Decimala of 0 keeps "00".
            Decimala_s = "00"
            If Decimala <> 0 Then
                Decimala_s = Decimala
                If Decimala_s.Length < 2 Then
                    Decimala_s = Strings.Left("00", 2 - Decimala_s.Length) & Decimala_s
                End If
            End If

            Tmp = Cijeli & "." & Decimala_s

            ' The two commands differ only in the flag after the first ';', which is 1 for
            ' negative amounts and 0 for positive ones. Both are sent with an empty second
            ' command.
            If nIznos < 0 Then
                Komanda = "I,1,______,_,__;1;" & Tmp & ";"
                Msg = String.Empty
                Call SlanjeKomande_FLink(Komanda, String.Empty, Msg)
            Else
                Komanda = "I,1,______,_,__;0;" & Tmp & ";"
                Msg = String.Empty
                Call SlanjeKomande_FLink(Komanda, String.Empty, Msg)
            End If


        End If

    End Sub

    ''' <summary>
    ''' Prints free text on the configured fiscal printer. While bFiskalizacijaOK is False nothing
    ''' is sent, and the LR(2269, -1) warning is shown instead. FLINK and FISLINK only warn, DOS
    ''' matches without any action, and a FiskVrstaG outside the listed cases also does nothing.
    ''' </summary>
    Private Sub PrintNefiskalnogTeksta(ByVal tekst As String)

        If Not bFiskalizacijaOK Then
            WarningMessage(LR(2269, -1))
        Else

            Select Case FiskVrstaG

                Case FiskalniPrinter.TRING
                    Call PrintNefiskalni_TRING(tekst)
                Case FiskalniPrinter.NSC
                    Call PrintNefiskalni_NSC(tekst)
                Case FiskalniPrinter.PELDETIXTremol
                    Call PrintNefiskalni_PELDETIX(tekst)
                Case FiskalniPrinter.ERP
                    Call PrintNefiskalni_ERP(tekst)
                Case FiskalniPrinter.HCP
                    Call PrintNefiskalni_HCP(tekst)

                Case FiskalniPrinter.FLINK
                    WarningMessage("Nije implementirano printanje nefiskalnog teksta u ovoj verziji printera!")
                Case FiskalniPrinter.FISLINK
                    WarningMessage("Nije implementirano printanje nefiskalnog teksta u ovoj verziji printera!")
                Case FiskalniPrinter.CONFIG
                    Call PrintNefiskalni_Config(tekst)
                Case FiskalniPrinter.DOS
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Unlike the cash routines, this uses FiskOutG and FiskInG rather than row 0 of gDTFikalni. It
    ''' builds the stream, sends it, shows Status if set, then disposes the stream and the driver.
    ''' </summary>
    Private Sub PrintNefiskalni_TRING(ByVal tekst As String)

        Dim Status As String = ""
        Dim tmpStream As Stream = Nothing

        cTring = New classTringXML(FiskOutG, FiskInG)

        tmpStream = cTring.stampatinefiskalnidokument(tekst)

        cTring.PosaljiServeru(tmpStream, Status)

        If Not String.IsNullOrEmpty(Status) Then ErrorMessage(String.Format("Došlo je do greške prilikom štampanja nefiskalnog teksta.{0}{1}", vbCrLf, Status))

        If tmpStream IsNot Nothing Then tmpStream.Dispose()
        cTring.Dispose()

    End Sub

    Private Sub PrintNefiskalni_PELDETIX(ByVal tekst As String)

        cPELDETIX = New classPeldetixXML(FiskOutG)

        cPELDETIX.NefiskalniTekst(tekst)

        cPELDETIX.Dispose()

    End Sub

    ''' <summary>
    ''' The NSC, Config and ERP variants return error text through an out argument, which is shown
    ''' only after the driver is disposed.
    ''' </summary>
    Private Sub PrintNefiskalni_NSC(ByVal tekst As String)

        Dim Res As String = ""

        cNSC = New classNSCtxt()

        cNSC.NefiskalniTekst(FiskOutG, tekst, Res)

        cNSC.Dispose()

        If Res <> "" Then
            ErrorMessage(Res)
        End If

    End Sub

    Private Sub PrintNefiskalni_Config(ByVal tekst As String)

        Dim Res As String = ""

        cCONFIG = New classConfig

        cCONFIG.NefiskalniTekst(FiskOutG, tekst, Res)

        cCONFIG.Dispose()

        If Res <> "" Then
            ErrorMessage(Res)
        End If

    End Sub

    ''' <summary>
    ''' The ERP call passes True as an extra fourth argument compared with the NSC and Config calls.
    ''' </summary>
    Private Sub PrintNefiskalni_ERP(ByVal tekst As String)

        Dim res As String = String.Empty

        cERP = New classERPTXT()
        cERP.NefiskalniTekst(FiskOutG, tekst, res, True)

        cERP.Dispose()

        If res <> "" Then
            ErrorMessage(res)
        End If

    End Sub

    ''' <summary>
    ''' The HCP and PELDETIX variants return no error text to check.
    ''' </summary>
    Private Sub PrintNefiskalni_HCP(ByVal tekst As String)

        cHCP = New classHCPxml(FiskOutG)
        cHCP.NefiskalniTekst(tekst)
        cHCP.Dispose()

    End Sub

    ''' <summary>
    ''' The DOS X report reuses DnevniIzvjestaj_DOS, passing True.
    ''' </summary>
    Private Sub PresjekStanja_DOS()
        DnevniIzvjestaj_DOS(True)
    End Sub
    ''' <summary>
    ''' Same create, send and dispose sequence as UnosNovca_TRING, built with the X-report stream.
    ''' </summary>
    Private Sub PresjekStanja_TRING()

        Dim strMSG As String = "", tmpStream As Stream = Nothing

        cTring = New classTringXML(gDTFikalni.Rows(0).Item("outfolder"), gDTFikalni.Rows(0).Item("infolder"))

        tmpStream = cTring.stampatipresjekstanja()

        cTring.PosaljiServeru(tmpStream, strMSG)

        If Not String.IsNullOrEmpty(strMSG) Then ErrorMessage("Došlo je do greške prilikom štampanja presjeka stanja (X)." & vbCrLf & strMSG)

        If tmpStream IsNot Nothing Then tmpStream.Dispose()
        cTring.Dispose()

    End Sub
    Private Sub PresjekStanja_ERP()

        Dim strErr As String = String.Empty

        cERP = New classERPTXT

        cERP.PresjekStanja(gDTFikalni.Rows(0).Item("outfolder"), strErr)

        cERP.Dispose()

        If strErr <> "" Then ErrorMessage(strErr)

    End Sub
    ''' <summary>
    ''' Sends command "80" through SlanjeKomande_Metalink; Msg_r is passed but not checked
    ''' afterwards.
    ''' </summary>
    Private Sub PresjekStanja_FISLINK()
        Dim Komanda As String
        Dim Msg As String
        Dim Msg_r As String

        Komanda = "80"
        Msg = ""
        Msg_r = String.Empty

        Call SlanjeKomande_Metalink(Komanda, Msg, Msg_r)

    End Sub
    ''' <summary>
    ''' Sends a two-part request: the E-prefixed text command first and the X command as the second
    ''' argument. Msg is not inspected after the call.
    ''' </summary>
    Private Sub PresjekStanja_FLINK()

        Dim Komanda As String
        Dim Komanda_r As String
        Dim Msg As String

        Komanda = "E,1,______,_,__;PRESJEK STANJA;F-Link Primjer doo.;"
        Komanda_r = "X,1,______,_,__;"

        Msg = String.Empty
        Call SlanjeKomande_FLink(Komanda, Komanda_r, Msg)

    End Sub
    ''' <summary>
    ''' As with cash operations, the request is given through the constructor, here "X" with no
    ''' amount.
    ''' </summary>
    Private Sub PresjekStanja_HCP()

        cHCP = New classHCPxml("X", Nothing, gDTFikalni.Rows(0).Item("outfolder"))

        cHCP.Dispose()

    End Sub
    ''' <summary>
    ''' Issues this report through the driver's Dnevni method, then disposes the driver.
    ''' </summary>
    Private Sub PresjekStanja_PELDETIX()

        cPELDETIX = New classPeldetixXML(gDTFikalni.Rows(0).Item("outfolder"))

        cPELDETIX.Dnevni()

        cPELDETIX.Dispose()


    End Sub
    ''' <summary>
    ''' Dnevni_ili_PresjekStanja is called with mode 2; PresjekStanja_Config below uses the same
    ''' call and value.
    ''' </summary>
    Private Sub PresjekStanja_NSC()

        Dim Greska As String = String.Empty

        cNSC = New classNSCtxt

        cNSC.Dnevni_ili_PresjekStanja(gDTFikalni.Rows(0).Item("outfolder"), 2, Greska)

        cNSC.Dispose()

        If Greska <> "" Then
            ErrorMessage(Greska)
        End If

    End Sub
    Private Sub PresjekStanja_Config()

        Dim Greska As String = String.Empty

        cCONFIG = New classConfig

        cCONFIG.Dnevni_ili_PresjekStanja(gDTFikalni.Rows(0).Item("outfolder"), 2, Greska)

        cCONFIG.Dispose()

        If Greska <> "" Then
            ErrorMessage(Greska)
        End If

    End Sub


#End Region
End Class
