' On load, fetches a two-table DataSet for the article code in zaSifru from the CloudRMServisi
' service and renders it into memoInfoArtikla as a fixed-width text table that compares the
' previous year with the current year month by month. Rows of the Prodaja table supply IZLAZ and
' rows of the Nabava table supply ULAZ. Both are matched by a KLJUC key of year*100+month against
' two 12-row templates pre-filled with zeros. Each printed line shows the month with ULAZ and
' IZLAZ for both years, and a SUM line of the column totals follows.
Imports System.ServiceModel

Public Class RMArtikalInfoProdajaNabavkaMjeseci
    ''' <summary>
    ''' Article code to report on. It is set before the form loads and is used both in the service
    ''' call and in the row filters.
    ''' </summary>
    Friend zaSifru As String

    Private Sub RMArtikalInfoProdajaNabavkaMjeseci_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub RMArtikalInfoProdajaNabavkaMjeseci_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        btnZatvori.Text = LR(244, 0) 'zatvori
        Text = LR(2395, -1)

        ' The client authenticates with the global auto-login user name and password and is
        ' pointed at the address returned by Get_BL_Service_URI for CloudRMServisi.
        Dim ima As New CloudRMServisi.CloudRMServisiClient
        Dim ds As New DataSet("ProdajaNabavka")
        ima.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ima.ClientCredentials.UserName.Password = gAutoLoginPassword
        ima.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            ' The service receives the firm GUID, the article code and the current time. On
            ' success the channel is closed normally.
            ds = ima.ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(gFirmaGUID, zaSifru, Now)
            ima.Close()

        Catch ex As Exception
            ' On any failure the error is logged under a name built from this method's name, and
            ' the channel is aborted, since a faulted WCF channel cannot be closed gracefully. ds
            ' then stays the empty DataSet created above, so the table count check skips the
            ' report and the memo stays empty.
            GlobalServiceMessage("ArtikalInfo_prodajaNabavka_" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString)
            ima.Abort()
        End Try


        memoInfoArtikla.Text = String.Empty

        Dim stbuilder As New System.Text.StringBuilder
        'Dorade grafickog izgleda prijema
        'Pregled artikla-prodajanabavka, u slucaju da u atributu
        'Robni krediti ima zadovoljenje uvjeta sortiranja po oznaka-broj + lpad(datum,'yyyymmdd') prikazuju se iste stavke dva puta u prodaji i nabavci. Na slici se dva puta vidi prodajnabavka+lpad(datum,'yyyymmdd')=101999925-20141210
        Dim Dva As DataView
        Dim tblDva As DataTable
        Dim Tri As DataView
        Dim tblTri As DataTable

        ' The report is built only when the service returned exactly two tables, read below by the
        ' names Prodaja and Nabava.
        If ds.Tables.Count = 2 Then
            ' Keeps only the rows for zaSifru, sorted by KLJUC. Single quotes in the code are
            ' doubled so it forms a valid filter literal.
            Dva = New DataView(ds.Tables("Prodaja"), "RMS_SIFRA='" & zaSifru.Replace("'", "''") & "'", "KLJUC", DataViewRowState.CurrentRows)
            tblDva = New DataTable("Prodaja")
            tblDva = Dva.ToTable
            ' KLJUC becomes the primary key so that Rows.Find can look up a month. The assignment
            ' throws if KLJUC values repeat within the filtered rows.
            tblDva.PrimaryKey = {tblDva.Columns("KLJUC")}
            Tri = New DataView(ds.Tables("Nabava"), "RMS_SIFRA='" & zaSifru.Replace("'", "''") & "'", "KLJUC", DataViewRowState.CurrentRows)
            tblTri = New DataTable("Nabava")
            tblTri = Tri.ToTable
            tblTri.PrimaryKey = {tblTri.Columns("KLJUC")}

            'ovo je za uvrtavanje '0' gdje ne bude
            Dim dtPredzadnja As New DataTable 'na ovaj datatable napunit smo posloz. za uvrte
            Dim dtPredzadnjaAZadnja As New DataTable 'datatable u koji se uvrstavaju vrijednosti svih mjeseci
            dtPredzadnja.Columns.Add("PERIOD", GetType(String))
            dtPredzadnja.Columns.Add("ULAZ", GetType(String))
            dtPredzadnja.Columns.Add("IZLAZ", GetType(String))
            dtPredzadnja.Columns.Add("KLJUC", GetType(Integer))
            ' Clone copies only the column layout, so both templates share one schema but hold
            ' separate rows.
            dtPredzadnjaAZadnja = dtPredzadnja.Clone

            Dim rRowic As DataRow
            'za drugu godinu 
            Dim vWhere As Short = Now.Year - 1

            ' Builds twelve rows for the previous year. KLJUC is year*100+month, so month 7 of
            ' year Y gets Y*100+7. The Integer literal widens the Short year, so the product never
            ' overflows Short. ULAZ and IZLAZ start as FormatNumber's zero string, so months
            ' missing from the service show 0.
            For i As Integer = 1 To 12
                rRowic = dtPredzadnja.NewRow
                rRowic.Item("PERIOD") = i.ToString.PadLeft(2, "0"c)
                rRowic.Item("ULAZ") = FormatNumber(0, 2)
                rRowic.Item("IZLAZ") = FormatNumber(0, 2)
                rRowic.Item("KLJUC") = vWhere * 100 + i
                dtPredzadnja.Rows.Add(rRowic)
            Next

            'za drugu godinu 
            vWhere = Now.Year
            For i As Integer = 1 To 12
                rRowic = dtPredzadnjaAZadnja.NewRow
                rRowic.Item("PERIOD") = i.ToString.PadLeft(2, "0"c)
                rRowic.Item("ULAZ") = FormatNumber(0, 2)
                rRowic.Item("IZLAZ") = FormatNumber(0, 2)
                rRowic.Item("KLJUC") = vWhere * 100 + i
                dtPredzadnjaAZadnja.Rows.Add(rRowic)
            Next

            ' Overwrites the zeros with IZLAZ from the Prodaja row and ULAZ from the Nabava row
            ' that share the same KLJUC. A month absent from either table keeps its zero.
            For i As Integer = 0 To dtPredzadnja.Rows.Count - 1
                rRowic = tblDva.Rows.Find(dtPredzadnja.Rows(i).Item("KLJUC"))
                If rRowic IsNot Nothing Then
                    dtPredzadnja.Rows(i).Item("IZLAZ") = rRowic.Item("IZLAZ")
                End If
                rRowic = tblTri.Rows.Find(dtPredzadnja.Rows(i).Item("KLJUC"))
                If rRowic IsNot Nothing Then
                    dtPredzadnja.Rows(i).Item("ULAZ") = rRowic.Item("ULAZ")
                End If
            Next
            dtPredzadnja.AcceptChanges()

            ' Performs the same merge for the current-year template.
            For i As Integer = 0 To dtPredzadnjaAZadnja.Rows.Count - 1
                rRowic = tblDva.Rows.Find(dtPredzadnjaAZadnja.Rows(i).Item("KLJUC"))
                If rRowic IsNot Nothing Then
                    dtPredzadnjaAZadnja.Rows(i).Item("IZLAZ") = rRowic.Item("IZLAZ")
                End If
                rRowic = tblTri.Rows.Find(dtPredzadnjaAZadnja.Rows(i).Item("KLJUC"))
                If rRowic IsNot Nothing Then
                    dtPredzadnjaAZadnja.Rows(i).Item("ULAZ") = rRowic.Item("ULAZ")
                End If
            Next
            dtPredzadnjaAZadnja.AcceptChanges()
            'ovo je za uvrtavanje '0' gdje ne bude

            stbuilder.AppendLine("-------------------------------------------------------------")
            ' The header places the previous year over the left pair of columns and the current
            ' year over the right pair.
            stbuilder.AppendLine("                " & CStr(Now.Year - 1) & "                            " & CStr(Now.Year))

            Dim sumaIznosNabGraf As Decimal = 0
            Dim sumaKoNabGraf As Decimal = 0

            Dim sumaIznosNabGrafTekuci As Decimal = 0
            Dim sumaKoNabGrafTekuci As Decimal = 0

            For i As Integer = 0 To dtPredzadnja.Rows.Count - 1
                ' The string cells are converted implicitly to Decimal using the current culture,
                ' which also parses the zero strings placed earlier.
                Dim IznosNabGraf As Decimal = dtPredzadnja.Rows(i).Item("ULAZ")
                Dim KoNabGraf As Decimal = dtPredzadnja.Rows(i).Item("IZLAZ")

                Dim IznosNabGrafTekuci As Decimal
                Dim KoNabGrafTekuci As Decimal

                ' Finds the current-year row with the same two-digit PERIOD. Both templates list
                ' months 01 to 12 in the same order, so the match is found at j = i.
                For j As Integer = 0 To dtPredzadnjaAZadnja.Rows.Count - 1

                    If dtPredzadnjaAZadnja.Rows(j).Item("PERIOD") = dtPredzadnja.Rows(i).Item("PERIOD") Then
                        IznosNabGrafTekuci = dtPredzadnjaAZadnja.Rows(j).Item("ULAZ")
                        KoNabGrafTekuci = dtPredzadnjaAZadnja.Rows(j).Item("IZLAZ")
                        Exit For
                    End If
                Next

                stbuilder.Append(dtPredzadnja.Rows(i).Item("PERIOD") & ":")
                ' Each amount is rounded to a whole number by FormatNumber and right-aligned in 11
                ' characters. A line reads month label, ULAZ and IZLAZ for the previous year, then
                ' the same three for the current year.
                stbuilder.Append(FormatNumber(IznosNabGraf, 0).ToString.PadLeft(11, " "c))
                stbuilder.Append("  ")
                stbuilder.Append(FormatNumber(KoNabGraf, 0).ToString.PadLeft(11, " "c))
                stbuilder.Append("      ")
                stbuilder.Append(dtPredzadnja.Rows(i).Item("PERIOD") & ":")
                stbuilder.Append(FormatNumber(IznosNabGrafTekuci, 0).ToString.PadLeft(11, " "c))
                stbuilder.Append("  ")
                stbuilder.AppendLine(FormatNumber(KoNabGrafTekuci, 0).ToString.PadLeft(11, " "c))

                sumaIznosNabGraf += IznosNabGraf
                sumaKoNabGraf += KoNabGraf

                sumaIznosNabGrafTekuci += IznosNabGrafTekuci
                sumaKoNabGrafTekuci += KoNabGrafTekuci
            Next

            'summary
            stbuilder.AppendLine("-------------------------------------------------------------")
            stbuilder.Append("SUM")
            stbuilder.Append(FormatNumber(sumaIznosNabGraf, 0).ToString.PadLeft(11, " "c))
            stbuilder.Append("  ")
            stbuilder.Append(FormatNumber(sumaKoNabGraf, 0).ToString.PadLeft(11, " "c))
            ' Nine spaces equal the six-space gap plus the three-character month label on the data
            ' lines. This keeps the current-year totals under their columns, just as the
            ' three-character SUM label matches labels like 01:.
            stbuilder.Append("         ")
            stbuilder.Append(FormatNumber(sumaIznosNabGrafTekuci, 0).ToString.PadLeft(11, " "c))
            stbuilder.Append("  ")
            stbuilder.AppendLine(FormatNumber(sumaKoNabGrafTekuci, 0).ToString.PadLeft(11, " "c))


            memoInfoArtikla.Text = stbuilder.ToString

            'cleanup
            Dva.Dispose()
            Tri.Dispose()
            dtPredzadnja.Clear()
            dtPredzadnja.Dispose()
            dtPredzadnjaAZadnja.Clear()
            dtPredzadnjaAZadnja.Dispose()
            tblDva.Clear()
            tblDva.Dispose()
            tblTri.Clear()
            tblTri.Dispose()
        End If

        ' Disposing here also covers the failure path, where ds is the empty set created before
        ' the call.
        If ds IsNot Nothing Then
            ds.Clear()
            ds.Dispose()
        End If

    End Sub

    Private Sub btnZatvori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

End Class
