''' <summary>
''' Builds a customer or supplier open-items report whose work is all done in the constructor after
''' InitializeComponent, because it sets designer controls. It fetches rows from
''' clsZatvaranjeStavki.ZatvaranjeRacunaKupDob and matches each row to DTGRID by partner code. From
''' that match it fills a GRUPA column and appends the partner's city to NAZIV. It can then narrow
''' the rows to a date range through a DataView, load the result into DS_Reports1, and set the
''' captions, titles and footer text. The hourglass cursor is switched on at the start and off again
''' at the end.
''' </summary>
Public Class ZatvaranjeReport

    Public Sub New(ByVal NizPartnera As String, ByVal NaDan As Date, ByVal IsSin As Boolean, ByVal isKupci As Boolean, isPoDok As Boolean, ByVal DodatniFilter As Short, ByVal odDatum As Date, ByVal DoDatum As Date, ByVal BrojDana As Integer, Grupa As String, DTGRID As DataTable, jeLiRocnost As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        modPomocneFunkcije.SetHourGlass(True)
        Dim _dtRac As DataTable
        Dim sIzlazni As String
        Dim I As Integer = 0
        Dim G As Integer = 0
        Dim sTmp As String = String.Empty
        ' The partner list is encrypted, and the value sTmp holds after the call is put in front
        ' of the result.
        sIzlazni = modPomocneFunkcije.EncryptString(NizPartnera, sTmp)
        sIzlazni = sTmp & sIzlazni
        ' For maturity mode the data is taken as of DoDatum with a day count of 0; otherwise it is
        ' taken as of NaDan with BrojDana.
        If jeLiRocnost Then
            _dtRac = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(DoDatum, sIzlazni, isKupci, isPoDok, False, False, 1, 0)
        Else
            _dtRac = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(NaDan, sIzlazni, isKupci, isPoDok, False, False, 1, BrojDana)
        End If
        ' The default of "" means rows with no matching grid partner get an empty group rather
        ' than DBNull.
        _dtRac.Columns.Add("GRUPA", GetType(String))
        _dtRac.Columns("GRUPA").DefaultValue = ""

        If Grupa <> "" Then
            GroupHeader2.Visible = True
            ' Every result row is compared with every grid row. A partner listed twice in DTGRID
            ' gets its city appended twice and takes GRUPA from the last match.
            For I = 0 To _dtRac.Rows.Count - 1
                For G = 0 To DTGRID.Rows.Count - 1
                    If _dtRac.Rows(I)("PARTNER") = DTGRID.Rows(G)("P_SIFRA") Then
                        Select Case Grupa
                            Case "G_GRADIME"
                                _dtRac.Rows(I)("GRUPA") = DTGRID.Rows(G)("G_GRADIME")
                            Case "OJ_NAZIV"
                                _dtRac.Rows(I)("GRUPA") = DTGRID.Rows(G)("OJ_NAZIV")
                            Case "P_TIPPARTNERA"
                                _dtRac.Rows(I)("GRUPA") = DTGRID.Rows(G)("P_TIPPARTNERA")
                            Case "K_KANTON"
                                _dtRac.Rows(I)("GRUPA") = DTGRID.Rows(G)("K_KANTON")
                            Case "CentralaKupca"
                                _dtRac.Rows(I)("GRUPA") = DTGRID.Rows(G)("CentralaKupca")
                            ' An unrecognised Grupa name leaves GRUPA empty, but GroupHeader2 is
                            ' still shown.
                            Case Else
                                _dtRac.Rows(I)("GRUPA") = ""
                        End Select
                        ' For example, NAZIV "Alfa" with G_GRADIME "Mostar" becomes "Alfa Mostar".
                        _dtRac.Rows(I)("NAZIV") = _dtRac.Rows(I)("NAZIV") & " " & DTGRID.Rows(G)("G_GRADIME")
                    End If

                Next

            Next


        Else
            GroupHeader2.Visible = False

            For I = 0 To _dtRac.Rows.Count - 1
                For G = 0 To DTGRID.Rows.Count - 1
                    If _dtRac.Rows(I)("PARTNER") = DTGRID.Rows(G)("P_SIFRA") Then
                        _dtRac.Rows(I)("NAZIV") = _dtRac.Rows(I)("NAZIV") & " " & DTGRID.Rows(G)("G_GRADIME")
                    End If
                Next
            Next
        End If
        ' Commits the GRUPA and NAZIV edits before the rows are viewed or copied.
        _dtRac.AcceptChanges()
        ' A value of 1 filters on DPO and any other positive value filters on DATUM. Zero or a
        ' negative value skips both filtering and re-sorting.
        If DodatniFilter > 0 Then

            Dim dataView As DataView = New DataView(_dtRac)
            Dim filter As String = ""

            Dim yr As Integer = Year(odDatum)
            Dim mn As Integer = Month(odDatum)
            Dim dy As Integer = DateAndTime.Day(odDatum)
            If DodatniFilter = 1 Then
                ' Dates use invariant culture inside # delimiters, as DataView filter expressions
                ' need. The range runs from 00:00:00 on the first day to 23:59:59 on the last, so
                ' 5 Mar to 10 Mar keeps the whole of 10 Mar.
                filter = filter & (String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " (DPO >=#{0}#)", New DateTime(yr, mn, dy, 0, 0, 0)))
                yr = Year(DoDatum)
                mn = Month(DoDatum)
                dy = DateAndTime.Day(DoDatum)
                filter = filter & (String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " AND (DPO <=#{0}#)", New DateTime(yr, mn, dy, 23, 59, 59)))
                ' In maturity mode only rows whose X is 0 are kept.
                If jeLiRocnost Then filter = filter & " AND (X = 0)"
            Else
                filter = filter & (String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " (DATUM >=#{0}#)", New DateTime(yr, mn, dy, 0, 0, 0)))
                yr = Year(DoDatum)
                mn = Month(DoDatum)
                dy = DateAndTime.Day(DoDatum)
                filter = filter & (String.Format(System.Globalization.CultureInfo.InvariantCulture.DateTimeFormat, " AND (DATUM <=#{0}#)", New DateTime(yr, mn, dy, 23, 59, 59)))
            End If
            dataView.RowFilter = filter
            dataView.Sort = "PARTNER,DPO,RACUN"
            _dtRac.Dispose()
            ' ToTable creates a new table holding only the filtered rows in PARTNER, DPO, RACUN
            ' order, and it replaces the disposed original.
            _dtRac = dataView.ToTable
            dataView.Dispose()
        End If
        ' The dataset is emptied first so the report sees only this one table.
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(_dtRac.Copy)
        _dtRac.Dispose()


        lblRacun.Text = LR(1522, -1)
        lblDatum.Text = LR(261, -1)
        lblDPO.Text = LR(933, -1)
        lblDani.Text = LR(1615, -1)
        lblIznos.Text = LR(940, -1)
        lblZatvoreno.Text = LR(1183, -1)
        lblOtvoreno.Text = LR(1431, -1)
        lblKumulativ.Text = LR(2925, -1)

        If Not isKupci Then
            If jeLiRocnost Then
                txtTitle.Text = LR(2222, -1) & " - " & LR(153, -1)
                txtSubTitle.Text = LR(608, -1) & ":" & FMDT(odDatum, DateFormat.ShortDate) & " " & LR(609, -1) & " " & FMDT(DoDatum, DateFormat.ShortDate)
            Else
                txtTitle.Text = LR(1335, -1)
                txtSubTitle.Text = LR(104, -1) & ":" & NaDan
            End If
        Else
            If jeLiRocnost Then
                txtTitle.Text = LR(2222, -1) & " - " & LR(152, -1)
                txtSubTitle.Text = LR(608, -1) & ":" & FMDT(odDatum, DateFormat.ShortDate) & " " & LR(609, -1) & " " & FMDT(DoDatum, DateFormat.ShortDate)
            Else
                txtTitle.Text = LR(1334, -1)
                txtSubTitle.Text = LR(104, -1) & ":" & NaDan
            End If
        End If
        ' In summary mode the detail band and the date columns are hidden, and the first caption
        ' is widened to cover their space.
        If IsSin Then
            Detail.Visible = False
            lblDatum.Visible = False
            lblDPO.Visible = False
            lblRacun.Text = LR(452, -1)
            lblRacun.SizeF = New SizeF(332.7083!, 31.3125!)
        End If

        txtMojaFirma.Text = GetFirma().FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        ' When DatumNaDokumentima is set, the current date and time follow the user's first name
        ' and surname initial.
        If GetFirma().DatumNaDokumentima Then
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If


        modPomocneFunkcije.SetHourGlass(False)
    End Sub

End Class
