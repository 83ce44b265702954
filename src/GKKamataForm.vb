' Builds an interest report on overdue balances for one partner. Osvjezi fetches two tables from a
' cloud service. Racunaj spreads the second table's open amounts over the first table's rows,
' counts the days and computes interest. It then applies the filters on the form and rebinds the
' grid. Both tables are kept in the DT and DT2 fields between refreshes, so Racunaj must run only
' after Osvjezi has filled them.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

Public Class GKKamataForm
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Selects the caption set in Resursi and is passed unchanged to the service: 1 and 0 pick two
    ''' different captions, and any other value picks a third.
    ''' </summary>
    Friend myIsKupac As Short = 1 'To javlja da li se radi o dugovanjima kupaca
    ''' <summary>
    ''' Holds the document rows with VRSTA 0 and, after Racunaj, the allocation rows with VRSTA 1.
    ''' It is bound to GControl.
    ''' </summary>
    Private DT As DataTable 'Podatkovna tabela koja ce biti glavni izvor za izvjestaj
    ''' <summary>
    ''' Holds the rows whose SALDO is spent by Racunaj as it allocates them to DT rows, so their
    ''' SALDO values change in place during a refresh.
    ''' </summary>
    Private DT2 As DataTable
    Private cPartner As classPartneri

    Private Sub GKKamataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Resursi() 'Definisanje resursa
        colID.Visible = False
        colID.Visible = False
        colVRSTA.Visible = False

        GCPla.Visible = False
        'Finalna podesavanja
        deOdDat.EditValue = FMDT(CDate((Year(Now) - 1).ToString & "-01-01"))
        deNaDan.EditValue = FMDT(Now)
        txtPartner.Focus()
    End Sub

    Private Sub Resursi()
        'Definisem resurse
        If myIsKupac = 1 Then
            Me.Text = LR(2312) & " - " & LR(152)
            lblPartner.Text = LR(495)
        ElseIf myIsKupac = 0 Then
            Me.Text = LR(2312) & " - " & LR(153)
            lblPartner.Text = LR(497)
        Else
            Me.Text = LR(2312) & " - " & LR(154)
            lblPartner.Text = LR(452)
        End If
        lbnPartner.Text = ""
        lblNaDan.Text = LR(104)
        lblPreko.Text = LR(3262)
        lblDana.Text = LR(729)

        lblOdDat.Text = LR(568)

        colDOK.Caption = LR(444)
        colDATDOK.Caption = LR(445)
        colDPO.Caption = LR(933)
        colRAC.Caption = LR(940)
        colPLA.Caption = LR(1329)
        colSALDO.Caption = LR(485)
        colDANI.Caption = LR(1615)
        colDANITOTAL.Caption = LR(1615) & " Total"
        colKAMATA.Caption = LR(1432) & " " & GetFirma.DomVal
        colKAMATAPOSTO.Caption = LR(1432) & "%"
        colOPIS.Caption = LR(182)
        colVRSTA.Caption = LR(350)
        colVrstaNaziv.Caption = LR(350)

        rgVrsta.Properties.Items(0).Description = LR(2875)
        rgVrsta.Properties.Items(1).Description = LR(1438)
        rgVrsta.Properties.Items(2).Description = LR(1915)

        ' The second argument of LR differs between buttons here; its meaning is defined by LR
        ' itself.
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)
        btnOsvjezi.Text = LR(2220, 0)

    End Sub
    Private Sub btnOsvjezi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOsvjezi.Click
        Osvjezi() 'Osvjezavanje
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click

        'Header i footer zaglavlja
        Dim HeaderTekst As String = "lorneTra EDI - " & GetFirma.FirmaIme
        Dim HeaderTekst2 As String = Me.Text
        Dim HeaderTekst3 As String = txtPartner.Text & " " & lbnPartner.Text
        Dim FooterTekst As String = My.Application.Info.Copyright
        ' This bracketed text is a DevExpress page-number placeholder that is filled in when the
        ' document is created.
        Dim FooterTekst2 As String = "[Page # of Pages #]"
        Dim FooterTekst3 As String = ""
        ' The footer shows the first name and the initial of the surname, plus the current date
        ' and time only when the company setting asks for it.
        If GetFirma.DatumNaDokumentima Then
            FooterTekst3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            FooterTekst3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        ' Both the header and the footer are cleared first, so repeated prints do not pile up old
        ' text; each gets three parts.
        With TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
            .Header.Content.Clear()
            .Footer.Content.Clear()
            .Header.Content.AddRange(New String() {HeaderTekst, HeaderTekst2, HeaderTekst3})
            .Footer.Content.AddRange(New String() {FooterTekst, FooterTekst2, FooterTekst3})
        End With

        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)

    End Sub

    ''' <summary>
    ''' Resolves the typed partner code to a name. If the code is unknown, the partner list opens
    ''' instead, and cancelling that list clears the fields and keeps focus in the box through
    ''' e.Cancel.
    ''' </summary>
    Private Sub txtPartner_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPartner.Validating
        If txtPartner.Text <> "" Then
            cPartner = New classPartneri(txtPartner.Text)
            If cPartner.Naziv <> "" Then
                lbnPartner.Text = cPartner.Naziv
            Else 'Treba dodati partnera
                Dim PartneriFrm As New PartneriForm(EnumPartnerSpisak.SpisakPartnera)
                ' A leading minus sign makes the list search by name rather than by code.
                If txtPartner.Text.StartsWith("-") Then
                    PartneriFrm.VrstaPoziva = VrstaPozivaEnum.Naziv
                End If
                ' On OK the list reports its choice through PartnerPuniCallBack, which overwrites
                ' the code and name. Of the callback's arguments, only those two are used.
                PartneriFrm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
                PartneriFrm.PosiljalacVrijednost = txtPartner.Text
                If PartneriFrm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Else
                    txtPartner.Text = ""
                    lbnPartner.Text = ""
                    e.Cancel = True
                End If

                PartneriFrm.Close()
                PartneriFrm.Dispose()
            End If

            cPartner.Dispose()
        Else
            lbnPartner.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The callback signature must match the delegate PartnersForm expects, even though only the
    ''' code and name are used here.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String, ByVal partnerNaziv As String, ByVal knjigaKUF As Short, ByVal knjigaKIF As Short, ByVal isPDVObveznik As Boolean, ByVal isDomaci As Boolean, ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
    End Sub
    Private Sub chkOdDat_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOdDat.CheckedChanged
        ' The lower date only takes effect in Racunaj while this box is checked, where it also
        ' drops rows with zero interest.
        If chkOdDat.Checked Then
            deOdDat.Enabled = True
            deOdDat.Focus()
            deOdDat.SelectAll()
        Else
            deOdDat.Enabled = False
        End If
    End Sub

    Private Sub Osvjezi()


        ' A partner code is required, because the service query is per partner.
        If txtPartner.Text = "" Then
            WarningMessage(LR(488))
            Exit Sub
        End If

        If deNaDan.Text = "" Then
            deNaDan.EditValue = FMDT(Now)
        End If

        'POZIV SERVISA
        Dim cKamate As New CloudGK.CloudGKClient
        cKamate.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cKamate.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is resolved at run time, and the credentials come from the
        ' automatic-login globals.
        cKamate.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim excptnMsg As String = ""
        Dim ds As New DataSet("DS")
        Try
            ' The service also returns an error text through excptnMsg, so a non-empty message
            ' aborts the refresh just as an exception does. On exception the channel is aborted
            ' rather than closed.
            ds = cKamate.Kamate_PopulateGRID(gFirmaGUID, txtPartner.Text, CDate(deNaDan.EditValue), myIsKupac, excptnMsg)
            cKamate.Close()
            If excptnMsg <> "" Then
                MsgBox(excptnMsg)
                Exit Sub
            End If
        Catch ex As Exception
            cKamate.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' The old tables are disposed before the new ones are taken as copies, which lets the
        ' returned DataSet be disposed right after.
        If Not DT Is Nothing Then DT.Dispose()
        DT = ds.Tables(0).Copy

        If Not DT2 Is Nothing Then DT2.Dispose()
        DT2 = ds.Tables(1).Copy

        ds.Dispose()
        ' Clearing DataSource before setting it again forces the grid to rebind to the new table
        ' object.
        GControl.DataSource = Nothing
        GControl.DataSource = DT

        GCPla.DataSource = Nothing
        GCPla.DataSource = DT2

        Racunaj()

    End Sub

    ''' <summary>
    ''' Works on DT in stages, with AcceptChanges after each stage. The stages are: allocate DT2
    ''' amounts, sort, count days, compute interest, apply the type filter, apply the day threshold,
    ''' translate type names, and apply the optional date filter.
    ''' </summary>
    Private Sub Racunaj()

        Dim dr As DataRow 'ovo je pomocna varijabla
        Dim i As Integer = 0
        Dim j As Integer

        ' The count is taken before any rows are added, so the allocation rows appended below are
        ' never treated as source rows.
        Dim br_obrada As Integer = DT.Rows.Count
        Dim vrti_obrade As Integer = 0

        'Rasturanje avansnih uplata na zadrzane racune
        For vrti_obrade = 0 To 10
            For i = 0 To br_obrada - 1
                If DT.Rows(i).Item("VRSTA") = 0 Then
                    For j = 0 To DT2.Rows.Count - 1
                        ' Each pairing adds a VRSTA 1 row under the same ID. Its SALDO is the
                        ' balance before this amount, and PLA is the part covered. For example, a
                        ' balance of 500 meets an amount of 200: a row with PLA 200 and SALDO 500
                        ' is added, the balance drops to 300, and the amount drops to 0. If that
                        ' 300 then meets 400, a row with PLA 300 and SALDO 300 is added, 100 of
                        ' the amount is left, and the balance drops to 0.
                        If DT.Rows(i).Item("SALDO") > 0 AndAlso DT2.Rows(j).Item("SALDO") > 0 Then

                            If DT.Rows(i).Item("SALDO") > DT2.Rows(j).Item("SALDO") Then
                                dr = DT.NewRow
                                dr("ID") = DT.Rows(i).Item("ID")
                                dr("PARTNER") = DT2.Rows(j).Item("PARTNER")
                                dr("DOK") = DT2.Rows(j).Item("DOK")
                                dr("DATDOK") = DT2.Rows(j).Item("DATDOK")
                                dr("DPO") = DT2.Rows(j).Item("DPO")
                                dr("RAC") = 0D
                                dr("PLA") = DT2.Rows(j).Item("SALDO")
                                dr("OPIS") = DT2.Rows(j).Item("OPIS")
                                dr("SALDO") = DT.Rows(i).Item("SALDO")
                                dr("DANI") = 0D
                                dr("KAMATA") = 0D
                                dr("VRSTA") = 1
                                dr("DANITOTAL") = 0D
                                dr("KAMATAPOSTO") = 0D
                                DT.Rows.Add(dr)
                                DT.Rows(i).Item("SALDO") = DT.Rows(i).Item("SALDO") - DT2.Rows(j).Item("SALDO")
                                DT2.Rows(j).Item("SALDO") = 0D
                            ElseIf DT.Rows(i).Item("SALDO") = DT2.Rows(j).Item("SALDO") Then
                                dr = DT.NewRow
                                dr("ID") = DT.Rows(i).Item("ID")
                                dr("PARTNER") = DT2.Rows(j).Item("PARTNER")
                                dr("DOK") = DT2.Rows(j).Item("DOK")
                                dr("DATDOK") = DT2.Rows(j).Item("DATDOK")
                                dr("DPO") = DT2.Rows(j).Item("DPO")
                                dr("RAC") = 0D
                                dr("PLA") = DT2.Rows(j).Item("SALDO")
                                dr("OPIS") = DT2.Rows(j).Item("OPIS")
                                dr("SALDO") = DT.Rows(i).Item("SALDO")
                                dr("DANI") = 0D
                                dr("KAMATA") = 0D
                                dr("VRSTA") = 1
                                dr("DANITOTAL") = 0D
                                dr("KAMATAPOSTO") = 0D
                                DT.Rows.Add(dr)
                                DT.Rows(i).Item("SALDO") = 0D
                                DT2.Rows(j).Item("SALDO") = 0D
                            Else
                                dr = DT.NewRow
                                dr("ID") = DT.Rows(i).Item("ID")
                                dr("PARTNER") = DT2.Rows(j).Item("PARTNER")
                                dr("DOK") = DT2.Rows(j).Item("DOK")
                                dr("DATDOK") = DT2.Rows(j).Item("DATDOK")
                                dr("DPO") = DT2.Rows(j).Item("DPO")
                                dr("RAC") = 0D
                                dr("PLA") = DT.Rows(i).Item("SALDO")
                                dr("OPIS") = DT2.Rows(j).Item("OPIS")
                                dr("SALDO") = DT.Rows(i).Item("SALDO")
                                dr("DANI") = 0D
                                dr("KAMATA") = 0D
                                dr("DANITOTAL") = 0D
                                dr("KAMATAPOSTO") = 0D
                                dr("VRSTA") = 1
                                DT.Rows.Add(dr)
                                DT2.Rows(j).Item("SALDO") = DT2.Rows(j).Item("SALDO") - DT.Rows(i).Item("SALDO")
                                DT.Rows(i).Item("SALDO") = 0D

                            End If
                        End If
                    Next
                End If
            Next
        Next

        DT.AcceptChanges()

        'Sorting
        Dim dvv As New DataView(DT)
        ' Sorting by ID, then VRSTA, then DATDOK puts each document row directly before its
        ' allocation rows in date order, which the day count below depends on.
        dvv.Sort = "ID, VRSTA, DATDOK"
        DT.Dispose()
        DT = New DataTable
        DT = dvv.ToTable
        dvv.Dispose()
        DT.AcceptChanges()

        'Izracunavanje broja dana, posebno predvidajuci avansne uplate
        Dim VrstiDanaNaprijed As Integer = 0

        Dim UplataPrevioDatum As Date = Date.MinValue
        Dim DospijecePrevioDatum As Date = Date.MinValue

        For i = 0 To DT.Rows.Count - 1
            If DT.Rows(i).Item("VRSTA") = 0 Then
                ' Days are counted to deNaDan. A due date after it
                ' gives 0.
                DT.Rows(i).Item("DANI") = DateDiff(DateInterval.Day, DT.Rows(i).Item("DPO"), CDate(deNaDan.EditValue))
                DT.Rows(i).Item("DANITOTAL") = DateDiff(DateInterval.Day, DT.Rows(i).Item("DPO"), CDate(deNaDan.EditValue))
                If DT.Rows(i).Item("DANI") < 0 Then DT.Rows(i).Item("DANI") = 0
                If DT.Rows(i).Item("DANITOTAL") < 0 Then DT.Rows(i).Item("DANITOTAL") = 0
                ' The document's ID and due date become the reference for the VRSTA 1 rows that
                ' follow it in the sorted order.
                VrstiDanaNaprijed = DT.Rows(i).Item("ID")
                UplataPrevioDatum = DT.Rows(i).Item("DPO")
                DospijecePrevioDatum = UplataPrevioDatum
            Else
                ' For an allocation row, DANI counts from the previous due date in the chain (the
                ' document's, or the previous allocation's) and DANITOTAL counts from the
                ' document's due date. For example, a due date of 1 Mar, then DPO 31 Mar, then DPO
                ' 15 Apr gives DANI 30 then 15, and DANITOTAL 30 then 45.
                If VrstiDanaNaprijed > 0 Then
                    If UplataPrevioDatum <> Date.MinValue Then
                        DT.Rows(i).Item("DANI") = DateDiff(DateInterval.Day, DospijecePrevioDatum, DT.Rows(i).Item("DPO"))
                        DT.Rows(i).Item("DANITOTAL") = DateDiff(DateInterval.Day, UplataPrevioDatum, DT.Rows(i).Item("DPO"))
                        If DT.Rows(i).Item("DANI") < 0 Then DT.Rows(i).Item("DANI") = 0
                        If DT.Rows(i).Item("DANITOTAL") < 0 Then DT.Rows(i).Item("DANITOTAL") = 0
                        DospijecePrevioDatum = CDate(DT.Rows(i).Item("DPO"))
                    End If
                End If
            End If
        Next

        DT.AcceptChanges()

        'Dohvat dogovorene kamate
        Dim cPartner As New classPartneri
        ' The default daily rate is 12/365. The partner's agreed rate replaces it only when it is
        ' non-zero and not higher than this cap.
        Dim maxKamatica As Decimal = 12 / 365
        Dim ValKamatica As Decimal = 12 / 365
        For i = 0 To DT.Rows.Count - 1
            Dim c_Partner1 As New classPartneri(CStr(DT.Rows(i).Item("PARTNER")))
            ValKamatica = c_Partner1.DogovorenaKamata
            c_Partner1.Dispose()
            If ValKamatica > maxKamatica Then
                ValKamatica = maxKamatica
            ElseIf ValKamatica = 0 Then
                ValKamatica = maxKamatica
            End If
            DT.Rows(i).Item("KAMATAPOSTO") = ValKamatica * 100
            ' Interest is SALDO × DANI × rate / 100, rounded to 2 places. For example, 1000 × 30 ×
            ' (12/365) / 100 gives 9.86, and KAMATAPOSTO shows the rate × 100.
            DT.Rows(i).Item("KAMATA") = FMDec((DT.Rows(i).Item("SALDO") * DT.Rows(i).Item("DANI") * ValKamatica) / 100, 2)
            If DT.Rows(i).Item("KAMATA") < 0D Then DT.Rows(i).Item("KAMATA") = 0D
        Next i
        cPartner.Dispose()

        DT.AcceptChanges()

        'Rashodavanje avansnih uplata od koji se dani ne obracunavaju
        For i = 0 To DT.Rows.Count - 1
            If DT.Rows(i).Item("VRSTA") = 0 Then
                ' A document whose balance was fully covered by allocations keeps no days or
                ' interest of its own; its interest then appears only on its VRSTA 1 rows.
                If DT.Rows(i).Item("SALDO") = 0 Then
                    DT.Rows(i).Item("DANI") = 0
                    DT.Rows(i).Item("KAMATA") = 0D
                End If
            End If
        Next
        DT.AcceptChanges()

        'Sad se prikazuje samo kamata tamo gdje se treba izvrsiti obracun

        If rgVrsta.EditValue = 1S Then
            For i = DT.Rows.Count - 1 To 0 Step -1
                If DT.Rows(i).Item("VRSTA") = 1 Then
                    DT.Rows(i).Item("DANI") = 0
                    DT.Rows(i).Item("KAMATA") = 0D
                End If
            Next
            DT.AcceptChanges()
        ElseIf rgVrsta.EditValue = 2S Then
            For i = DT.Rows.Count - 1 To 0 Step -1
                If DT.Rows(i).Item("VRSTA") = 0 Then
                    DT.Rows(i).Item("DANI") = 0
                    DT.Rows(i).Item("KAMATA") = 0D
                End If
            Next
            DT.AcceptChanges()
        End If

        'Prema preko
        If spinPreko.EditValue > 0D Then
            For i = DT.Rows.Count - 1 To 0 Step -1
                If DT.Rows(i).Item("DANITOTAL") <= spinPreko.EditValue Then
                    DT.Rows(i).Item("DANI") = 0
                    DT.Rows(i).Item("KAMATA") = 0D
                End If
            Next
            DT.AcceptChanges()
        End If

        'Prevodenje lookup vrijednosti
        For i = 0 To DT.Rows.Count - 1
            Select Case DT.Rows(i).Item("VRSTA")
                Case 0
                    DT.Rows(i).Item("VRSTANAZIV") = LR(1438)
                Case 1
                    DT.Rows(i).Item("VRSTANAZIV") = LR(1915)
            End Select
        Next
        DT.AcceptChanges()

        ' Rows dated before the lower date are removed, and so are rows whose interest is zero.
        ' The loop runs backwards so that RemoveAt does not shift rows that have not been checked
        ' yet.
        If chkOdDat.Checked Then
            For i = DT.Rows.Count - 1 To 0 Step -1
                If DT.Rows(i).Item("DATDOK") < deOdDat.EditValue Then
                    DT.Rows.RemoveAt(i)
                ElseIf DT.Rows(i).Item("KAMATA") = 0D Then
                    DT.Rows.RemoveAt(i)
                End If
            Next
            DT.AcceptChanges()
        End If

        GControl.DataSource = Nothing
        GControl.DataSource = DT

        ' GCPla stays bound to DT2, so this refresh shows the amounts left after the allocation.
        GCPla.RefreshDataSource()

    End Sub

End Class
