' Fills a statistical report workbook with firm data and report figures from the SolreRel service,
' then saves it. The caller sets the Friend fields before the form is used. Browse first loads a
' workbook into ExcelKontrola. myPosiljalac then picks one of four fill routines, which writes
' into that workbook's active worksheet. Each routine opens its own service client, reads row 0 of
' the first returned table and writes to fixed cell addresses; RAD1G splits numbers into one
' character per cell through VratiSlovo. Snimi saves in the format myFormat names and closes the
' form.
Imports LineWin
Imports DevExpress.Spreadsheet
Imports LineWin.SolreRel


''' <summary>
''' The Friend fields below are read when Browse or Snimi runs, so they must be set before the user
''' presses Browse or Save.
''' </summary>
Public Class ImportExportExcelForm
    ''' <summary>
    ''' Selects the fill routine in Browse: "RAD1", "RAD1-2", "RAD1-3" or "RAD1G". Any other value
    ''' leaves the loaded workbook untouched. Snimi only sets a default file name when this equals
    ''' "RAD1".
    ''' </summary>
    Friend myPosiljalac As String = ""
    ''' <summary>
    ''' Passed as the record argument to the RAD1, RAD1-2 and RAD1-3 service calls; the RAD1G
    ''' routine does not read it.
    ''' </summary>
    Friend myID As Integer = 0
    ''' <summary>
    ''' Written to F7 and used in the RAD1 file name after 800 is subtracted, so a value of 812
    ''' appears as 12.
    ''' </summary>
    Friend myMjesec As Integer = 0
    ''' <summary>
    ''' Sent to the RAD1G service call. The RAD1G texts show this year in some places and this year
    ''' plus one in others.
    ''' </summary>
    Friend myGodina As Integer = 0
    Friend myDio As Integer = 0
    ''' <summary>
    ''' Snimi compares this in lower case, so "XLSX" also matches. Values other than xlsx, xls and
    ''' csv leave the control's save format as it was.
    ''' </summary>
    Friend myFormat As String = "xlsx"
    ''' <summary>
    ''' Only the first character becomes the CSV separator, because Snimi converts this string with
    ''' CChar.
    ''' </summary>
    Friend myFormatCSVDelimiter As String = ";"
    ''' <summary>
    ''' UTF-8 holds letters such as Š or Č, which appear in the texts this form writes, so CSV
    ''' output keeps them unless the caller sets another encoding.
    ''' </summary>
    Friend myFormatCSVEncoding As System.Text.Encoding = System.Text.Encoding.UTF8


    Private Sub ImportExportExcelForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Captions are set on Load, so they are in place before any button can be pressed.
        Resursi()
    End Sub
    Private Sub Resursi()
        btnSnimi.Text = LR(162, 0)  'SNIMI
        btnIzlaz.Text = LR(15, 0)  'IZLAZ
        lbldatoteka.Text = LR(2078, -1) 'DATOTEKA


    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Browse()
    End Sub


    Private Sub Browse()
        ' LoadDocument with no arguments lets the user pick the file. The fill routine then writes
        ' its fixed cell addresses into whatever sheet is active after loading.
        ExcelKontrola.LoadDocument()
        ' Matching is exact and case-sensitive. With no Case Else, an unknown sender does nothing
        ' beyond the load.
        Select Case myPosiljalac
            Case "RAD1"
                RAD1_Excel_Ucitaj()
            Case "RAD1-2"
                RAD1_2_Excel_Ucitaj()
            Case "RAD1-3"
                RAD1_3_Excel_Ucitaj()
            Case "RAD1G"
                RAD1G_Excel_Ucitaj()
        End Select

    End Sub

    ''' <summary>
    ''' Fetches the yearly RAD1G data for myGodina and writes a header, four tables and a signature
    ''' block. Unlike the other routines, a non-empty service error message stops it before any cell
    ''' is written.
    ''' </summary>
    Private Sub RAD1G_Excel_Ucitaj()

        Dim dt_dane As New DataTable
        Dim myerrormessage As String = ""


        ' Each call gets a new client. Close runs on success and Abort on failure, so a faulted
        ' channel is torn down without raising a second exception.
        Dim cp As New SolreRelClient()
        cp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cp.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is replaced before the first call, so the call goes to the address
        ' Get_BL_Service_URI returns for "SolreRel".
        cp.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))


        Try
            ' Only the first table of the returned DataSet is kept, and only its first row is read
            ' below.
            dt_dane = cp.RAD1G_Izvjestaj(gFirmaGUID, myGodina, gLanguage, True, myerrormessage).Tables(0)

            cp.Close()

            ' The message is checked after Close, so the channel is released even when the service
            ' reports an error.
            If Not myerrormessage = "" Then
                GlobalServiceMessage("RAD1GExcel", myerrormessage)
                Exit Sub
            End If
        Catch w As System.Net.WebException

            ' Both handlers abort and exit, so no cell is written after a failed call.
            cp.Abort()
            GlobalWebServiceMessage()
            Exit Sub

        Catch ex As Exception
            cp.Abort()
            GlobalServiceMessage("RAD1GExcel", ex.ToString)
            Exit Sub

        End Try

        Dim pozicija, pozicija_str As Integer
        Dim tek As Worksheet

        ' An empty or missing result leaves the workbook exactly as it was loaded, with no message
        ' shown.
        If dt_dane Is Nothing OrElse dt_dane.Rows.Count = 0 Then
            Exit Sub
        Else

            pozicija = 0
            pozicija_str = 0

            tek = ExcelKontrola.ActiveWorksheet

            ' PERIOD, OBRJED, KANTON, OPCINA and ADRESA come from the service row, while the name,
            ' phone and JIB come from GetFirma.
            tek.Cells("A10").Value = dt_dane.Rows(0).Item("PERIOD").ToString
            tek.Cells("V14").Value = GetFirma.FirmaIme

            tek.Cells("V16").Value = dt_dane.Rows(0).Item("OBRJED").ToString

            ' JIB is spread one character per cell across the 13 cells AA to AM. A shorter JIB
            ' throws at the first missing index, and the empty Catch keeps the cells already
            ' written, so a 10-character value fills only AA to AJ.
            Try

                tek.Cells("AA19").Value = GetFirma.JIB.Substring(0, 1)
                tek.Cells("AB19").Value = GetFirma.JIB.Substring(1, 1)
                tek.Cells("AC19").Value = GetFirma.JIB.Substring(2, 1)
                tek.Cells("AD19").Value = GetFirma.JIB.Substring(3, 1)
                tek.Cells("AE19").Value = GetFirma.JIB.Substring(4, 1)
                tek.Cells("AF19").Value = GetFirma.JIB.Substring(5, 1)
                tek.Cells("AG19").Value = GetFirma.JIB.Substring(6, 1)
                tek.Cells("AH19").Value = GetFirma.JIB.Substring(7, 1)
                tek.Cells("AI19").Value = GetFirma.JIB.Substring(8, 1)
                tek.Cells("AJ19").Value = GetFirma.JIB.Substring(9, 1)
                tek.Cells("AK19").Value = GetFirma.JIB.Substring(10, 1)
                tek.Cells("AL19").Value = GetFirma.JIB.Substring(11, 1)
                tek.Cells("AM19").Value = GetFirma.JIB.Substring(12, 1)
            Catch

            End Try

            ' The same characters are written again to row 21, and the same stopping rule applies
            ' there.
            Try

                tek.Cells("AA21").Value = GetFirma.JIB.Substring(0, 1)
                tek.Cells("AB21").Value = GetFirma.JIB.Substring(1, 1)
                tek.Cells("AC21").Value = GetFirma.JIB.Substring(2, 1)
                tek.Cells("AD21").Value = GetFirma.JIB.Substring(3, 1)
                tek.Cells("AE21").Value = GetFirma.JIB.Substring(4, 1)
                tek.Cells("AF21").Value = GetFirma.JIB.Substring(5, 1)
                tek.Cells("AG21").Value = GetFirma.JIB.Substring(6, 1)
                tek.Cells("AH21").Value = GetFirma.JIB.Substring(7, 1)
                tek.Cells("AI21").Value = GetFirma.JIB.Substring(8, 1)
                tek.Cells("AJ21").Value = GetFirma.JIB.Substring(9, 1)
                tek.Cells("AK21").Value = GetFirma.JIB.Substring(10, 1)
                tek.Cells("AL21").Value = GetFirma.JIB.Substring(11, 1)
                tek.Cells("AM21").Value = GetFirma.JIB.Substring(12, 1)
            Catch

            End Try


            tek.Cells("C23").Value = dt_dane.Rows(0).Item("KANTON").ToString

            tek.Cells("T23").Value = dt_dane.Rows(0).Item("OPCINA").ToString

            tek.Cells("I25").Value = dt_dane.Rows(0).Item("ADRESA").ToString

            tek.Cells("V25").Value = GetFirma.Tel

            ' Index 2 of Statistika is skipped, so characters 0, 1, 3 and 4 land in AJ to AM.
            Try

                tek.Cells("AJ27").Value = GetFirma.Statistika.Substring(0, 1)
                tek.Cells("AK27").Value = GetFirma.Statistika.Substring(1, 1)
                tek.Cells("AL27").Value = GetFirma.Statistika.Substring(3, 1)
                tek.Cells("AM27").Value = GetFirma.Statistika.Substring(4, 1)
            Catch

            End Try

            Dim moj_string As String

            ' myGodina + 1 is computed before concatenation because + binds tighter than &, so the
            ' text shows the following year rather than the two numbers side by side.
            tek.Cells("A32").Value = "Rok za dostavljanje ovog izvještaja je 31.05." & myGodina + 1 & ". godine"

            'Tabela 1

            tek.Cells("A34").Value = "1. ZAPOSLENI PREMA VRSTI RADNOG ODNOSA, stanje 31.03." & myGodina + 1 & "."


            ' Table 1 reads F21 to F24 and F21Z to F24Z into sheet rows 36 to 39. Both counters
            ' are incremented at the top of the loop, which is why they start one below the first
            ' value used.
            pozicija = 20
            pozicija_str = 35

            For i = 0 To 3

                pozicija += 1
                pozicija_str += 1

                ' Each row is in its own Try. A missing column, or a value that is Nothing or
                ' DBNull, abandons the rest of that row while the loop continues with the next
                ' one.
                Try
                    moj_string = dt_dane.Rows(0).Item("F" & pozicija)

                    ' Digits are right-aligned, with index 0 as the last character. For "125", AF
                    ' gets 5, AE gets 2, AD gets 1, and Z to AC get empty strings. A value longer
                    ' than seven characters loses its leftmost characters.
                    tek.Cells("Z" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("AA" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("AB" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("AC" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("AD" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("AE" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("AF" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                    ' The Z-suffixed column fills the right-hand block AG to AM in the same way.
                    moj_string = dt_dane.Rows(0).Item("F" & pozicija & "Z")

                    tek.Cells("AG" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("AH" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("AI" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("AJ" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("AK" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("AL" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("AM" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                Catch

                End Try
            Next

            tek.Cells("A41").Value = "2. ZAPOSLENI PREMA VRSTI RADNOG VREMENA, stanje 31.03." & myGodina + 1 & "."

            ' Table 2 follows the same pattern: F31 to F34, with their Z columns, go into rows 43
            ' to 46.
            pozicija = 30
            pozicija_str = 42
            For i = 0 To 3

                pozicija += 1
                pozicija_str += 1

                Try
                    moj_string = dt_dane.Rows(0).Item("F" & pozicija)

                    tek.Cells("Z" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("AA" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("AB" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("AC" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("AD" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("AE" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("AF" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                    moj_string = dt_dane.Rows(0).Item("F" & pozicija & "Z")

                    tek.Cells("AG" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("AH" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("AI" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("AJ" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("AK" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("AL" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("AM" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                Catch

                End Try
            Next

            tek.Cells("A58").Value = "3. BROJ ZAPOSLENIH PREMA VISINI NETO ISPLATA ZA MART " & myGodina + 1 & "."

            ' Table 3 runs 16 times. F61 to F69 go into rows 59 to 67, then the jump below moves
            ' on to F610 through F616 for rows 68 to 74. Only six digits fit, in columns J to O.
            pozicija = 60
            pozicija_str = 58
            For i = 0 To 15

                pozicija += 1
                pozicija_str += 1

                Try
                    moj_string = dt_dane.Rows(0).Item("F" & pozicija)

                    tek.Cells("J" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("K" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("L" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("M" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("N" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("O" & pozicija_str).Value = VratiSlovo(moj_string, 0)


                Catch

                End Try

                ' This runs after the Try, so F69 has already been read. The next increment gives
                ' 610, and the series continues with that suffix instead of reaching F70.
                If pozicija = 69 Then pozicija = 609

            Next


            tek.Cells("A77").Value = "PREMA STEPENU STRUČNE SPREME ZA OBAVLJANJE ODREĐENIH POSLOVA - RADNIH ZADATAKA ZA " & myGodina + 1 & "."

            ' Table 4 runs 11 times. F71 to F79 go into rows 84 to 92, then F710 and F711 into
            ' rows 93 and 94, each with parts A to D. Parts A, B and D take up to eight digits; C
            ' takes seven.
            pozicija = 70
            pozicija_str = 83
            For i = 0 To 10

                pozicija += 1
                pozicija_str += 1

                Try
                    moj_string = dt_dane.Rows(0).Item("F" & pozicija & "A")

                    tek.Cells("I" & pozicija_str).Value = VratiSlovo(moj_string, 7)
                    tek.Cells("J" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("K" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("L" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("M" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("N" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("O" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("P" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                    moj_string = dt_dane.Rows(0).Item("F" & pozicija & "B")

                    tek.Cells("Q" & pozicija_str).Value = VratiSlovo(moj_string, 7)
                    tek.Cells("R" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("S" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("T" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("U" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("V" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("W" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("X" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                    moj_string = dt_dane.Rows(0).Item("F" & pozicija & "C")

                    tek.Cells("Y" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("Z" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("AA" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("AB" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("AC" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("AD" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("AE" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                    moj_string = dt_dane.Rows(0).Item("F" & pozicija & "D")

                    tek.Cells("AF" & pozicija_str).Value = VratiSlovo(moj_string, 7)
                    tek.Cells("AG" & pozicija_str).Value = VratiSlovo(moj_string, 6)
                    tek.Cells("AH" & pozicija_str).Value = VratiSlovo(moj_string, 5)
                    tek.Cells("AI" & pozicija_str).Value = VratiSlovo(moj_string, 4)
                    tek.Cells("AJ" & pozicija_str).Value = VratiSlovo(moj_string, 3)
                    tek.Cells("AK" & pozicija_str).Value = VratiSlovo(moj_string, 2)
                    tek.Cells("AL" & pozicija_str).Value = VratiSlovo(moj_string, 1)
                    tek.Cells("AM" & pozicija_str).Value = VratiSlovo(moj_string, 0)

                Catch

                End Try

                ' This is the same jump as in table 3: after F79, the next column read is F710.
                If pozicija = 79 Then pozicija = 709

            Next


            tek.Cells("A77").Value = "U ovoj tabeli daju se podaci o isplaćenim neto i bruto plaćama za sve zaposlene koji su radili u " & myGodina & ".godini, bez obzira na vrstu radnog odnosa i vrstu radnog vremena. Podaci o neto i bruto plaćama kao i podaci o zaposlenima iskazuju se prema polu (u redovima 2 i 3) i prema stepenima stručne spreme (u redovima od 4 do 11) predviđene za obavljanje određenih poslova, odnosno radnih zadataka. "
            tek.Cells("A77").Value = "Podaci u tabeli 4 odnose se na cijelu " & myGodina & ". godinu."

            ' The signature block is filled from the current user and the firm data, not from the
            ' service row.
            tek.Cells("D107").Value = GetUser.Ime & " " & GetUser.Prezime

            tek.Cells("I110").Value = GetFirma.Tel

            tek.Cells("I112").Value = GetFirma.Email

            ' The date is written as text in the current culture's short date format.
            tek.Cells("I114").Value = FormatDateTime(Now, DateFormat.ShortDate)

            tek.Cells("AF107").Value = GetFirma.Direktor

        End If

    End Sub

    ''' <summary>
    ''' Returns the character at position length, counted from the right with 0 as the last
    ''' character, or "" when value has no such position. For "4071", length 0 gives "1", length 3
    ''' gives "4" and length 4 gives "". A Nothing value throws on Length, and the callers' Try
    ''' blocks absorb that.
    ''' </summary>
    Private Function VratiSlovo(value As String, length As Integer) As String

        'Vadimo znak po znak, 1., 2. 3. ...
        If value.Length <= length Then
            Return ""
        Else
            Dim znakovi As Char() = value.ToCharArray()
            ' Reversing lets the right-to-left position serve directly as an array index.
            Array.Reverse(znakovi)  'Okrenuti musimo ih.

            Return znakovi(length).ToString

        End If

    End Function
    ''' <summary>
    ''' Fills the RAD1 form for record myID. Header cells come from GetFirma and the city and canton
    ''' caches, and figures come from single cells of the service row.
    ''' </summary>
    Private Sub RAD1_Excel_Ucitaj()

        Dim dt_dane As New DataTable
        Dim cp As New SolreRelClient()
        Dim errormessage As String = ""

        cp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cp.ClientCredentials.UserName.Password = gAutoLoginPassword
        cp.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))


        Try
            ' The third argument is the constant 1 in each of the three RAD1 routines.
            dt_dane = cp.RAD1_Izvjestaj(gFirmaGUID, myID, 1, errormessage).Tables(0)

            cp.Close()

            If Not errormessage = "" Then
                ' Filling continues after the message is shown. An empty result is caught by the
                ' check below, but a partial one is still written.
                MyNotePad(errormessage)
            End If
        Catch w As System.Net.WebException

            cp.Abort()
            GlobalWebServiceMessage()
            Exit Sub

        Catch ex As Exception
            cp.Abort()
            GlobalServiceMessage("ImportExportExcelForm", ex.ToString)
            Exit Sub

        End Try


        If dt_dane Is Nothing OrElse dt_dane.Rows.Count = 0 Then
            Exit Sub
        Else
            Dim tek As Worksheet = ExcelKontrola.ActiveWorksheet

            tek.Cells("F7").Value = (myMjesec - 800).ToString
            tek.Cells("E11").Value = GetFirma.FirmaIme
            Try
                tek.Cells("J14").Value = GetFirma.JIB.Substring(0, 1)
                tek.Cells("K14").Value = GetFirma.JIB.Substring(1, 1)
                tek.Cells("L14").Value = GetFirma.JIB.Substring(2, 1)
                tek.Cells("M14").Value = GetFirma.JIB.Substring(3, 1)
                tek.Cells("N14").Value = GetFirma.JIB.Substring(4, 1)
                tek.Cells("O14").Value = GetFirma.JIB.Substring(5, 1)
                tek.Cells("P14").Value = GetFirma.JIB.Substring(6, 1)
                tek.Cells("Q14").Value = GetFirma.JIB.Substring(7, 1)
                tek.Cells("R14").Value = GetFirma.JIB.Substring(8, 1)
                tek.Cells("S14").Value = GetFirma.JIB.Substring(9, 1)
                tek.Cells("T14").Value = GetFirma.JIB.Substring(10, 1)
                tek.Cells("U14").Value = GetFirma.JIB.Substring(11, 1)
                tek.Cells("V14").Value = GetFirma.JIB.Substring(12, 1)
            Catch

            End Try

            ' Finds the firm's city by GradID, takes its KANTON_ID, finds that canton and writes
            ' K_KANTON. Rows.Find needs a primary key on both cached tables. If either lookup
            ' finds no row, the chained Item call throws, and with no Try here the exception
            ' leaves the method.
            tek.Cells("C18").Value = CStr(classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(CInt(classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(GetFirma.GradID).Item("KANTON_ID"))).Item("K_KANTON"))

            tek.Cells("G18").Value = GetFirma.GradIme

            tek.Cells("C20").Value = GetFirma.Adresa    'Adresa
            tek.Cells("G20").Value = GetFirma.Tel    'Telefon

            ' Characters 0, 1, 3 and 4 of Statistika go here, one per cell. If the value is short, the
            ' Catch keeps whatever was written before the first missing index.
            Try
                tek.Cells("S22").Value = GetFirma.Statistika.Substring(0, 1)
                tek.Cells("T22").Value = GetFirma.Statistika.Substring(1, 1)
                tek.Cells("U22").Value = GetFirma.Statistika.Substring(3, 1)
                tek.Cells("V22").Value = GetFirma.Statistika.Substring(4, 1)
            Catch

            End Try

            tek.Cells("I33").Value = dt_dane.Rows(0).Item("F11").ToString
            tek.Cells("P33").Value = dt_dane.Rows(0).Item("F11Z").ToString

            tek.Cells("I34").Value = dt_dane.Rows(0).Item("F12").ToString
            tek.Cells("P34").Value = dt_dane.Rows(0).Item("F12Z").ToString

            tek.Cells("I35").Value = dt_dane.Rows(0).Item("F13").ToString
            tek.Cells("P35").Value = dt_dane.Rows(0).Item("F13Z").ToString

            tek.Cells("I37").Value = dt_dane.Rows(0).Item("F15").ToString
            tek.Cells("P37").Value = dt_dane.Rows(0).Item("F15Z").ToString

            tek.Cells("Q42").Value = "2"

            tek.Cells("I52").Value = dt_dane.Rows(0).Item("F31").ToString

            tek.Cells("I53").Value = dt_dane.Rows(0).Item("F32").ToString

            tek.Cells("I54").Value = dt_dane.Rows(0).Item("F33").ToString

            tek.Cells("I56").Value = dt_dane.Rows(0).Item("F35").ToString

            tek.Cells("I57").Value = dt_dane.Rows(0).Item("F36").ToString
            tek.Cells("I58").Value = dt_dane.Rows(0).Item("F361").ToString

            tek.Cells("I59").Value = dt_dane.Rows(0).Item("F362").ToString

            tek.Cells("I61").Value = dt_dane.Rows(0).Item("F363").ToString

            tek.Cells("I62").Value = dt_dane.Rows(0).Item("F364").ToString

            tek.Cells("I63").Value = dt_dane.Rows(0).Item("F365").ToString

            ' Rows 84 to 87 interleave sources: F41 to F47 (odd) go to G, F51 to F57 go to I, F52
            ' to F58 go to N, and F42 to F48 (even) go to S.
            tek.Cells("G84").Value = dt_dane.Rows(0).Item("F41").ToString

            tek.Cells("G85").Value = dt_dane.Rows(0).Item("F43").ToString

            tek.Cells("G86").Value = dt_dane.Rows(0).Item("F45").ToString

            tek.Cells("G87").Value = dt_dane.Rows(0).Item("F47").ToString

            tek.Cells("I84").Value = dt_dane.Rows(0).Item("F51").ToString

            tek.Cells("I85").Value = dt_dane.Rows(0).Item("F53").ToString

            tek.Cells("I86").Value = dt_dane.Rows(0).Item("F55").ToString

            tek.Cells("I87").Value = dt_dane.Rows(0).Item("F57").ToString

            tek.Cells("N84").Value = dt_dane.Rows(0).Item("F52").ToString

            tek.Cells("N85").Value = dt_dane.Rows(0).Item("F54").ToString

            tek.Cells("N86").Value = dt_dane.Rows(0).Item("F56").ToString

            tek.Cells("N87").Value = dt_dane.Rows(0).Item("F58").ToString

            tek.Cells("S84").Value = dt_dane.Rows(0).Item("F42").ToString

            tek.Cells("S85").Value = dt_dane.Rows(0).Item("F44").ToString

            tek.Cells("S86").Value = dt_dane.Rows(0).Item("F46").ToString

            tek.Cells("S87").Value = dt_dane.Rows(0).Item("F48").ToString

            tek.Cells("B95").Value = GetUser.Ime & " " & GetUser.Prezime

            tek.Cells("M95").Value = GetFirma.Direktor

            tek.Cells("C98").Value = GetFirma.Tel

            tek.Cells("C99").Value = GetFirma.Email

            ' Only the day and month are written, without leading zeros, so the 5th of March gives
            ' "5.3.".
            tek.Cells("C100").Value = DateAndTime.Day(Now).ToString & "." & Month(Now).ToString & "."

        End If
    End Sub

    Private Sub RAD1_2_Excel_Ucitaj()

        Dim dt_dane As New DataTable
        Dim cp As New SolreRelClient()
        Dim errormessage As String = ""

        cp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cp.ClientCredentials.UserName.Password = gAutoLoginPassword
        cp.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            dt_dane = cp.RAD1_2_Izvjestaj(gFirmaGUID, myID, 1, errormessage).Tables(0)

            cp.Close()

            ' As in RAD1, the message is only shown, and filling goes on with whatever table came
            ' back.
            If Not errormessage = "" Then
                MyNotePad(errormessage)
            End If
        Catch w As System.Net.WebException

            cp.Abort()
            GlobalWebServiceMessage()
            Exit Sub

        Catch ex As Exception
            cp.Abort()
            GlobalServiceMessage("ImportExportExcelForm", ex.ToString)
            Exit Sub

        End Try

        If dt_dane Is Nothing OrElse dt_dane.Rows.Count = 0 Then
            Exit Sub
        Else
            Dim tek As Worksheet = ExcelKontrola.ActiveWorksheet

            tek.Cells("F7").Value = (myMjesec - 800).ToString
            tek.Cells("E11").Value = GetFirma.FirmaIme
            Try
                tek.Cells("J14").Value = GetFirma.JIB.Substring(0, 1)
                tek.Cells("K14").Value = GetFirma.JIB.Substring(1, 1)
                tek.Cells("L14").Value = GetFirma.JIB.Substring(2, 1)
                tek.Cells("M14").Value = GetFirma.JIB.Substring(3, 1)
                tek.Cells("N14").Value = GetFirma.JIB.Substring(4, 1)
                tek.Cells("O14").Value = GetFirma.JIB.Substring(5, 1)
                tek.Cells("P14").Value = GetFirma.JIB.Substring(6, 1)
                tek.Cells("Q14").Value = GetFirma.JIB.Substring(7, 1)
                tek.Cells("R14").Value = GetFirma.JIB.Substring(8, 1)
                tek.Cells("S14").Value = GetFirma.JIB.Substring(9, 1)
                tek.Cells("T14").Value = GetFirma.JIB.Substring(10, 1)
                tek.Cells("U14").Value = GetFirma.JIB.Substring(11, 1)
                tek.Cells("V14").Value = GetFirma.JIB.Substring(12, 1)
            Catch

            End Try

            tek.Cells("C18").Value = CStr(classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(CInt(classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(GetFirma.GradID).Item("KANTON_ID"))).Item("K_KANTON"))

            tek.Cells("G18").Value = GetFirma.GradIme

            tek.Cells("C20").Value = GetFirma.Adresa    'Adresa
            tek.Cells("G20").Value = GetFirma.Tel    'Telefon

            Try
                tek.Cells("S22").Value = GetFirma.Statistika.Substring(0, 1)
                tek.Cells("T22").Value = GetFirma.Statistika.Substring(1, 1)
                tek.Cells("U22").Value = GetFirma.Statistika.Substring(3, 1)
                tek.Cells("V22").Value = GetFirma.Statistika.Substring(4, 1)
            Catch

            End Try


            tek.Cells("I31").Value = dt_dane.Rows(0).Item("F11").ToString
            tek.Cells("I32").Value = dt_dane.Rows(0).Item("F12").ToString
            tek.Cells("I33").Value = dt_dane.Rows(0).Item("F13").ToString
            tek.Cells("I34").Value = dt_dane.Rows(0).Item("F14").ToString

            tek.Cells("I35").Value = dt_dane.Rows(0).Item("F141").ToString

            tek.Cells("I54").Value = dt_dane.Rows(0).Item("F21A").ToString
            tek.Cells("P54").Value = dt_dane.Rows(0).Item("F21B").ToString

            tek.Cells("I55").Value = dt_dane.Rows(0).Item("F22A").ToString
            tek.Cells("P55").Value = dt_dane.Rows(0).Item("F22B").ToString

            tek.Cells("I56").Value = dt_dane.Rows(0).Item("F23A").ToString
            tek.Cells("P56").Value = dt_dane.Rows(0).Item("F23B").ToString

            tek.Cells("I57").Value = dt_dane.Rows(0).Item("F24A").ToString
            tek.Cells("P57").Value = dt_dane.Rows(0).Item("F24B").ToString


        End If

    End Sub

    ''' <summary>
    ''' Calls the same service method as RAD1-2 and writes the same cells. It also writes row 58,
    ''' which repeats the F24A and F24B values of row 57, and R66, which repeats F13.
    ''' </summary>
    Private Sub RAD1_3_Excel_Ucitaj()

        Dim dt_dane As New DataTable
        Dim cp As New SolreRelClient()
        Dim errormessage As String = ""


        cp.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cp.ClientCredentials.UserName.Password = gAutoLoginPassword
        cp.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            dt_dane = cp.RAD1_2_Izvjestaj(gFirmaGUID, myID, 1, errormessage).Tables(0)

            cp.Close()

            If Not errormessage = "" Then
                MyNotePad(errormessage)
            End If
        Catch w As System.Net.WebException

            cp.Abort()
            GlobalWebServiceMessage()
            Exit Sub

        Catch ex As Exception
            cp.Abort()
            GlobalServiceMessage("ImportExportExcelForm", ex.ToString)
            Exit Sub

        End Try

        If dt_dane Is Nothing OrElse dt_dane.Rows.Count = 0 Then
            Exit Sub
        Else
            Dim tek As Worksheet = ExcelKontrola.ActiveWorksheet

            tek.Cells("F7").Value = (myMjesec - 800).ToString
            tek.Cells("E11").Value = GetFirma.FirmaIme
            Try
                tek.Cells("J14").Value = GetFirma.JIB.Substring(0, 1)
                tek.Cells("K14").Value = GetFirma.JIB.Substring(1, 1)
                tek.Cells("L14").Value = GetFirma.JIB.Substring(2, 1)
                tek.Cells("M14").Value = GetFirma.JIB.Substring(3, 1)
                tek.Cells("N14").Value = GetFirma.JIB.Substring(4, 1)
                tek.Cells("O14").Value = GetFirma.JIB.Substring(5, 1)
                tek.Cells("P14").Value = GetFirma.JIB.Substring(6, 1)
                tek.Cells("Q14").Value = GetFirma.JIB.Substring(7, 1)
                tek.Cells("R14").Value = GetFirma.JIB.Substring(8, 1)
                tek.Cells("S14").Value = GetFirma.JIB.Substring(9, 1)
                tek.Cells("T14").Value = GetFirma.JIB.Substring(10, 1)
                tek.Cells("U14").Value = GetFirma.JIB.Substring(11, 1)
                tek.Cells("V14").Value = GetFirma.JIB.Substring(12, 1)
            Catch

            End Try

            tek.Cells("C18").Value = CStr(classDrzaveKantoniOpcine.cacheKantoni.Rows.Find(CInt(classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(GetFirma.GradID).Item("KANTON_ID"))).Item("K_KANTON"))

            tek.Cells("G18").Value = GetFirma.GradIme

            tek.Cells("C20").Value = GetFirma.Adresa    'Adresa
            tek.Cells("G20").Value = GetFirma.Tel    'Telefon

            Try
                tek.Cells("S22").Value = GetFirma.Statistika.Substring(0, 1)
                tek.Cells("T22").Value = GetFirma.Statistika.Substring(1, 1)
                tek.Cells("U22").Value = GetFirma.Statistika.Substring(3, 1)
                tek.Cells("V22").Value = GetFirma.Statistika.Substring(4, 1)
            Catch

            End Try


            tek.Cells("I31").Value = dt_dane.Rows(0).Item("F11").ToString
            tek.Cells("I32").Value = dt_dane.Rows(0).Item("F12").ToString
            tek.Cells("I33").Value = dt_dane.Rows(0).Item("F13").ToString
            tek.Cells("I34").Value = dt_dane.Rows(0).Item("F14").ToString

            tek.Cells("I35").Value = dt_dane.Rows(0).Item("F141").ToString


            tek.Cells("I54").Value = dt_dane.Rows(0).Item("F21A").ToString
            tek.Cells("P54").Value = dt_dane.Rows(0).Item("F21B").ToString

            tek.Cells("I55").Value = dt_dane.Rows(0).Item("F22A").ToString
            tek.Cells("P55").Value = dt_dane.Rows(0).Item("F22B").ToString

            tek.Cells("I56").Value = dt_dane.Rows(0).Item("F23A").ToString
            tek.Cells("P56").Value = dt_dane.Rows(0).Item("F23B").ToString

            tek.Cells("I57").Value = dt_dane.Rows(0).Item("F24A").ToString
            tek.Cells("P57").Value = dt_dane.Rows(0).Item("F24B").ToString

            tek.Cells("I58").Value = dt_dane.Rows(0).Item("F24A").ToString
            tek.Cells("P58").Value = dt_dane.Rows(0).Item("F24B").ToString


            tek.Cells("R66").Value = dt_dane.Rows(0).Item("F13").ToString


        End If
    End Sub


    ''' <summary>
    ''' Picks the save format from myFormat, and SaveDocumentAs with no arguments lets the user
    ''' choose the target file. The form then closes as soon as that call returns, since no result
    ''' is checked.
    ''' </summary>
    Private Sub Snimi()
        Select Case myFormat.ToLower()

            Case "xlsx"
                ExcelKontrola.Options.Save.DefaultFormat = DevExpress.Spreadsheet.DocumentFormat.Xlsx
                If myPosiljalac = "RAD1" Then
                    ' For RAD1 only, the suggested name is the JIB, a hyphen and myMjesec minus
                    ' 800, so 812 gives a name ending in "-12". Other senders keep the control's
                    ' current name.
                    ExcelKontrola.Document.Options.Save.CurrentFileName = GetFirma.JIB & "-" & (myMjesec - 800).ToString
                End If
            Case "xls"
                ExcelKontrola.Options.Save.DefaultFormat = DevExpress.Spreadsheet.DocumentFormat.Xls
            Case "csv"
                ' The separator and encoding are set on the document's CSV export options, so both
                ' apply when SaveDocumentAs writes CSV.
                With ExcelKontrola.Document
                    .Options.Export.Csv.ValueSeparator = CChar(myFormatCSVDelimiter)
                    .Options.Export.Csv.Encoding = myFormatCSVEncoding
                End With
                ExcelKontrola.Options.Save.DefaultFormat = DevExpress.Spreadsheet.DocumentFormat.Csv
        End Select
        ExcelKontrola.SaveDocumentAs()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Builds a file-name-style string. NullToPrazno runs first, then the text is trimmed, and each
    ''' space, slash, backslash, ampersand and hash becomes an underscore. For example, " A/B &amp;
    ''' C " becomes "A_B___C". Characters such as ":" or "?" pass through unchanged.
    ''' </summary>
    Private Function CistiNaziv(ByVal Ulaz As String) As String
        Dim Temp As String = NullToPrazno(Ulaz).Trim
        Temp = Temp.Replace(" ", "_")
        Temp = Temp.Replace("/", "_")
        Temp = Temp.Replace("\", "_")
        Temp = Temp.Replace("&", "_")
        Temp = Temp.Replace("#", "_")
        Return Temp
    End Function

End Class
