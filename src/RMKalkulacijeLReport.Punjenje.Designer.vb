Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win.Base
Imports DevExpress.XtraGauges.Win.Gauges.Circular
Imports DevExpress.XtraGauges.Win.Gauges.Linear
Imports DevExpress.XtraGauges.Win.Gauges.State
Imports System.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Localization
Imports DevExpress.XtraPivotGrid.Localization
Imports DevExpress.XtraPrinting.Localization
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraEditors.Controls

Partial Public Class RMKalkulacijeLReport
    Inherits XtraReport

    Public Sub New(ByVal sourceDS As DataSet, ByVal RMZ_ID As Integer, ByVal mySort As String, ByVal myVD As VrsteDokumenata, ByVal PodVD As String, Optional ByVal isBarKod As Int16 = 0, Optional ByVal isKomisija As Boolean = False, Optional ByVal isDodatniText As Boolean = False)
        MyBase.New()
        InitializeComponent()

        Dim ds As DataSet = New DataSet("Izvjestaji1")
        Dim i As Integer
        Dim mPDV As Decimal = 0

        If sourceDS Is Nothing Then
            Dim oCloud As New CloudRM.CloudRMClient()
            Dim retErr As String = String.Empty
            Dim enryptedSort As String
            oCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            oCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
            oCloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Dim key As String = String.Empty
            enryptedSort = EncryptString(mySort, key)
            enryptedSort = key & enryptedSort

            Try
                ds = oCloud.PrintReportsKalkulacija(gFirmaGUID, RMZ_ID, enryptedSort, PodVD, retErr)
                If Not String.IsNullOrEmpty(retErr) Then
                    Call WarningMessage(retErr)
                End If
                oCloud.Close()
            Catch ex As Exception
                oCloud.Abort()
                GlobalServiceMessage("RMKalkulacijeLReport", ex.ToString)
                Exit Sub
            End Try
        Else
            ds = sourceDS
        End If

        Try

            Select Case myVD

                Case VrsteDokumenata.MaloprodajneFakture, VrsteDokumenata.ProizvodneFakture, VrsteDokumenata.VeleprodajneFakture, VrsteDokumenata.MaloprodajniPredracuni, VrsteDokumenata.ProizvodniPredracuni, VrsteDokumenata.VeleprodajniPredracuni
                    With ds.Tables(0)

                        For i = 0 To .Rows.Count - 1

                            .Rows(i)("RMS_ULAZ") = .Rows(i)("RMS_IZLAZ")
                            .Rows(i)("RMS_ULAZNV") = .Rows(i)("RMS_IZLAZNV")
                            .Rows(i)("RMS_ULAZMARZAV") = .Rows(i)("RMS_IZLAZMARZAV")
                            .Rows(i)("RMS_ULAZVPV") = .Rows(i)("RMS_IZLAZVPV")
                            .Rows(i)("RMS_ULAZPOREZV") = .Rows(i)("RMS_IZLAZPOREZV")
                            .Rows(i)("RMS_ULAZMPV") = .Rows(i)("RMS_IZLAZMPV")

                        Next
                    End With
            End Select
        Catch
        End Try

        For i = 0 To ds.Tables(0).Rows.Count - 1
            If ds.Tables(0).Rows(i)("RMS_NC") = 0D Then
                mPDV = 100
            Else
                If myVD = VrsteDokumenata.MaloprodajneFakture Or myVD = VrsteDokumenata.ProizvodneFakture Or myVD = VrsteDokumenata.VeleprodajneFakture Then
                    If CDec(ds.Tables(0).Rows(i)("RMS_POPUSTPOS")) <> 0 Then
                        mPDV = ds.Tables(0).Rows(i)("RMS_MARZA") / ds.Tables(0).Rows(i)("RMS_NC") * 100
                    Else
                        mPDV = (ds.Tables(0).Rows(i)("RMS_VPC") - ds.Tables(0).Rows(i)("RMS_NC")) / ds.Tables(0).Rows(i)("RMS_NC") * 100
                    End If
                Else
                    mPDV = (ds.Tables(0).Rows(i)("RMS_VPC") - ds.Tables(0).Rows(i)("RMS_NC")) / ds.Tables(0).Rows(i)("RMS_NC") * 100
                End If
            End If
            ds.Tables(0).Rows(i)("VDNaziv") = FormatNumber(mPDV, 2) + "% " + FormatNumber(ds.Tables(0).Rows(i)("RMS_MARZA"), gZ)
        Next

        ds.AcceptChanges()

        If isBarKod = 1 Then
            Dim pomBarKod As String = ""
            For i = 0 To ds.Tables(0).Rows.Count - 1
                pomBarKod = NullToPrazno(ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD"))
                If pomBarKod = "" Then

                    Dim aBKDodatno As New classArtikalBarkodovi(CStr(ds.Tables(0).Rows(i)("RMS_SIFRA")))
                    ds.Tables(0).Rows(i)("ART_KATBR") = aBKDodatno.DajPrviBarKod_LINQ()
                    aBKDodatno.Dispose()

                Else
                    ds.Tables(0).Rows(i)("ART_KATBR") = pomBarKod
                End If

            Next
            ds.AcceptChanges()
        End If

        If isDodatniText Then
            Dim pomDodatniText As String = ""

            Dim zemljaID As Integer = 0
            Dim dr As DataRow

            For i = 0 To ds.Tables(0).Rows.Count - 1

                Dim aDTDodatno As New classArtikal(CStr(ds.Tables(0).Rows(i)("RMS_SIFRA")))
                pomDodatniText = ""
                pomDodatniText &= " " & NullToPrazno(ds.Tables(0).Rows(i)("RMS_DODATNIOPIS"))
                pomDodatniText &= " " & aDTDodatno.Naziv2
                pomDodatniText &= " " & aDTDodatno.GrupaNaziv
                pomDodatniText &= " " & aDTDodatno.OrgBroj

                zemljaID = Convert.ToInt32(NullToNula(aDTDodatno.ZemljaPorijekla))
                If zemljaID > 0 Then
                    dr = classDrzaveKantoniOpcine.cacheDrzave.Rows.Find(zemljaID)
                    If Not dr Is Nothing Then
                        pomDodatniText &= " " & dr("DR_IME")
                    End If
                End If
                If NullToPrazno(aDTDodatno.ProizvId).Trim <> "" Then
                    Dim prt As New classPartneri(aDTDodatno.ProizvId)

                    pomDodatniText &= " " & prt.Naziv
                    prt.Dispose()
                End If

                ds.Tables(0).Rows(i)("ART_NAZIV") = ds.Tables(0).Rows(i)("ART_NAZIV") & " " & pomDodatniText
                aDTDodatno.Dispose()

            Next
            ds.AcceptChanges()
        End If

        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        If ds.Tables.Count > 1 Then
            lblZT.Visible = True
            Dim pomZavisni As String = "ZAVISNI TROŠKOVI:                         IZNOS            OSNOVICA                 PDV" & vbNewLine
            Dim i1 As Integer
            For i1 = 0 To ds.Tables(1).Rows.Count - 1
                If ds.Tables(1).Rows(i1)("TRO_CARINA") = 4 Then
                    pomZavisni &= NullToPrazno(ds.Tables(1).Rows(i1)("TRO_NAZIV")).PadRight(25, " "c).ToUpper & ": " & FormatNumber(ds.Tables(1).Rows(i1)("KZ_IZNOS") - ds.Tables(1).Rows(i1)("KZ_PDV"), 2).PadLeft(20, " "c) & FormatNumber(ds.Tables(1).Rows(i1)("KZ_OSNOVICA"), 2).PadLeft(20, " "c) & FormatNumber(ds.Tables(1).Rows(i1)("KZ_PDV"), 2).PadLeft(20, " "c) & vbNewLine
                Else
                    pomZavisni &= NullToPrazno(ds.Tables(1).Rows(i1)("TRO_NAZIV")).PadRight(25, " "c).ToUpper & ": " & FormatNumber(ds.Tables(1).Rows(i1)("KZ_IZNOS"), 2).PadLeft(20, " "c) & FormatNumber(ds.Tables(1).Rows(i1)("KZ_OSNOVICA"), 2).PadLeft(20, " "c) & FormatNumber(ds.Tables(1).Rows(i1)("KZ_PDV"), 2).PadLeft(20, " "c) & vbNewLine
                End If

            Next
            lblZT.Text = pomZavisni
        End If
        ds.Dispose()
        FixedResursi()

        Select Case myVD
            Case VrsteDokumenata.MaloprodajneKalkulacije
                txtTitle.Text = LR(1224).ToUpper
                lblSkladiste.Text = LR(1041)
                lblObrazac.Text = ""
            Case VrsteDokumenata.ProizvodneKalkulacije
                txtTitle.Text = LR(1225).ToUpper
                lblSkladiste.Text = LR(1040)
                lblObrazac.Text = ""
            Case VrsteDokumenata.VeleprodajneKalkulacije
                txtTitle.Text = LR(1223).ToUpper
                lblSkladiste.Text = LR(1040)
                lblObrazac.Text = ""
            Case VrsteDokumenata.MaloprodajneFakture, VrsteDokumenata.MaloprodajniPredracuni
                txtTitle.Text = LR(1964).ToUpper
                lblSkladiste.Text = LR(1041)
                lblObrazac.Text = ""
            Case VrsteDokumenata.ProizvodneFakture, VrsteDokumenata.ProizvodniPredracuni
                txtTitle.Text = LR(1964).ToUpper
                lblSkladiste.Text = LR(1040)
                lblObrazac.Text = ""
            Case VrsteDokumenata.VeleprodajneFakture, VrsteDokumenata.VeleprodajniPredracuni
                txtTitle.Text = LR(1964).ToUpper
                lblSkladiste.Text = LR(1040)
                lblObrazac.Text = ""
        End Select
        lblBroj.Text = LR(369)
        lblDatum.Text = LR(261)
        lblObrJed.Text = LR(932)

        lblFaktura.Text = LR(1276)
        lblDatumfakture.Text = LR(261)
        lblDPO.Text = LR(933)
        lblDobavljac.Text = LR(497)
        lblValuta.Text = LR(710)

        lblRBr.Text = LR(481)
        lblSifra.Text = LR(181)
        lblKataloski.Text = LR(340)
        lblNaziv.Text = LR(336) + " (" + LR(338) + ") " + LR(200)
        lblJM.Text = " "
        lblTarifa.Text = " "
        lblKolicina.Text = LR(929)
        lblPopustPos.Text = LR(1077) + " %"
        lblZavisni.Text = LR(1221)
        lblKM.Text = GetFirma.DomVal
        lblFC.Text = LR(1206)
        lblNC.Text = LR(1081)
        lblPDV.Text = LR(1970)

        lblMarza.Text = LR(1035)
        lblVPC.Text = LR(1995)
        lblMPC.Text = LR(1998)

        lblUlazniPDV.Text = LR(1983)
        lblIzlazniPDV.Text = LR(1970)

        lblKreirao.Text = LR(1226)
        If ds.Tables(0).Rows.Count > 0 Then lblKreirao2.Text = NullToPrazno(ds.Tables(0).Rows(0)("JUZER"))

        lblKontrolisao.Text = LR(1227)

        lblRBrP.Text = LR(481)
        lblSifraP.Text = LR(181)
        lblKataloskiP.Text = LR(340)
        lblNazivP.Text = LR(336) + " (" + LR(338) + ") " + LR(200)
        lblKolicinaP.Text = LR(929)
        lblPopustPosP.Text = LR(1077) + " %"
        lblZavisniP.Text = LR(1221)
        lblKMP.Text = GetFirma.DomVal
        lblFCP.Text = LR(1206)
        lblFCKM.Text = LR(1207)
        lblFCKMP.Text = LR(1207)
        lblNCP.Text = LR(1081)
        lblPDVP.Text = LR(1970)

        lblMarzaP.Text = LR(1035)
        lblVPCP.Text = LR(1995)
        lblMPCP.Text = LR(1998)

        lblFVOpis.Text = LR(778) + " FV:"
        lblFVNetoOpis.Text = LR(824) + " FV:"
        lblPopustOpis.Text = LR(1077) + ":"
        Select Case myVD
            Case VrsteDokumenata.MaloprodajneFakture, VrsteDokumenata.ProizvodneFakture, VrsteDokumenata.VeleprodajneFakture, VrsteDokumenata.MaloprodajniPredracuni, VrsteDokumenata.ProizvodniPredracuni, VrsteDokumenata.VeleprodajniPredracuni
                lblDobavljac.Text = LR(495)
                lblFaktura.Visible = False
                lblDatumfakture.Visible = False
                lblUlazniPDV.Visible = False
                fldFaktura.Visible = False
                fldDatumFakture.Visible = False
                fldUlazniPDV.Visible = False
                fldNapomena.Visible = False
        End Select
        If isBarKod = 1 Then
            lblKataloski.Text = LR(339)
            lblKataloskiP.Text = LR(339)
        End If

        If gFirmaGUID = "900073dbc8144dd18bf967db6a2ebcd8" Then
            fldPDV.Visible = False
            fldUlazPorezV.Visible = False
            fldMarza.Visible = False
            fldUlazMarzaV.Visible = False
            fldsumUlazMarzaV.Visible = False
            fldVPC.Visible = False
            fldVPV.Visible = False
            fldSumVPV.Visible = False
            fldMPC.Visible = False
            fldMPV.Visible = False
            fldSumMPV.Visible = False
            lblUlazniPDV.Visible = False
            lblIzlazniPDV.Visible = False
            fldUlazniPDV.Visible = False
            fldIzlazniPDV.Visible = False
        End If
        If isKomisija Then
            txtTitle.Text = "PRIJEM KOMISIONE ROBE"
            lblObrazac.Text = "Obrazac KR"
            lblMarza.Text = "Provizija"
            lblMarzaP.Text = "Provizija"
            lblNV.Text = "(komitent)"
            lblNVP.Text = "(komitent)"
        End If
        fldUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldPopustPos.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldFC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        fldZavisni.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        fldNC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldMPC.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldUlazniPDV.DataBindings(0).FormatString = "{0:n" & 2 & "}"
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme & " " & GetFirma.Adresa & " " & GetFirma.GradIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

    Dim decTotalFV As Decimal = 0
    Private Sub lblFV_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFV.AfterPrint
        decTotalFV += Convert.ToDecimal(lblFV.Text)
    End Sub
    Dim decTotalZav As Decimal = 0
    Private Sub lblZavisniV_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblZavisniV.AfterPrint
        decTotalZav += Convert.ToDecimal(lblZavisniV.Text)
    End Sub
    Dim decTotalFVNeto As Decimal = 0

End Class
