Imports DevExpress.XtraPrinting
Public Class AnalizaRizikaReport
    Sub New(NizPartnera As String, NaDan As Date, isKupci As Boolean, isPoDok As Boolean, GrupaDo1 As Short, GrupaDo2 As Short, GrupaDo3 As Short, GrupaDo4 As Short, iSort As Byte, Grupa As String)

        ' This call is required by the designer.
        InitializeComponent()

        Dim dt1 As New DataTable   '0
        Dim dt2 As New DataTable   '1
        Dim ds As New DataSet
        Dim NazivPartnera As String = ""
        Dim i As Integer

        Dim partnerRow As DataRow
        Dim OJ1Row As DataRow

        Dim StrPartneri As String
        Dim StrVrati As String = String.Empty
        ' The value placed into StrVrati is joined in front of the encrypted text, and the result
        ' is the partner argument for the query.
        StrPartneri = modPomocneFunkcije.EncryptString(NizPartnera, StrVrati)
        StrPartneri = StrVrati & StrPartneri
        ds = clsZatvaranjeStavki.AnalizaRizika(StrPartneri, NaDan, isKupci, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4)
        ' OBRJED is filled for each row below and then used as the key to look up the unit name.
        ds.Tables(0).Columns.Add("OBRJED", GetType(System.String))

        Dim Pr As classPartneri
        For i = 0 To ds.Tables(0).Rows.Count - 1

            Pr = New classPartneri(ds.Tables(0).Rows(i)("Partner"))
            If Not Pr Is Nothing Then
                ds.Tables(0).Rows(i)("OBRJED") = Pr.ObrJed
                ' The UkupnoNezatvoreno column is overwritten with the partner's agreed DPO, which
                ' matches the caption set further down, and the footer field for this column is
                ' hidden.
                ds.Tables(0).Rows(i)("UkupnoNezatvoreno") = Pr.DogovoreniDPO
                ds.Tables(0).Rows(i)("PartnerNaziv") = ds.Tables(0).Rows(i)("PartnerNaziv") & " (" & Pr.TipPartnera & ")"
            Else
                ds.Tables(0).Rows(i)("OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
                ds.Tables(0).Rows(i)("UkupnoNezatvoreno") = 0
            End If

            ' Rows.Find needs a primary key on cacheObrJed; when no unit matches, the name keeps
            ' only the partner type suffix.
            OJ1Row = classObrJed.cacheObrJed.Rows.Find(ds.Tables(0).Rows(i)("OBRJED"))
            If Not OJ1Row Is Nothing Then
                NazivPartnera = ds.Tables(0).Rows(i)("PartnerNaziv") & " [" & modPomocneFunkcije.NullToPrazno((OJ1Row("OJ_NAZIV"))) & "]"
                ds.Tables(0).Rows(i)("PartnerNaziv") = NazivPartnera
            End If

            Pr.Dispose()
        Next

        ' Marks all edits as unchanged so the copies below carry no pending row state.
        ds.Tables(0).AcceptChanges()
        dt1 = ds.Tables(0).Copy
        dt2 = ds.Tables(1).Copy
        ds.Dispose()

        ' ToTable returns the view's rows as a new table in sorted order; an iSort other than 1 or
        ' 2 keeps the order returned by the query.
        If iSort = 1 Then 'Sort Po sifri partnera
            Dim dv5 As DataView = New DataView(dt1)
            dv5.Sort = "Partner"
            dt1.Dispose()
            dt1 = dv5.ToTable
            dv5.Dispose()
        ElseIf iSort = 2 Then 'Sort Po nazivu partnera
            Dim dv6 As DataView = New DataView(dt1)
            dv6.Sort = "PartnerNaziv"
            dt1.Dispose()
            dt1 = dv6.ToTable
            dv6.Dispose()
        End If

        ' An empty Grupa hides the group header; otherwise GRUPA is filled from the cached partner
        ' column of the same name. A partner missing from the cache, or a Grupa value outside the
        ' five handled names, leaves GRUPA as the query returned it.
        If Grupa = "" Then
            GroupHeader1.Visible = False
        Else
            For i = 0 To dt1.Rows.Count - 1
                partnerRow = classPartneri.cachePartneri.Rows.Find(dt1.Rows(i)("Partner"))
                If partnerRow IsNot Nothing Then
                    If Grupa = "G_GRADIME" Then
                        dt1.Rows(i)("GRUPA") = partnerRow("G_GRADIME")
                    ElseIf Grupa = "OJ_NAZIV" Then
                        dt1.Rows(i)("GRUPA") = partnerRow("OJ_NAZIV")
                    ElseIf Grupa = "K_KANTON" Then
                        dt1.Rows(i)("GRUPA") = partnerRow("K_KANTON")
                    ElseIf Grupa = "P_TIPPARTNERA" Then
                        dt1.Rows(i)("GRUPA") = partnerRow("P_TIPPARTNERA")
                    ElseIf Grupa = "CentralaKupca" Then
                        dt1.Rows(i)("GRUPA") = partnerRow("CentralaKupca")
                    End If
                End If
            Next
        End If

        DS_Reports1.Tables.Clear()
        ' A copy is added so that disposing dt1 next does not touch the bound table, and clearing
        ' first leaves only one table in DS_Reports1.
        DS_Reports1.Tables.Add(dt1.Copy)
        dt1.Dispose()

        'Header:
        txtTitle.Text = LR(2769, -1)
        txtSubTitle.Text = LR(104, -1) & ": " & FormatDateTime(NaDan, DateFormat.ShortDate)
        If isKupci Then
            lblPartner.Text = LR(495, -1) 'Kupci
        Else
            lblPartner.Text = LR(497, -1) 'Dobavlijaci
        End If
        lblNeosigurano.Text = LR(557, -1) & " " & LR(485, -1)   'Ukupno Neosigurano
        lblOsigurano.Text = LR(557, -1) & " " & LR(2453, -1)    'Ukupno Osigurano
        lblUkupnoNezatvoreno.Text = LR(933, -1)    'Ukupno Dogovoreni DPO
        fldP1_UkupnoNezatvoreno.Visible = False
        fldUkupnoNeztvorenoG.Visible = False
        fldUkupnoNeztvorenoR.Visible = False

        lblNedospjelo.Text = LR(721, -1) 'Nedospjelo
        ' Bucket captions come from the four limits; for example, 30, 60, 90 and 120 give 0-30,
        ' 31-60, 61-90, 91-120 and >120, plus a separate >30 column.
        lblDospjelo1.Text = LR(2386, -1) & " 0-" & GrupaDo1
        lblDospjelo31.Text = LR(2386, -1) & " " & (GrupaDo1 + 1) & "-" & GrupaDo2
        lblDospjelo61.Text = LR(2386, -1) & " " & (GrupaDo2 + 1) & "-" & GrupaDo3
        lblDospjelo91.Text = LR(2386, -1) & " " & (GrupaDo3 + 1) & "-" & GrupaDo4
        lblDospjelo121.Text = LR(2386, -1) & " >" & GrupaDo4
        lblDospjeloPreko30.Text = LR(2386, -1) & " >" & GrupaDo1
        lblPorezPos.Text = LR(823, -1) & " %"
        lblNeto.Text = LR(824, -1)
        lblUkupno.Text = LR(557, -1)
        ' Shows the date one month before NaDan; DateAdd clamps to the end of the month, so 31
        ' March becomes the last day of February.
        lblPrethodniMjesec.Text = LR(104, -1) & " " & FormatDateTime(DateAdd(DateInterval.Month, -1, NaDan), DateFormat.ShortDate)
        lblObrJed.Text = LR(1003, -1)
        'Report footer
        FixedResursi()
        ' Footer totals come from the first row of the second result table; when that table has no
        ' rows, every total shows a dash.
        If Not dt2 Is Nothing Then
            If dt2.Rows.Count > 0 Then
                fldP1_Neosigurano.Text = FormatNumber(dt2.Rows(0)("Neosigurano"), 2)
                fldP1_Osigurano.Text = FormatNumber(dt2.Rows(0)("Osigurano"), 2)
                fldP1_UkupnoNezatvoreno.Text = FormatNumber(dt2.Rows(0)("UkupnoNezatvoreno"), 2)

                fldP1_Nedospjelo.Text = FormatNumber(dt2.Rows(0)("Nedospjelo"), 2)
                fldP1_Dospjelo1.Text = FormatNumber(dt2.Rows(0)("Dospjelo1"), 2)
                fldP1_Dospjelo31.Text = FormatNumber(dt2.Rows(0)("Dospjelo31"), 2)
                fldP1_Dospjelo61.Text = FormatNumber(dt2.Rows(0)("Dospjelo61"), 2)
                fldP1_Dospjelo91.Text = FormatNumber(dt2.Rows(0)("Dospjelo91"), 2)
                fldP1_Dospjelo121.Text = FormatNumber(dt2.Rows(0)("Dospjelo121"), 2)
                fldP1_DospjeloPreko30.Text = FormatNumber(dt2.Rows(0)("DospjeloPreko30"), 2)
                fldP1_Neto.Text = FormatNumber(dt2.Rows(0)("Neto"), 2)
            Else
                fldP1_Neosigurano.Text = "-"
                fldP1_Osigurano.Text = "-"
                fldP1_UkupnoNezatvoreno.Text = "-"

                fldP1_Nedospjelo.Text = "-"
                fldP1_Dospjelo1.Text = "-"
                fldP1_Dospjelo31.Text = "-"
                fldP1_Dospjelo61.Text = "-"
                fldP1_Dospjelo91.Text = "-"
                fldP1_Dospjelo121.Text = "-"
                fldP1_DospjeloPreko30.Text = "-"
                fldP1_Neto.Text = "-"

            End If
        End If
    End Sub
    Private Sub FixedResursi()
        'Footer:
        'Moja firma:
        txtMojaFirma.Text = GetFirma.FirmaIme
        'Copy Right:
        txtCopyRight.Text = My.Application.Info.Copyright
        'Vrijeme stampe i user
        If GetFirma.DatumNaDokumentima = True Then
            ' The current date and time are appended only when the company setting for dates on
            ' documents is on.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
