' Imports customer order lines from a DataTable read from Excel and saves them as order line rows
' for an existing order header, reporting progress to the calling order form. ImportExcelPodataka
' walks the input rows, looks up each article code and prices it. It applies the partner's tax
' treatment and discount policy, then adds the row to a clone of the cached tblRMSta table. Only
' after the whole loop is the batch handed to classRMSnimiStaAsync to be saved. Each progress
' message goes through ClientSimple, which runs the form's ExcelProgesCallback on the form's UI
' thread.
Imports DevExpress.XtraEditors
Public Class NarudzbeKupacaImportExcel
    Implements IDisposable

    '================================================================================================================================
    '///////////// CALL KLIJENT
    Private Delegate Sub CallClientSimple(ByVal trnutno As Integer, Ukupno As Integer, ByVal msg As String, ByVal dodatnaPoruka As String)
    Private _callClientSimple As CallClientSimple

    Private _ClientForm As XtraForm

    ''' <summary>
    ''' The form must be an RMNarudzbeKupacaForm; CType throws InvalidCastException for any other
    ''' XtraForm, so construction fails before any import starts.
    ''' </summary>
    Public Sub New(ByVal _Forma As XtraForm)
        _ClientForm = CType(_Forma, RMNarudzbeKupacaForm)
        _callClientSimple = AddressOf CType(_ClientForm, RMNarudzbeKupacaForm).ExcelProgesCallback
    End Sub

    ''' <summary>
    ''' xDT must have columns Sifra and Kol. It also needs Cijena when bImaCijena is True and
    ''' DODOPIS when bImaDodOpis is True. VS picks how amounts are computed: 2 works from the
    ''' tax-inclusive price, any other value from the net price.
    ''' </summary>
    Friend Sub ImportExcelPodataka(ByVal uZagID As Integer, ByVal xDT As DataTable,
                                       Skladiste As Integer,
                                       bImaCijena As Boolean,
                                       bImaDodOpis As Boolean,
                                       VS As Int16,
                                       DatumDokumenta As Date,
                                       SifraPartnera As String)

        Dim i As Integer
        Dim DrugiD As Integer
        Dim dtOut As DataTable = New DataTable("tblRMSta")
        Dim dtR As DataRow
        Dim xArt As ArtikalStruktura
        Dim xKol, xCijBezPoreza, xCijNakPoreza, xCijZadnja As Decimal
        Dim xTarifa As String
        Dim xPostoPor, xValuePoreza, xValueBezPor, xValueSaPor, xMarzaPos, xMarzaValue, xValuePopust, xPopustPostoPos, xRabatNaProd, xPorez, xValueNabavna As Decimal
        Dim xProizvodjac, xMarka, xRang As String
        Dim xPopst As classPolitike.classPopust

        Dim oPartner As classPartneri
        Dim xGRESKA As String
        xRabatNaProd = 0D
        oPartner = New classPartneri(SifraPartnera)
        ' Collects the codes that were not found, so unknown articles are reported together at the
        ' end rather than stopping the import.
        Dim SB As New Text.StringBuilder
        Dim SifraArtikla As String = ""
        Dim xDateFilte As String = "#" & Year(DatumDokumenta) & "/" & Month(DatumDokumenta) & "/" & DateAndTime.Day(DatumDokumenta) & "#"
        Try
            ' The row count is kept so the final progress calls, including the one in Catch, can
            ' report total against total.
            DrugiD = xDT.Rows.Count
            ClientSimple(0, xDT.Rows.Count, "INIT", "")

            ' Cloning copies only the schema of the cached tblRMSta, so the new rows carry exactly
            ' the columns the save routine expects.
            dtOut = classRMOffLine.cachoRM.Tables("tblRMSta").Clone
            For i = 0 To xDT.Rows.Count - 1
                ' Every accumulator is reset per row so that values from a previous article, or
                ' from a skipped unknown one, cannot carry into the next row.
                xKol = 0
                xCijZadnja = 0
                xCijNakPoreza = 0
                xCijBezPoreza = 0
                xPostoPor = 0
                xTarifa = "E"
                xPorez = 0
                xValuePoreza = 0
                xValueBezPor = 0
                xValueSaPor = 0
                xMarzaPos = 0
                xMarzaValue = 0
                xRabatNaProd = 0
                xValueNabavna = 0
                xValuePopust = 0
                xPopustPostoPos = 0
                xProizvodjac = ""
                xMarka = ""
                xRang = ""
                SifraArtikla = xDT.Rows(i).Item("Sifra").ToString.Trim
                xKol = xDT.Rows(i).Item("Kol")
                xArt = classCjenovnik.GetArtikalNameEx(SifraArtikla, Skladiste, True)
                ' An empty name from the lookup means the code is unknown; the row is only logged,
                ' and the header line from LR(2359, -1) is written once, before the first such
                ' entry.
                If xArt.Naziv = "" Then
                    If SB.Length = 0 Then
                        SB.AppendLine(LR(2359, -1))
                    End If
                    SB.AppendLine(String.Format("Artikal sa šifrom: {0} ne postoji u našem sistemu.", SifraArtikla))
                Else
                    xCijZadnja = xArt.NC
                    xCijBezPoreza = xArt.VPC
                    xCijNakPoreza = xArt.MPC
                    ' A partner from another country gets a zero tax rate and tariff K if the firm
                    ' is in the VAT system, or tariff A if not. Its retail price is set equal to
                    ' the net price, e.g. VPC 10 gives MPC 10.
                    If oPartner.DrzavaPartnera <> GetFirma.DrzavaID Then
                        If GetFirma.USistemuPDV = True Then
                            xTarifa = "K"
                        Else
                            xTarifa = "A"

                        End If
                        xPostoPor = 0
                        xCijNakPoreza = xCijBezPoreza
                    Else
                        xTarifa = xArt.Tarifa
                        xPostoPor = xArt.PorezPos
                    End If

                    xProizvodjac = xArt.Proizvodjac
                    xMarka = xArt.Marka
                    xRang = xArt.Rang

                    ' A price from the sheet replaces the catalogue net price. For example, Cijena
                    ' 10 at 20% gives tax 2 and MPC 12.
                    If bImaCijena Then
                        xCijBezPoreza = xDT.Rows(i).Item("Cijena")
                        xPorez = FMDec((xCijBezPoreza * xPostoPor) / 100, gZ)
                        xCijNakPoreza = FMDec(xCijBezPoreza + xPorez, 2)

                    End If

                    dtR = dtOut.NewRow
                    dtR("RMS_ID") = NewIntExt(dtOut)
                    dtR("RMZ_ID") = uZagID
                    dtR("RMS_SIFRA") = xArt.Sifra
                    dtR("RMS_ULAZ") = xKol
                    dtR("RMS_IZLAZ") = 0D
                    dtR("RMS_UNESENIBARKOD") = ""
                    dtR("RMS_FC") = xCijZadnja
                    dtR("RMS_ZAVISNI_NIV") = 0D
                    dtR("RMS_NC") = xCijZadnja
                    dtR("RMS_TARIFA") = xTarifa
                    dtR("RMS_POREZPOS") = xPostoPor
                    dtR("RMS_VPC") = xCijBezPoreza
                    dtR("RMS_MPC") = xCijNakPoreza
                    dtR("RMS_SERBR") = ""
                    dtR("RMS_GARANCIJA") = ""
                    dtR("RMS_ROK") = ""
                    If bImaDodOpis Then
                        dtR("RMS_DODATNIOPIS") = xDT.Rows(i).Item("DODOPIS")
                    Else
                        dtR("RMS_DODATNIOPIS") = ""
                    End If

                    dtR("RMS_POS_PRINTORDER") = 0
                    dtR("RMS_POS_UDIOZAVODA") = 0
                    dtR("RMS_POS_DOKTOR") = ""
                    dtR("RMS_STATUS") = 0
                    dtR("RMS_OTACID") = 0
                    dtR("RMS_USERID") = New Guid(GetUser().UserID)
                    dtR("RMS_DATUM_VRIJEME") = Now
                    dtR("RMS_IZLAZNV") = 0D
                    dtR("RMS_IZLAZMARZAV") = 0D
                    dtR("RMS_IZLAZVPV") = 0D
                    dtR("RMS_IZLAZPOREZV") = 0D
                    dtR("RMS_IZLAZMPV") = 0D

                    xMarzaPos = FMDec(xCijBezPoreza - xCijZadnja, gZ)
                    ' The discount policy is evaluated at the document date combined with the
                    ' current time of day.
                    Dim xdateTime As Date = FMDT(DatumDokumenta, DateFormat.ShortDate) & " " & Hour(Now) & ":" & Minute(Now) & ":" & Second(Now)
                    xPopst = New classPolitike.classPopust(oPartner.Sifra, xArt.Sifra, xdateTime, oPartner.TipPartnera,
                                                                 xProizvodjac, xMarka, xArt.GrupaID.ToString,
                                                                 xRang, 0, VS, Skladiste, xCijZadnja, xCijBezPoreza, xCijNakPoreza)

                    ' A zero total discount leaves the discount columns at 0 and empty text, so
                    ' rows with no policy still have defined values.
                    If xPopst.PopustUkupno <> 0 Then

                        dtR("RMS_POPUSTPOS") = xPopst.PopustUkupno
                        dtR("RMS_POPUSTRACUNICA") = xPopst.PopustBaza
                        dtR("RMS_POPUSTOPIS") = xPopst.NazivBaza
                    Else
                        dtR("RMS_POPUSTPOS") = 0D
                        dtR("RMS_POPUSTRACUNICA") = ""
                        dtR("RMS_POPUSTOPIS") = ""
                    End If

                    xValueNabavna = FMDec(xCijZadnja * xKol, 2)
                    ' With VS = 2 the tax-inclusive price drives the amounts. For example, MPC 12,
                    ' quantity 5 and 10% discount give 60, minus 6, which is 54. Tax is 54*20/120
                    ' = 9 at 20%, and the net is 45.
                    If VS = 2 Then
                        xValueSaPor = FMDec(xCijNakPoreza * xKol, 2)
                        xValuePopust = FMDec((xValueSaPor * xPopst.PopustUkupno) / 100, 2)
                        xValueSaPor = xValueSaPor - xValuePopust
                        If Not xPostoPor = 0 Then xValuePoreza = FMDec(xValueSaPor * xPostoPor / (xPostoPor + 100), 10) Else xValuePoreza = 0
                        If Not xKol = 0 Then xPorez = FMDec(xValuePoreza / xKol, 10) Else xPorez = 0

                        xValueBezPor = xValueSaPor - xValuePoreza
                        ' The net unit price is derived back from MPC here, so it overrides the
                        ' VPC that was taken from the sheet or catalogue.
                        xCijBezPoreza = FMDec(xCijNakPoreza / (1 + (xPostoPor / 100)), gZ)

                        If Not xCijZadnja = 0 Then xPopustPostoPos = FMDec(((xCijBezPoreza - xCijZadnja) / xCijZadnja) * 100, gZ + 1)
                        xValueNabavna = FMDec(xCijZadnja * xKol, 2)
                        xMarzaValue = xValueBezPor - xValueNabavna
                        If Not xKol = 0 Then xMarzaPos = FMDec(xMarzaValue / xKol, gZ) Else xMarzaPos = 0
                        If xPopst.PopustUkupno = 0 Then xValuePopust = 0
                    Else
                        xValueBezPor = FMDec(xCijBezPoreza * xKol, 2)
                        xRabatNaProd = FMDec(xValueBezPor * xPopst.PopustUkupno / 100, 2)
                        xValueBezPor = FMDec(xValueBezPor - xRabatNaProd, 2)
                        If Not xPostoPor = 0 Then xValuePoreza = FMDec(xValueBezPor * xPostoPor / 100, 2) Else xValuePoreza = 0
                        If Not xKol = 0 Then xPorez = FMDec(xValuePoreza / xKol, 10) Else xPorez = 0

                        xValueSaPor = FMDec(xValueBezPor + xValuePoreza, 2)
                        xMarzaValue = FMDec(xValueBezPor - xValueNabavna, 2)
                        If Not xKol = 0 Then xMarzaPos = FMDec(xMarzaValue / xKol, gZ) Else xMarzaPos = 0
                        If xPopst.PopustUkupno = 0 Then xValuePopust = 0 Else xValuePopust = FMDec((xCijNakPoreza * xKol) - xValueSaPor, 2)
                    End If

                    dtR("RMS_MARZA") = xMarzaPos
                    dtR("RMS_POPUSTV") = xValuePopust
                    dtR("RMS_POREZ") = xPorez
                    dtR("RMS_ULAZNV") = xValueNabavna
                    dtR("RMS_ULAZMARZAV") = xMarzaValue
                    dtR("RMS_ULAZVPV") = xValueBezPor
                    dtR("RMS_ULAZPOREZV") = xValuePoreza
                    dtR("RMS_ULAZMPV") = xValueSaPor

                    dtOut.Rows.Add(dtR)
                    xPopst.Dispose()
                End If
                ' Progress is reported for every input row, found or not, so the bar reaches the
                ' total even when some codes are skipped.
                ClientSimple(i, DrugiD, "PROGRES", "")
            Next

            xGRESKA = ""
            ' Every found row is saved in one call after the loop. Nothing is written while the
            ' rows are being priced.
            Dim oSnimiSta As New classRMSnimiStaAsync
            oSnimiSta.SnimiSveStavkePrekoDT(dtOut, xGRESKA)

            ' A non-empty xGRESKA after the save is treated as a failure and is reported together
            ' with any unknown-article list. If the save is clean but some codes were unknown, the
            ' result is still ENDSAGRESKOM.
            If Not String.IsNullOrEmpty(xGRESKA) Then
                ClientSimple(DrugiD, DrugiD, "ENDSAGRESKOM", xGRESKA & vbCrLf & SB.ToString)
            Else
                If SB.Length > 0 Then
                    ClientSimple(DrugiD, DrugiD, "ENDSAGRESKOM", SB.ToString)
                Else
                    ClientSimple(DrugiD, DrugiD, "END", "")
                End If

            End If
        Catch ex As Exception
            GlobalServiceMessage("KorpeKupaca_ImportExcel", ex.ToString)
            ClientSimple(DrugiD, DrugiD, "ENDSAGRESKOM", ex.Message)
        Finally
            If dtOut IsNot Nothing Then dtOut.Dispose()
        End Try
        ' The hourglass is cleared on both the success and the failure path, since this line runs
        ' after the Try block.
        SetHourGlass(False)
    End Sub

    ''' <summary>
    ''' Invoke runs the callback on the thread that owns the form and waits for it to return, so
    ''' progress messages reach the form in the order they are sent. The 1 ms sleep gives up the
    ''' time slice after each update.
    ''' </summary>
    Private Sub ClientSimple(Trenutno As Integer, Ukupno As Integer, msg As String, DodatnaPoruka As String)
        _ClientForm.Invoke(_callClientSimple,
                           New Object() {Trenutno, Ukupno, msg, DodatnaPoruka})
        Threading.Thread.Sleep(1)
    End Sub


#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The flag makes repeated Dispose calls do nothing beyond the first.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Suppressing finalization tells the runtime that no finalizer needs to run once Dispose
        ' has been called.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
