' Imports counted stock differences from a semicolon-separated text file into the inventory
' document focused in the header grid. ImportCSV first reads each "code;difference" line into a
' small table. Then, for every stock row in the item grid's current view, it builds a new item
' row. That row holds the book quantity plus the summed difference and values priced on a basis
' picked from the document kind and the warehouse SkladVPC flag. The rows are sent as one DataSet
' to the remote inventory service, and the item grid is reloaded only when the service returns no
' message and throws nothing.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class InventuraForm
    Inherits XtraForm

#Region "Import iz Exela"
    Private Sub ImportCSV(ImeFajla As String)
        ' The wait cursor is reset by hand before each of the three returns further down.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Dim Razlika As Decimal = 0.0
        Dim ZAHt As Decimal = 0.0
        Dim ZAHUkupnoKolicina As Decimal = 0.0
        Dim ZAHjedCijena As Decimal = 0.0
        Dim KnjiznaVrijednost As Decimal = 0.0
        Dim ZAHUkupnoVPC As Decimal = 0.0
        Dim Garancija As Decimal = 0.0
        Dim ZavisniNivo As Decimal = 0.0
        Dim DODAT_OPIS As Decimal = 0.0
        Dim LagerNovac As Decimal = 0.0

        ' SkladVPC keeps its earlier value when _Konto is not found in the warehouse cache.
        Dim dr1 As DataRow = classSklad.cacheSklad.Rows.Find(_Konto)
        If dr1 IsNot Nothing Then
            Me.SkladVPC = Convert.ToInt16(NullToNula(dr1!SKL_VPC))
        End If

        Dim DTS = New DataTable("tblRMSta")
        ' Clone copies only the schema, so DTS starts empty, and the removed columns are not sent
        ' to the service.
        DTS = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()
        DTS.Columns.Remove("ART_NAZIV")
        DTS.Columns.Remove("ART_KATBR")
        DTS.Columns.Remove("ART_JM")
        DTS.Columns.Remove("ART_POS_PLUKASE")
        DTS.Columns.Remove("ART_GRUPA")
        DTS.Columns.Remove("AGP_NAZIV")
        DTS.Columns.Remove("DoktorIme")
        DTS.Columns.Remove("RMS_MARZAPOS")
        DTS.Columns.Remove("ART_PROIZVID")
        DTS.Columns.Remove("CUSTOMSUMMPV")
        Dim DTSIme As New DataTable()
        ' ToTable on the grid's DataView keeps only the rows the view currently shows, so rows
        ' hidden by a filter get no imported item.
        DTSIme = CType(GVSta.DataSource, DataView).ToTable().Copy

        ' Holds one row per data line of the file; a code may appear several times.
        Dim DTImportciSAZaglavljem As New DataTable()
        DTImportciSAZaglavljem.Columns.Add("SIFRA", GetType(String))
        DTImportciSAZaglavljem.Columns.Add("RAZLIKA", GetType(Decimal))

        Dim Linija As String
        Dim vrstice As String()
        Dim DRImport As DataRow
        Using sr As New StreamReader(ImeFajla)
            While sr.EndOfStream = False
                Linija = sr.ReadLine()
                ' Header lines and lines without a ';' (empty, blank, or a code alone: no difference,
                ' as for a code absent from the file) are skipped, so vrstice(1) exists.
                If Linija.StartsWith("SIFRA;") Then
                    Continue While
                End If
                If Not Linija.Contains(";") Then
                    Continue While
                End If

                ' Only the first two fields are used; any further fields on the line are ignored.
                vrstice = Linija.Split(";")
                DRImport = DTImportciSAZaglavljem.NewRow
                DRImport("SIFRA") = vrstice(0)
                DRImport("RAZLIKA") = StrToDec(vrstice(1))
                DTImportciSAZaglavljem.Rows.Add(DRImport)
            End While
        End Using

        For i As Integer = 0 To DTSIme.Rows.Count - 1
            ' Example: book quantity 10 with lines "A1;-2" and "A1;0.5" gives Razlika -1.5 and
            ' ZAHt 8.5; a code missing from the file gives Razlika 0 and ZAHt 10.
            Razlika = VratiRazliku(DTSIme.Rows(i)("RMS_SIFRA"), DTImportciSAZaglavljem)
            ZAHUkupnoKolicina = StrToDec(DTSIme.Rows(i)("RMS_SERBR")) 'ako pozitivna razlika, tje vise=inv olera onda dodajemo razliku
            ZAHt = ZAHUkupnoKolicina + Razlika  'ako negativna razlika, tje manje=inv olera onda ista formula
            LagerNovac = CDec(DTSIme.Rows(i)("RMS_POS_UDIOZAVODA"))

            DRImport = DTS.NewRow
            DRImport("RMS_ID") = NewIntExt(DTS)
            DRImport("RMZ_ID") = GVZag.GetFocusedRowCellValue(colRMZ_ID)
            DRImport("RMS_SIFRA") = DTSIme.Rows(i)("RMS_SIFRA")
            ' The signed difference goes into RMS_ULAZ even when negative, while RMS_IZLAZ stays
            ' zero.
            DRImport("RMS_ULAZ") = Razlika 'ako pozitivna razlika, tje vise=inv olera onda stavka ide u ZAH dokument
            DRImport("RMS_IZLAZ") = 0D
            DRImport("RMS_UNESENIBARKOD") = ""
            DRImport("RMS_FC") = DTSIme.Rows(i)("RMS_FC")
            DRImport("RMS_NC") = DTSIme.Rows(i)("RMS_NC")
            DRImport("RMS_MARZA") = DTSIme.Rows(i)("RMS_MARZA")
            DRImport("RMS_VPC") = DTSIme.Rows(i)("RMS_VPC")
            DRImport("RMS_MPC") = DTSIme.Rows(i)("RMS_MPC")
            DRImport("RMS_POPUSTPOS") = 0D
            DRImport("RMS_POPUSTV") = 0D
            DRImport("RMS_POPUSTRACUNICA") = ""
            DRImport("RMS_POPUSTOPIS") = ""
            DRImport("RMS_TARIFA") = DTSIme.Rows(i)("RMS_TARIFA")
            DRImport("RMS_POREZPOS") = DTSIme.Rows(i)("RMS_POREZPOS")
            DRImport("RMS_POREZ") = DTSIme.Rows(i)("RMS_POREZ")

            'POS-2892 dodano izracunavanje svih pojedinacnih cijena ovisno o vrsti inventure i vrsti skladista
            If _vrstaDokumenta = VrsteDokumenata.MaloprodajnaInventura And Me.SkladVPC = 0 Then
                ZAHUkupnoVPC = FMDec(ZAHt * CDec(DRImport("RMS_MPC")), 2)
            ElseIf Me.SkladVPC = 1 Then
                ZAHUkupnoVPC = FMDec(ZAHt * DRImport("RMS_VPC"), 2)
            Else
                ZAHUkupnoVPC = FMDec(ZAHt * DRImport("RMS_NC"), 2)
            End If
            ZAHjedCijena = FMDec(ZAHUkupnoVPC - LagerNovac, 2)
            If _vrstaDokumenta = VrsteDokumenata.MaloprodajnaInventura And Me.SkladVPC = 0 Then
                KnjiznaVrijednost = FMDec(ZAHUkupnoKolicina * DRImport("RMS_MPC") - LagerNovac, 2)
            ElseIf Me.SkladVPC = 1 Then
                KnjiznaVrijednost = FMDec(ZAHUkupnoKolicina * DRImport("RMS_VPC") - LagerNovac, 2)
            Else
                KnjiznaVrijednost = FMDec(ZAHUkupnoKolicina * DRImport("RMS_NC") - LagerNovac, 2)
            End If

            ' ZavisniNivo equals Razlika, and LagerNovac cancels out, so the difference below is
            ' Razlika times the price up to rounding. In the example, 32.00 − 38.00 = −6.00 is a
            ' shortage and goes to Garancija; a surplus would go to DODAT_OPIS.
            ZavisniNivo = ZAHt - ZAHUkupnoKolicina
            If ZavisniNivo > 0 Then
                DODAT_OPIS = FMDec(ZAHjedCijena - KnjiznaVrijednost, 2)
                Garancija = FMDec(0, 2)
            ElseIf ZavisniNivo < 0 Then
                DODAT_OPIS = FMDec(0, 2)
                Garancija = FMDec(ZAHjedCijena - KnjiznaVrijednost, 2)
            Else
                DODAT_OPIS = FMDec(0, 2)
                Garancija = FMDec(0, 2)
            End If 'da je stanje po knjizi i olera jednako

            'POS-2892 implementirano formatiranje svih decimalnih iznosa
            If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste And Me.SkladVPC = 0 Then
                DRImport("RMS_ULAZMPV") = ZAHjedCijena
                ' Tax is extracted from a gross amount: with 32.00 at 25%, the tax is 32 × 25 /
                ' 125 = 6.40 and the net is 25.60. The NV line prices only the difference, not the
                ' counted total.
                DRImport("RMS_ULAZPOREZV") = FMDec(CDec(DRImport("RMS_ULAZMPV") * DRImport("RMS_POREZPOS") / (DRImport("RMS_POREZPOS") + 100)), 2)
                DRImport("RMS_ULAZVPV") = FMDec(CDec(DRImport("RMS_ULAZMPV") - DRImport("RMS_ULAZPOREZV")), 2)
                DRImport("RMS_ULAZNV") = FMDec(CDec(DRImport("RMS_ULAZ") * DRImport("RMS_NC")), 2)
                DRImport("RMS_ULAZMARZAV") = FMDec(CDec(DRImport("RMS_ULAZVPV") - DRImport("RMS_ULAZNV")), 2)
            ElseIf Me.SkladVPC = 1 Then
                DRImport("RMS_ULAZVPV") = ZAHjedCijena
                ' At the wholesale level the tax is added on top of the net: 25.60 at 25% gives
                ' 6.40 tax and an MPV of 32.00.
                DRImport("RMS_ULAZPOREZV") = FMDec(CDec(DRImport("RMS_ULAZVPV") * DRImport("RMS_POREZPOS") / 100), 2)
                DRImport("RMS_ULAZMPV") = DRImport("RMS_ULAZVPV") + DRImport("RMS_ULAZPOREZV")
                DRImport("RMS_ULAZNV") = FMDec(CDec(DRImport("RMS_ULAZ") * DRImport("RMS_NC")), 2)
                DRImport("RMS_ULAZMARZAV") = FMDec(CDec(DRImport("RMS_ULAZVPV") - DRImport("RMS_ULAZNV")), 2)
            Else
                ' At purchase-price level, VPV comes from the difference times VPC, and the margin
                ' is whatever lies between VPV and the given NV.
                DRImport("RMS_ULAZNV") = ZAHjedCijena
                DRImport("RMS_ULAZVPV") = FMDec(CDec(DRImport("RMS_ULAZ") * DRImport("RMS_VPC")), 2)
                DRImport("RMS_ULAZMARZAV") = FMDec(CDec(DRImport("RMS_ULAZVPV") - DRImport("RMS_ULAZNV")), 2)
                DRImport("RMS_ULAZPOREZV") = FMDec(CDec(DRImport("RMS_ULAZVPV") * DRImport("RMS_POREZPOS") / 100), 2)
                DRImport("RMS_ULAZMPV") = FMDec(CDec(DRImport("RMS_ULAZVPV") + DRImport("RMS_ULAZPOREZV")), 2)
            End If

            DRImport("RMS_IZLAZNV") = 0D
            DRImport("RMS_IZLAZMARZAV") = 0D
            DRImport("RMS_IZLAZVPV") = 0D
            DRImport("RMS_IZLAZPOREZV") = 0D
            DRImport("RMS_IZLAZMPV") = 0D

            ' String columns carry the figures for the service: RMS_SERBR the book quantity,
            ' RMS_GARANCIJA the counted quantity, RMS_ROK the counted value, RMS_DODATNIOPIS the
            ' surplus value and RMS_POS_DOKTOR the shortage value. RMS_ZAVISNI_NIV holds the book
            ' value.
            DRImport("RMS_SERBR") = DecToStr(ZAHUkupnoKolicina)
            DRImport("RMS_GARANCIJA") = DecToStr(ZAHt)
            DRImport("RMS_ROK") = DecToStr(ZAHUkupnoVPC)
            DRImport("RMS_DODATNIOPIS") = DecToStr(DODAT_OPIS)
            DRImport("RMS_POS_PRINTORDER") = 0D
            DRImport("RMS_POS_UDIOZAVODA") = DTSIme.Rows(i)("RMS_POS_UDIOZAVODA")
            DRImport("RMS_POS_DOKTOR") = DecToStr(Garancija)
            DRImport("RMS_STATUS") = 0
            DRImport("RMS_OTACID") = 0
            DRImport("RMS_USERID") = New Guid(GetUser().UserID)
            DRImport("RMS_DATUM_VRIJEME") = Now
            DRImport("RMS_ZAVISNI_NIV") = KnjiznaVrijednost
            DTS.Rows.Add(DRImport)
        Next
        DTImportciSAZaglavljem.Dispose()
        DTSIme.Dispose()

        Dim DS = New DataSet("DS")
        DS.Tables.Add(DTS)

        Dim dcf As String = ""

        ' Credentials come from the auto-login globals, and the endpoint address is looked up by
        ' the service name.
        Dim BL = New CloudRMServisi3.CloudRMServisi3Client()
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try
            ' A non-empty returned string is shown as a warning and the grid is left as it was;
            ' Close sits inside the Try so that a failure anywhere leads to Abort instead.
            dcf = BL.Inventure_ImportCSV(gFirmaGUID, GVZag.GetFocusedRowCellValue(colRMZ_ID), DS)
            BL.Close()
            If Not String.IsNullOrEmpty(dcf) Then
                System.Windows.Forms.Cursor.Current = Cursors.Default
                WarningMessage(dcf)
                Exit Sub
            End If
        Catch ex As Exception
            BL.Abort()
            System.Windows.Forms.Cursor.Current = Cursors.Default
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        DS.Dispose()

        System.Windows.Forms.Cursor.Current = Cursors.Default

        ' The reload shows the rows as stored by the service, not the locally built DTS.
        PopulateGridStavke(GVZag.GetFocusedRowCellValue(colRMZ_ID), _vrstaSkladista)
    End Sub

    ''' <summary>
    ''' Sums the RAZLIKA of every row whose SIFRA matches, so repeated codes add up and an absent
    ''' code yields 0; the scan is linear, once per grid row.
    ''' </summary>
    Private Function VratiRazliku(Sifra As String, DTC As DataTable)
        Dim TotRaz As Decimal = 0.0
        For i As Integer = 0 To DTC.Rows.Count - 1
            If DTC.Rows(i)("SIFRA") = Sifra Then
                TotRaz += DTC.Rows(i)("RAZLIKA")
            End If
        Next

        Return TotRaz
    End Function
#End Region
End Class
