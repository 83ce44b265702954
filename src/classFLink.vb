''' <summary>
''' Writes a receipt as a semicolon-separated command file named Prodaja.INP. The file is first
''' built in the user's temp folder, then copied into the folder held in the outfolder column of row
''' 0 of the shared gDTFikalni table, and the temp copy is deleted. Line order is fixed: an optional
''' Q or V header or a K customer/reference line, then one S line per item row, then T payment
''' lines. PrintRacuna serves both the wholesale path and the VS = 2 path. PrintRacunaPOS always
''' prices from line values and writes no discount field. Both methods use the same temp file name
''' and delete it before writing, so two calls must not overlap.
''' </summary>
Public Class classFLink
    Implements IDisposable

    ''' <summary>
    ''' Returns False with strErr set when the temp file cannot be created, or, outside VS = 2, when
    ''' Partner gives a customer with an empty Naziv; in those cases nothing reaches outfolder.
    ''' Other exceptions are not caught, so after Finally closes the file they reach the caller and
    ''' the temp file stays behind.
    ''' </summary>
    Friend Function PrintRacuna(ByVal FazID As Integer, ByVal BF As String, ByVal RF As String, ByVal Partner As String, ByVal DTStavke As DataTable, ByVal dtNP As DataTable, ByVal VS As Short, ByVal BrojRacuna As String, ByVal Duplikat As Boolean, ByRef strErr As String) As Boolean
        Dim Uspjesno As Boolean = True
        Dim brItema As Integer
        Dim strPomocni As String = ""
        Dim row As DataRow
        Dim uplata As Decimal = 0
        ' uplata is used only as the amount of a TIP 3 payment row whose UPLATA is zero.
        uplata = PreracunUplateVirman(DTStavke)

        ' A stale Prodaja.INP from an earlier run is removed before the new one is written.
        Dim nazivFajla As String = System.IO.Path.GetTempPath & "Prodaja.INP"
        Dim streamWriter As IO.StreamWriter
        Dim fajlStream As IO.FileStream
        Dim iCijeli As Integer = 0
        Dim iDec As Integer = 0
        Dim strDec As String = ""
        Dim decBroj As Decimal = 0
        Dim strString As String = ""
        If IO.File.Exists(nazivFajla) = True Then IO.File.Delete(nazivFajla)
        Try
            ' FileShare.ReadWrite lets other processes open the file while it is still being
            ' written.
            fajlStream = New IO.FileStream(nazivFajla, IO.FileMode.Create,
                                    IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
            ' How non-ASCII letters in names and addresses are stored as bytes depends on
            ' Encoding.Default of the running platform.
            streamWriter = New IO.StreamWriter(
                            fajlStream, System.Text.Encoding.Default)
        Catch ex As Exception
            strErr = "Imate problem sa pisanjem u TEMP Folder na vašem računaru. Pitajte sistem administratora da vam omogući pisanje u TEMP folder na računaru." & vbCrLf & "Dalje štampanje računa iz programa nije moguće po odabranom sistemu."
            Uspjesno = False
            Return Uspjesno
        End Try

        Try
        ' With a non-empty RF the first line is a K line carrying RF, and the payment section
        ' later shrinks to a single T line with 0.
        If Not String.IsNullOrEmpty(RF) Then
            If VS = 2 Then
                strPomocni = "K,1,______,_,__;" & RF
            Else
                Dim kupac As New classPartneri(Partner)
                If kupac.Naziv <> "" Then
                    strPomocni = "K,1,______,_,__;" & RF
                    strPomocni = strPomocni & ";" & "1" & ";" & "0000" & ";"
                    ' Layout is K,1,______,_,__;RF;1;0000;JIB;name;;street;zip city, with name and
                    ' street each passed through YXFisk with 32 and then XYFisk.
                    strPomocni = strPomocni & kupac.JIB & ";" & XYFisk(YXFisk(kupac.Naziv, 32), False) & ";" & ";" & XYFisk(YXFisk(kupac.Ulica, 32), False) & ";" & NullToPrazno(kupac.Zip) & " " & XYFisk(NullToPrazno(kupac.GradIme), False)
                Else
                    Uspjesno = False
                    strErr = "Ne postoji kupac u veleprodaji !"
                    If Not streamWriter Is Nothing _
                        Then streamWriter.Close()
                    If Not fajlStream Is Nothing _
                        Then fajlStream.Close()
                    Return Uspjesno
                End If
                kupac.Dispose()

            End If

            'PISI KUPCA U STREAM
            streamWriter.WriteLine(strPomocni)
            streamWriter.Flush()

        ElseIf VS <> 2 Then

            'PROVJERI DA LI PIŠE TEXT U ZAGLAVLJU I PIŠI POSLIJE BROJ RACUNA
            If IsDBNull(gDTFikalni.Rows(0).Item("iosa")) Then
                strPomocni = "Q,1,______,_,__;1;" & OcistiNazivZaFiskalne2(BrojRacuna)
                'PISI BROJ RACUNA U ZAGLAVLJE
                streamWriter.WriteLine(strPomocni)
                streamWriter.Flush()

            ElseIf gDTFikalni.Rows(0).Item("iosa") <> "" Then
                If gDTFikalni.Rows(0).Item("iosa") = "D" Then
                    strPomocni = "V,1,______,_,__;+6Racun broj:" & OcistiNazivZaFiskalne2(BrojRacuna)
                    'PISI BROJ RACUNA U ZAGLAVLJE
                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()
                Else
                    strPomocni = "Q,1,______,_,__;1;" & OcistiNazivZaFiskalne2(BrojRacuna)
                    'PISI BROJ RACUNA U ZAGLAVLJE
                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()


                End If
            Else
                strPomocni = "Q,1,______,_,__;1;" & OcistiNazivZaFiskalne2(BrojRacuna)
                'PISI BROJ RACUNA U ZAGLAVLJE
                streamWriter.WriteLine(strPomocni)
                streamWriter.Flush()

            End If

            ' A customer line is still required after the header; RF is empty here, so the K line
            ' begins with an empty reference field, and a customer without a name aborts with
            ' False.
            Dim kupac As New classPartneri(Partner)
            If kupac.Naziv <> "" Then
                strPomocni = "K,1,______,_,__;" & RF
                strPomocni = strPomocni & ";" & "1" & ";" & "0000" & ";"
                ' Unlike the RF branch, the city name also passes through OcistiNazivZaFiskalne2
                ' before XYFisk.
                strPomocni = strPomocni & kupac.JIB & ";" & XYFisk(YXFisk(kupac.Naziv, 32), False) & ";" & ";" & XYFisk(YXFisk(kupac.Ulica, 32), False) & ";" & NullToPrazno(kupac.Zip) & " " & XYFisk(OcistiNazivZaFiskalne2(NullToPrazno(kupac.GradIme)), False)
                'PISI KUPCA U STREAM
                streamWriter.WriteLine(strPomocni)
                streamWriter.Flush()
            Else
                Uspjesno = False
                strErr = "Ne postoji kupac u veleprodaji !"
                If Not streamWriter Is Nothing _
                    Then streamWriter.Close()
                If Not fajlStream Is Nothing _
                    Then fajlStream.Close()
                Return Uspjesno
            End If
            kupac.Dispose()

        Else

            'PROVJERI DA LI PIŠE TEXT U ZAGLAVLJU I PIŠI POSLIJE BROJ RACUNA
            If Not IsDBNull(gDTFikalni.Rows(0).Item("iosa")) Then
                If gDTFikalni.Rows(0).Item("iosa") = "D" Then
                    strPomocni = "V,1,______,_,__;+6Racun broj:" & OcistiNazivZaFiskalne2(BrojRacuna)
                    'PISI BROJ RACUNA U ZAGLAVLJE
                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()

                ElseIf gDTFikalni.Rows(0).Item("iosa") = "N" Then

                Else
                    strPomocni = "Q,1,______,_,__;1;" & OcistiNazivZaFiskalne2(BrojRacuna)
                    'PISI BROJ RACUNA U ZAGLAVLJE
                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()

                End If

            Else
                strPomocni = "Q,1,______,_,__;1;" & OcistiNazivZaFiskalne2(BrojRacuna)
                'PISI BROJ RACUNA U ZAGLAVLJE
                streamWriter.WriteLine(strPomocni)
                streamWriter.Flush()

            End If

        End If


        ' One S line per item: name, unit price, quantity, the constants 1 and 1, tariff, 0, PLU
        ' code, and for VS <> 2 a discount field; all numbers are written as absolute values, so
        ' negative rows print positive.
        For brItema = 0 To DTStavke.Rows.Count - 1
            strPomocni = ""
            strString = ""
            decBroj = 0
            iCijeli = 0
            iDec = 0
            strPomocni = "S,1,______,_,__;"

            ' RMS_SIFRA and ART_NAZIV are joined by a space, then go through XYFisk and YXFisk
            ' with 30, the reverse nesting of the customer fields.
            strPomocni = strPomocni & YXFisk(XYFisk(DTStavke.Rows(brItema).Item("RMS_SIFRA") & " " & DTStavke.Rows(brItema).Item("ART_NAZIV"), False), 30)


            ' The price written is RMS_VPC outside VS = 2; for VS = 2 it is RMS_IZLAZMPV divided
            ' by RMS_IZLAZ, for example 25.50 / 3 = 8.50.
            If VS <> 2 Then
                decBroj = DTStavke.Rows(brItema).Item("RMS_VPC")
            Else
                decBroj = DTStavke.Rows(brItema).Item("RMS_MPC")
                decBroj = DTStavke.Rows(brItema).Item("RMS_IZLAZMPV") / DTStavke.Rows(brItema).Item("RMS_IZLAZ")
            End If
            decBroj = Math.Abs(decBroj)
            ' FormatNumber rounds to two decimals and returns a string, which is converted back to
            ' Decimal on assignment.
            decBroj = FormatNumber(decBroj, 2)
            ' iCijeli and iDec, as left by PripremiBroj with 100, are written as whole part and
            ' two-digit fraction: 12 and 5 become 12.05, and 12 with 0 becomes 12.00.
            PripremiBroj(decBroj, iCijeli, iDec, 100)
            strDec = "00"
            If iDec <> 0 Then
                strDec = iDec
                If strDec.Length < 2 Then
                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                End If
            End If

            strString = iCijeli & "." & strDec
            strPomocni = strPomocni & ";" & strString

            ' The quantity uses three decimals and the factor 1000, so 2.5 becomes 2 and 500,
            ' written as 2.500 before trimming.
            decBroj = DTStavke.Rows(brItema).Item("RMS_IZLAZ")
            decBroj = Math.Abs(decBroj)
            decBroj = FormatNumber(decBroj, 3)
            iCijeli = 0
            iDec = 0
            PripremiBroj(decBroj, iCijeli, iDec, 1000)
            strDec = "000"
            If iDec <> 0 Then
                strDec = iDec
                If strDec.Length < 3 Then
                    strDec = Strings.Left("000", 3 - strDec.Length) & strDec
                End If
            End If


            ' The fraction is cut, not rounded, by the number of whole digits: 1 keeps three
            ' (7.125), 2 or 3 keep two (12.345 gives 12.34), 4 keep one, 5 keep none and leave a
            ' trailing dot (12345.), and 6 or more keep three.
            Select Case iCijeli.ToString.Length
                Case Is = 1
                Case Is = 2
                    strDec = strDec.Substring(0, 2)
                Case Is = 3
                    strDec = strDec.Substring(0, 2)
                Case Is = 4
                    strDec = strDec.Substring(0, 1)
                Case Is = 5
                    strDec = ""
            End Select
            strString = iCijeli & "." & strDec
            strPomocni = strPomocni & ";" & strString

            ' After the tariff code from NamjestiTarifuNSC_Peldetix comes the constant 0, and the
            ' line then ends with the PLU code from ART_POS_PLUKASE.
            strPomocni = strPomocni & ";" & "1" & ";" & "1" & ";" & NamjestiTarifuNSC_Peldetix(DTStavke.Rows(brItema).Item("RMS_TARIFA")) & ";" & "0" & ";"

            strPomocni = strPomocni & NullToPrazno(DTStavke.Rows(brItema).Item("ART_POS_PLUKASE"))

            'IZNOS RABATA
            If VS <> 2 Then
                Dim Rabat As Decimal = 0
                ' Both steps give VPC × POPUSTPOS / 100 per unit, which is then multiplied by the
                ' absolute quantity: VPC 10.00 at 15 % with quantity 3 gives 10 × 0.85 = 8.50, 10
                ' − 8.50 = 1.50, and 1.50 × 3 = 4.50.
                Rabat = DTStavke.Rows(brItema).Item("RMS_VPC") * (1 - DTStavke.Rows(brItema).Item("RMS_POPUSTPOS") / 100)
                Rabat = DTStavke.Rows(brItema).Item("RMS_VPC") - Rabat
                Rabat = Rabat * Math.Abs(DTStavke.Rows(brItema).Item("RMS_IZLAZ"))

                Rabat = FormatNumber(Math.Abs(Rabat), 2)



                ' The amount follows an empty field as ;;4.50; an amount of 0.01 or less, exactly
                ' 0.01 included, is written as ;;0.
                If Math.Abs(Rabat) > 0.01 Then
                    iCijeli = 0
                    iDec = 0
                    PripremiBroj(Rabat, iCijeli, iDec, 100)
                    strDec = "00"
                    If iDec <> 0 Then
                        strDec = iDec
                        If strDec.Length < 2 Then
                            strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                        End If
                    End If
                    strString = iCijeli & "." & strDec
                    strPomocni = strPomocni & ";" & ";" & strString
                Else
                    strPomocni = strPomocni & ";" & ";" & "0"
                End If

            End If


            streamWriter.WriteLine(strPomocni)
            streamWriter.Flush()
        Next

        ' Without RF, each dtNP row gives one T line by TIP, and an empty dtNP gives no payment
        ' line. TIP 0 is a bare T line. TIP 1, 2 and 3 add the type, a two-decimal amount and four
        ' empty fields, for example T,1,______,_,__;1;50.00;;;;.
        If String.IsNullOrEmpty(RF) Then
            If dtNP.Rows.Count > 0 Then
                For Each row In dtNP.Rows
                    Select Case row.Item("TIP")
                        Case Is = 0
                            strPomocni = ""

                            strPomocni = "T,1,______,_,__;"
                        Case Is = 1
                            strPomocni = ""

                            strPomocni = "T,1,______,_,__;1"

                            decBroj = CDec(row.Item("UPLATA"))
                            decBroj = Math.Abs(decBroj)
                            decBroj = FormatNumber(decBroj, 2)
                            PripremiBroj(decBroj, iCijeli, iDec, 100)
                            strDec = "00"
                            If iDec <> 0 Then
                                strDec = iDec
                                If strDec.Length < 2 Then
                                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                                End If
                            End If
                            strString = iCijeli & "." & strDec
                            strPomocni = strPomocni & ";" & strString

                            strPomocni = strPomocni & ";" & ";" & ";" & ";"

                        Case Is = 2
                            strPomocni = ""
                            strPomocni = "T,1,______,_,__;2"

                            decBroj = CDec(row.Item("UPLATA"))
                            decBroj = Math.Abs(decBroj)
                            decBroj = FormatNumber(decBroj, 2)
                            PripremiBroj(decBroj, iCijeli, iDec, 100)
                            strDec = "00"
                            If iDec <> 0 Then
                                strDec = iDec
                                If strDec.Length < 2 Then
                                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                                End If
                            End If
                            strString = iCijeli & "." & strDec
                            strPomocni = strPomocni & ";" & strString

                            strPomocni = strPomocni & ";" & ";" & ";" & ";"

                        Case Is = 3
                            strPomocni = ""
                            strPomocni = "T,1,______,_,__;3"

                            decBroj = CDec(row.Item("UPLATA"))
                            ' A zero UPLATA on a TIP 3 row is replaced by the amount
                            ' PreracunUplateVirman computed from the items.
                            If decBroj = 0 Then decBroj = uplata
                            decBroj = Math.Abs(decBroj)
                            decBroj = FormatNumber(decBroj, 2)
                            PripremiBroj(decBroj, iCijeli, iDec, 100)
                            strDec = "00"
                            If iDec <> 0 Then
                                strDec = iDec
                                If strDec.Length < 2 Then
                                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                                End If
                            End If
                            strString = iCijeli & "." & strDec
                            strPomocni = strPomocni & ";" & strString

                            strPomocni = strPomocni & ";" & ";" & ";" & ";"

                    End Select

                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()
                Next
            End If

        Else
            ' With RF this single T line with 0 is the whole payment section, and dtNP is not
            ' read.
            strPomocni = "T,1,______,_,__;0"

            streamWriter.WriteLine(strPomocni)
            streamWriter.Flush()

        End If

        Finally
            ' Finally also runs on the early Return False paths, so the file is closed before
            ' control leaves.
            If Not streamWriter Is Nothing _
                Then streamWriter.Close()
            If Not fajlStream Is Nothing _
                Then fajlStream.Close()
        End Try

        If Not streamWriter Is Nothing _
            Then streamWriter.Close()
        If Not fajlStream Is Nothing _
            Then fajlStream.Close()
        'SPREMI FAJL
        Dim fajlZaStampu As String = gDTFikalni.Rows(0).Item("outfolder") & "Prodaja.INP"

        ' outfolder is joined to the file name with no separator, so it must end in one. Copy
        ' overwrites an existing Prodaja.INP there, and the temp file is deleted only once the
        ' copy has succeeded.
        IO.File.Copy(nazivFajla, fajlZaStampu, True)
        IO.File.Delete(nazivFajla)
        ' Still True here, because every failure above either returned False or threw.
        Return Uspjesno
    End Function

    ''' <summary>
    ''' Uses the same file layout as PrintRacuna. A non-empty BFzaStorno makes the first line a K
    ''' line with that value alone and the payments a single T line with 0. Otherwise the header
    ''' follows iosa as in the VS = 2 branch, and no customer line is written. As a Sub, its only
    ''' error report is strErr for the temp-folder failure; other exceptions reach the caller.
    ''' </summary>
    Friend Sub PrintRacunaPOS(ByVal Kupac As KupacPrimalacStrukturaPOS,
                              ByVal BFzaStorno As String, ByVal DTStavke As DataTable,
                              ByVal DTNP As DataTable, ByVal BrojRacuna As String, ByRef strErr As String)
        Dim brItema As Integer
        Dim strPomocni As String = ""
        Dim row As DataRow
        Dim uplata As Decimal = 0
        uplata = PreracunUplateVirman(DTStavke)
        Dim nazivFajla As String = System.IO.Path.GetTempPath & "Prodaja.INP"


        Dim streamWriter As IO.StreamWriter
        Dim fajlStream As IO.FileStream
        Dim iCijeli As Integer = 0
        Dim iDec As Integer = 0
        Dim strDec As String = ""
        Dim decBroj As Decimal = 0
        Dim strString As String = ""
        ' Prodaja.INP in the temp folder is also the file PrintRacuna writes, so any leftover from
        ' either method is removed here.
        If IO.File.Exists(nazivFajla) = True Then IO.File.Delete(nazivFajla)
        Try
            fajlStream = New IO.FileStream(nazivFajla, IO.FileMode.Create,
                                    IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
            streamWriter = New IO.StreamWriter(
                         fajlStream, System.Text.Encoding.Default)
        Catch ex As Exception
            strErr = "Imate problem sa pisanjem u TEMP Folder na vašem računaru. Pitajte sistem administratora da vam omogući pisanje u TEMP folder na računaru." & vbCrLf & "Dalje štampanje računa iz programa nije moguće po odabranom sistemu."
            ' strErr is then the only sign of failure, and nothing is copied to outfolder.
            Exit Sub
        End Try

        Try

        If Not String.IsNullOrEmpty(BFzaStorno) Then
            strPomocni = "K,1,______,_,__;" & BFzaStorno

            'PISI KUPCA U STREAM
            streamWriter.WriteLine(strPomocni)
            streamWriter.Flush()
        Else

            ' D writes a V header, N writes none, and DBNull or any other iosa value writes a Q
            ' header.
            If Not IsDBNull(gDTFikalni.Rows(0).Item("iosa")) Then
                If gDTFikalni.Rows(0).Item("iosa") = "D" Then
                    strPomocni = "V,1,______,_,__;+6Racun broj:" & OcistiNazivZaFiskalne2(BrojRacuna)
                    'PISI BROJ RACUNA U ZAGLAVLJE
                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()
                ElseIf gDTFikalni.Rows(0).Item("iosa") = "N" Then

                Else
                    strPomocni = "Q,1,______,_,__;1;" & OcistiNazivZaFiskalne2(BrojRacuna)
                    'PISI BROJ RACUNA U ZAGLAVLJE
                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()
                End If
            Else
                strPomocni = "Q,1,______,_,__;1;" & OcistiNazivZaFiskalne2(BrojRacuna)
                'PISI BROJ RACUNA U ZAGLAVLJE
                streamWriter.WriteLine(strPomocni)
                streamWriter.Flush()

            End If

        End If

        For brItema = 0 To DTStavke.Rows.Count - 1
            strPomocni = ""
            strString = ""
            decBroj = 0
            iCijeli = 0
            iDec = 0
            strPomocni = "S,1,______,_,__;"

            strPomocni = strPomocni & YXFisk(XYFisk(DTStavke.Rows(brItema).Item("RMS_SIFRA") & " " & DTStavke.Rows(brItema).Item("ART_NAZIV"), False), 30)

            decBroj = DTStavke.Rows(brItema).Item("RMS_MPC")
            ' The unit price always comes from line value over quantity, so line value 25.50 with
            ' quantity 3 prints 8.50.
            decBroj = DTStavke.Rows(brItema).Item("RMS_IZLAZMPV") / DTStavke.Rows(brItema).Item("RMS_IZLAZ")
            decBroj = Math.Abs(decBroj)
            decBroj = FormatNumber(decBroj, 2)
            PripremiBroj(decBroj, iCijeli, iDec, 100)
            strDec = "00"
            If iDec <> 0 Then
                strDec = iDec
                If strDec.Length < 2 Then
                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                End If
            End If
            strString = iCijeli & "." & strDec
            strPomocni = strPomocni & ";" & strString

            decBroj = DTStavke.Rows(brItema).Item("RMS_IZLAZ")
            decBroj = Math.Abs(decBroj)
            decBroj = FormatNumber(decBroj, 3)
            iCijeli = 0
            iDec = 0
            PripremiBroj(decBroj, iCijeli, iDec, 1000)
            strDec = "000"
            If iDec <> 0 Then
                strDec = iDec
                If strDec.Length < 3 Then
                    strDec = Strings.Left("000", 3 - strDec.Length) & strDec
                End If
            End If


            ' This trims the quantity fraction by whole-digit count in the same way as
            ' PrintRacuna, cutting without rounding.
            Select Case iCijeli.ToString.Length
                Case Is = 1
                Case Is = 2
                    strDec = strDec.Substring(0, 2)
                Case Is = 3
                    strDec = strDec.Substring(0, 2)
                Case Is = 4
                    strDec = strDec.Substring(0, 1)
                Case Is = 5
                    strDec = ""
            End Select
            strString = iCijeli & "." & strDec
            strPomocni = strPomocni & ";" & strString

            ' The fixed fields and tariff match PrintRacuna, but the line ends at the PLU code
            ' with no discount field after it.
            strPomocni = strPomocni & ";" & "1" & ";" & "1" & ";" & NamjestiTarifuNSC_Peldetix(DTStavke.Rows(brItema).Item("RMS_TARIFA")) & ";" & "0" & ";"
            'SIFRA IZ PO PLU BAZE
            strPomocni = strPomocni & NullToPrazno(DTStavke.Rows(brItema).Item("ART_POS_PLUKASE"))
            'PISI ARTIKL U STREAM
            streamWriter.WriteLine(strPomocni)
            streamWriter.Flush()
        Next

        ' TIP handling matches PrintRacuna: TIP 0 writes a bare T line, and a TIP 3 row with zero
        ' UPLATA falls back to uplata.
        If String.IsNullOrEmpty(BFzaStorno) Then
            If DTNP.Rows.Count > 0 Then
                For Each row In DTNP.Rows
                    Select Case row.Item("TIP")
                        Case Is = 0
                            strPomocni = ""
                            strPomocni = "T,1,______,_,__;"
                        Case Is = 1
                            strPomocni = ""
                            strPomocni = "T,1,______,_,__;1"

                            decBroj = CDec(row.Item("UPLATA"))
                            decBroj = Math.Abs(decBroj)
                            decBroj = FormatNumber(decBroj, 2)
                            PripremiBroj(decBroj, iCijeli, iDec, 100)
                            strDec = "00"
                            If iDec <> 0 Then
                                strDec = iDec
                                If strDec.Length < 2 Then
                                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                                End If
                            End If
                            strString = iCijeli & "." & strDec
                            strPomocni = strPomocni & ";" & strString

                            strPomocni = strPomocni & ";" & ";" & ";" & ";"

                        Case Is = 2
                            strPomocni = ""
                            strPomocni = "T,1,______,_,__;2"

                            decBroj = CDec(row.Item("UPLATA"))
                            decBroj = Math.Abs(decBroj)
                            decBroj = FormatNumber(decBroj, 2)
                            PripremiBroj(decBroj, iCijeli, iDec, 100)
                            strDec = "00"
                            If iDec <> 0 Then
                                strDec = iDec
                                If strDec.Length < 2 Then
                                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                                End If
                            End If
                            strString = iCijeli & "." & strDec
                            strPomocni = strPomocni & ";" & strString

                            strPomocni = strPomocni & ";" & ";" & ";" & ";"

                        Case Is = 3
                            strPomocni = ""
                            strPomocni = "T,1,______,_,__;3"

                            decBroj = CDec(row.Item("UPLATA"))
                            If decBroj = 0 Then decBroj = uplata
                            decBroj = Math.Abs(decBroj)
                            decBroj = FormatNumber(decBroj, 2)
                            PripremiBroj(decBroj, iCijeli, iDec, 100)
                            strDec = "00"
                            If iDec <> 0 Then
                                strDec = iDec
                                If strDec.Length < 2 Then
                                    strDec = Strings.Left("00", 2 - strDec.Length) & strDec
                                End If
                            End If
                            strString = iCijeli & "." & strDec
                            strPomocni = strPomocni & ";" & strString

                            strPomocni = strPomocni & ";" & ";" & ";" & ";"

                    End Select

                    streamWriter.WriteLine(strPomocni)
                    streamWriter.Flush()
                Next
            End If

        Else
            ' With a storno reference only this T line with 0 is written, and DTNP is not read.
            strPomocni = "T,1,______,_,__;0"

            streamWriter.WriteLine(strPomocni)
            streamWriter.Flush()

        End If

        Finally
            If Not streamWriter Is Nothing _
                Then streamWriter.Close()
            If Not fajlStream Is Nothing _
                Then fajlStream.Close()
        End Try

        If Not streamWriter Is Nothing _
            Then streamWriter.Close()
        If Not fajlStream Is Nothing _
            Then fajlStream.Close()
        'SPREMI FAJL


        Dim fajlZaStampu As String = gDTFikalni.Rows(0).Item("outfolder") & "Prodaja.INP"

        ' This is the same copy-then-delete into outfolder as in PrintRacuna, so the outfolder
        ' value must end with a path separator.
        IO.File.Copy(nazivFajla, fajlZaStampu, True)
        IO.File.Delete(nazivFajla)
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' disposedValue is the class's only field, so Dispose holds nothing to release and only
    ''' records that it ran.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' Set on every call, so repeated Dispose calls have no further effect.
        Me.disposedValue = True
    End Sub


    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
