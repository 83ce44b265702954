' Shows a date's open items in a grid, lets the user tick rows, and turns the ticked amounts into
' payment order records. On load, captions are set and the grid is filled from
' clsZatvaranjeStavki.ZatvaranjeRacunaKupDob. Three extra columns hold the order amount and the
' partner's bank name and account, taken from the cached partner table. Ticking or unticking
' raises the selection's Changed event, which copies each selected row's open amount into VIRMAN
' and zeroes the others. Save groups ticked rows into consecutive runs by partner and calls Virman
' once per run with a non-zero total.
Imports LineWin
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Links
Imports System.Drawing.Printing
Imports LineWin.modMain
Public Class GKZatvaranjeDobVirmani
    ''' <summary>
    ''' Must be set by the caller before the form loads; it appears in the title and is the date
    ''' passed to the query.
    ''' </summary>
    Friend myNaDan As DateTime
    ''' <summary>
    ''' Passed unchanged as the fourth argument of the query in PopulateGV.
    ''' </summary>
    Friend myisPoDok As Boolean

    ''' <summary>
    ''' Declared WithEvents so selektiranO_Changed receives its Changed event; PopulateGV creates it
    ''' only once.
    ''' </summary>
    Private WithEvents selektiranO As GridCheckMarkSelection


#Region "Load, Close"

    Private Sub GKZatvaranjeDobVirmani_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGV()
    End Sub

#End Region

#Region "Helper Functions"

    Private Sub Resursi()
        ' The title is resource text followed by myNaDan as a short date in parentheses.
        Me.Text = LR(129, -1) & " (" & FormatDateTime(myNaDan, DateFormat.ShortDate) & ")"
        btnSave.Text = LR(508, 0)
        btnIzlaz.Text = LR(56, 1)
        cmdPrintaj.Text = LR(160, -1)

        colPartner.Caption = LR(181, -1)
        colNaziv.Caption = LR(497, -1)
        colRacun.Caption = LR(1522, -1)
        colDatum.Caption = LR(261, -1)
        colDPO.Caption = LR(933, -1)
        colDANI.Caption = LR(1615, -1)
        colIznos.Caption = LR(940, -1)
        colZatvoreno.Caption = LR(1183, -1)
        colOtvoreno.Caption = LR(1431, -1)
        colVirman.Caption = LR(129, -1)
        colBanka.Caption = LR(285, -1)
        colbankaRAcun.Caption = LR(1522, -1)
    End Sub

    Private Sub PopulateGV()
        Dim myDT As DataTable = New DataTable
        Dim Licitiraj As String = "SviSveSva"
        Dim SifraDecrypt As String = String.Empty
        ' The second query argument is the EncryptString result with SifraDecrypt's value put in
        ' front of it.
        Dim SQLdio2 As String = EncryptString(Licitiraj, SifraDecrypt)
        SQLdio2 = SifraDecrypt + SQLdio2

        myDT = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(myNaDan, SQLdio2, False, myisPoDok, False, False, 1, 0)
        ' These columns are not in the query result; VIRMAN starts at 0 on every row, so nothing
        ' is paid until the row is ticked.
        myDT.Columns.Add("VIRMAN", GetType(Decimal))
        myDT.Columns.Add("BANKA", GetType(String))
        myDT.Columns.Add("BANKARACUN", GetType(String))

        Dim myRow As DataRow
        For i = 0 To myDT.Rows.Count - 1
            myDT.Rows(i)("VIRMAN") = 0D
            ' Rows.Find looks up the row's PARTNER value as the cached table's primary key; a
            ' partner missing from the cache gets empty bank text instead of DBNull.
            myRow = classPartneri.cachePartneri.Rows.Find(myDT.Rows(i)("PARTNER"))
            If myRow IsNot Nothing Then
                myDT.Rows(i)("BANKA") = NullToPrazno(myRow("P_BANKANAZIV"))
                myDT.Rows(i)("BANKARACUN") = NullToPrazno(myRow("P_BANKARACUN"))
            Else
                myDT.Rows(i)("BANKA") = ""
                myDT.Rows(i)("BANKARACUN") = ""
            End If
        Next
        ' Marks the filled-in values as unchanged, so every row starts in the Unchanged state.
        myDT.AcceptChanges()

        GControl.DataSource = myDT
        myDT.Dispose()

        ' The flag keeps the check column from being added a second time if PopulateGV runs again.
        If dodaoSelekt = False Then
            selektiranO = New GridCheckMarkSelection(GView, False)
            ' The check column is shown first, with a fixed 30-pixel width, and can be filtered.
            selektiranO.CheckMarkColumn.VisibleIndex = 0
            selektiranO.CheckMarkColumn.Width = 30
            selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
            selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = True
            selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = True
            dodaoSelekt = True
        End If
    End Sub

#End Region

#Region "Save Data"

    Private dodaoSelekt As Boolean = False

#End Region

#Region "Izlaz"

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

#End Region

#Region "Save"

    ''' <summary>
    ''' Example: ticked rows in grid order A 100, A 50, B 30, A 20 give three orders: A 150, B 30
    ''' and A 20. A run closes only when the partner changes, so sorting the grid by partner merges
    ''' that partner's rows.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim myPartnerLast As String = ""
        Dim myStavkeLast As String = ""
        Dim myIznosLast As Decimal = 0

        ' Loops over the grid's row handles in the current display order.
        For i = 0 To GView.RowCount - 1
            Dim myRow As DataRow = GView.GetDataRow(i)
            ' The check state is read through the selection's unbound CheckMarkSelection field.
            Dim evaj As Object = GView.GetRowCellValue(i, "CheckMarkSelection")
            If evaj IsNot Nothing Then
                If CBool(evaj) = True Then
                    If myPartnerLast <> "" Then
                        If myPartnerLast <> myRow("PARTNER") Then
                            ' A run whose VIRMAN values sum to 0 is dropped without creating an
                            ' order.
                            If myIznosLast <> 0 Then
                                Virman(myPartnerLast, myStavkeLast, myIznosLast)
                            End If
                            myPartnerLast = myRow("PARTNER")
                            myStavkeLast = ""
                            myIznosLast = 0
                        End If
                    End If
                    myPartnerLast = myRow("PARTNER")
                    ' The invoice list starts with a space, e.g. " R1 R2".
                    myStavkeLast = myStavkeLast + " " & myRow("RACUN")
                    ' VIRMAN holds whatever selektiranO_Changed last set for this row.
                    myIznosLast = myIznosLast + myRow("VIRMAN")
                End If
            End If
        Next

        ' Flushes the final run, which the loop never closes.
        If myIznosLast <> 0 Then
            Virman(myPartnerLast, myStavkeLast, myIznosLast)
        End If

        ' The message and close happen even when no order was created.
        MsgBox("Virmani Kreirani")
        Me.Close()
    End Sub

#End Region

#Region "Print"

    Private Sub cmdPrintaj_Click(sender As Object, e As EventArgs) Handles cmdPrintaj.Click
        Dim applicationName As String = "Example EDI - " + GetFirma().FirmaIme
        Dim title As String = LR(109, -1)
        Dim copyrightWarning As String = My.Application.Info.Copyright
        Dim pageInfo As String = "[Page # of Pages #]"
        Dim userNameInfo As String = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". "

        ' Both branches replace the value set above; the current date and time are appended only
        ' when the firm's DatumNaDokumentima setting is on.
        If GetFirma().DatumNaDokumentima = True Then
            userNameInfo = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". " + Now()
        Else
            userNameInfo = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". "
        End If

        Dim headerFooter As PageHeaderFooter = TryCast(PrintableComponentLink1.PageHeaderFooter, PageHeaderFooter)

        headerFooter.Header.Content.Clear()
        headerFooter.Footer.Content.Clear()
        headerFooter.Footer.Content.AddRange(New String() {copyrightWarning, pageInfo, userNameInfo})
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

#End Region

#Region "Virman"

    ''' <summary>
    ''' Builds a one-row table with the payment order column layout, fills it from the firm and the
    ''' partner, and hands the row to classVirmani.Snimi.
    ''' </summary>
    Private Sub Virman(Sifra As String, Dok As String, Iznos As Decimal)
        Dim virmanTable As DataTable
        Dim virmanRow As DataRow
        virmanTable = New DataTable("DT")

        ' Keeps VI_SVRHA at most 127 characters: the 10-character "Uplata po " prefix plus up to
        ' 117 characters of invoice text.
        If Dok.Length > 117 Then
            Dok = Dok.Substring(0, 117)
        End If

        virmanTable.Columns.Add("VI_VIRMANID", GetType(Integer))
        virmanTable.Columns.Add("VI_UPLATIO", GetType(String))
        virmanTable.Columns.Add("VI_SVRHA", GetType(String))
        virmanTable.Columns.Add("VI_PRIM", GetType(String))
        virmanTable.Columns.Add("VI_MJESTO", GetType(String))
        virmanTable.Columns.Add("VI_DATUM", GetType(DateTime))
        virmanTable.Columns.Add("VI_RAC1", GetType(String))
        virmanTable.Columns.Add("VI_RAC2", GetType(String))
        virmanTable.Columns.Add("VI_KM", GetType(Decimal))
        virmanTable.Columns.Add("VI_HITNO", GetType(String))
        virmanTable.Columns.Add("VI_BPO", GetType(String))
        virmanTable.Columns.Add("VI_VRSTAU", GetType(String))
        virmanTable.Columns.Add("VI_VRSTAP", GetType(String))
        virmanTable.Columns.Add("VI_OPCINA", GetType(String))
        virmanTable.Columns.Add("VI_BUORG", GetType(String))
        virmanTable.Columns.Add("VI_PNB", GetType(String))
        virmanTable.Columns.Add("VI_OD", GetType(DateTime))
        virmanTable.Columns.Add("VI_DO", GetType(DateTime))
        virmanTable.Columns.Add("VI_TIPVIRMANA", GetType(String))
        virmanTable.Columns.Add("VI_SELECT", GetType(Boolean))
        virmanTable.Columns.Add("VI_TIP", GetType(String))

        virmanRow = virmanTable.NewRow
        ' The partner is loaded by its code and disposed once its fields have been copied, before
        ' the row is saved.
        Dim myPartner As classPartneri = New classPartneri(Sifra)

        virmanRow("VI_VIRMANID") = NewInt()
        virmanRow("VI_UPLATIO") = GetFirma.FirmaIme + "," + GetFirma.Adresa + "," + GetFirma.Tel
        virmanRow("VI_SVRHA") = "Uplata po " + Dok
        virmanRow("VI_PRIM") = myPartner.Naziv + "," + myPartner.Ulica + "," + myPartner.GradIme
        virmanRow("VI_MJESTO") = GetFirma.GradIme
        ' Today's date is formatted as short-date text and stored in the DateTime column.
        virmanRow("VI_DATUM") = FormatDateTime(Now, DateFormat.ShortDate)
        virmanRow("VI_RAC1") = GetFirma.RacunPlate
        virmanRow("VI_RAC2") = myPartner.BankaRacun

        ' The amount is formatted to two decimals before it is stored in the Decimal column.
        virmanRow("VI_KM") = FormatNumber(Iznos, 2)
        virmanRow("VI_HITNO") = ""
        virmanRow("VI_BPO") = ""
        virmanRow("VI_VRSTAU") = ""
        virmanRow("VI_VRSTAP") = ""
        virmanRow("VI_OPCINA") = ""
        virmanRow("VI_BUORG") = ""
        virmanRow("VI_PNB") = ""
        virmanRow("VI_OD") = DBNull.Value
        virmanRow("VI_DO") = DBNull.Value
        virmanRow("VI_TIPVIRMANA") = 0
        virmanRow("VI_SELECT") = BooleanUBit(True)
        virmanRow("VI_TIP") = LR(153, -1)
        myPartner.Dispose()
        classVirmani.Snimi(True, virmanRow)

    End Sub

#End Region

    ''' <summary>
    ''' Every row is rewritten on each change. For example, ticking a row with an open amount of 250
    ''' sets its VIRMAN to 250, and unticking it sets VIRMAN back to 0.
    ''' </summary>
    Private Sub selektiranO_Changed(sender As Object, e As EventArgs) Handles selektiranO.Changed
        For i = 0 To GView.RowCount - 1
            If selektiranO.IsRowSelected(i) = False Then
                GView.SetRowCellValue(i, colVirman, 0D)
            Else
                GView.SetRowCellValue(i, colVirman, GView.GetRowCellValue(i, colOtvoreno))
            End If
        Next

    End Sub
End Class
