' Configures a DevExpress form that works in one of two modes, chosen by MyPosiljalac ("KUF" or
' "KIF"), and loads its grid and editors. Resursi sets captions through LR and shows or hides
' controls for the mode. The Populate methods fill the lookup and combo editors. PopulateGW reads
' the rows for the selected year and kind, derives display columns, and optionally filters them by
' month. cboGodine drives both Defaults and PopulateGW, so a year must be selected first, and
' cboVrsta must hold a value before PopulateGW converts it with CShort. Buttons hand off to other
' members of the form.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Templates
Imports DevExpress.Utils.Drawing
Imports DevExpress.Skins
Imports System.Drawing
Imports DevExpress.Data

Partial Public Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Rezursi "

    ''' <summary>
    ''' Sets every caption and label through LR, then adjusts the controls that differ between the
    ''' two modes.
    ''' </summary>
    Private Sub Resursi()

        ' A value other than "KUF" or "KIF" matches no case, so only the shared captions after End
        ' Select are set.
        Select Case MyPosiljalac
            Case "KUF"
                Me.Text = "KUF"
                Me.colPARTNER.Caption = LR(497)
                Me.colP_SIFRA.Caption = LR(497) & "#"
                Me.colPDV1.Caption = LR(2031) 'Ukupno
                Me.colPDV2.Caption = LR(2002) 'PDV
                Me.colPDV3.Caption = LR(2001) 'Dodatni izvan PDVa

                Me.lblPDV1.Text = LR(2031) 'Ukupno
                Me.lblPDV2.Text = LR(2002) 'PDV
                Me.lblPDV3.Text = LR(2001) 'Dodatni izvan PDVa

                ceIzvan.Visible = False
                ceUPDV.Visible = False
                ceProsireni.Visible = False
                LookUpVN.Visible = True
                lblVN.Visible = True
                picKIF.Visible = False
                ' picKIF is hidden in KUF mode, and picKUF takes over its position so the picture
                ' appears in the same place in both modes.
                picKUF.Location = picKIF.Location
                lblMjestoIzdavanja.Visible = False
                LookUpGrad.Visible = False
                cm_usporediGK.Visible = False
                ' Multi-row selection is on in KUF mode only. KIF turns it off further down.
                GView.OptionsSelection.MultiSelect = True
                cboVrsta.Visible = True
                gcJCI.Visible = False
            Case "KIF"
                Me.Text = "KIF"
                Me.colPARTNER.Caption = LR(495)
                Me.colP_SIFRA.Caption = LR(495) & "#"
                Me.colPDV1.Caption = LR(816) 'Osnovica
                Me.colPDV2.Caption = LR(1970) 'Porez
                Me.lblPDV1.Text = LR(816) 'Osnovica
                Me.lblPDV2.Text = LR(1970) 'Porez
                ' KIF has no third amount, so its column, label and check editor are hidden
                ' instead of captioned.
                Me.colPDV3.Visible = False
                Me.lblPDV3.Visible = False
                Me.cePDV3.Visible = False
                ceIzvan.Visible = True
                ceUPDV.Visible = True
                ceProsireni.Visible = True
                LookUpVN.Visible = False
                lblVN.Visible = False
                picKUF.Visible = False
                lblMjestoIzdavanja.Visible = True
                LookUpGrad.Visible = True
                lblMjestoIzdavanja.Text = LR(2160) 'Mjesto izdavanja
                lblMjestoIzdavanja.Location = New System.Drawing.Point(31, 236)
                LookUpGrad.Location = New System.Drawing.Point(140, 233)
                ' The city lookup is filled only in KIF mode, because only there is it visible.
                PopulateLookUpGrad()


                Me.cboVrsta.Visible = True
                GView.OptionsSelection.MultiSelect = False
                gcJCI.Visible = True
        End Select

        Me.colID.Caption = "ID"
        Me.colRBR.Caption = LR(481)
        Me.colDOK.Caption = LR(223)
        Me.colDATDOK.Caption = LR(261)
        Me.colIZNOS.Caption = LR(709)
        Me.colKNJIGA.Caption = LR(1971)
        Me.colKnjigaNaziv.Caption = LR(1971)
        Me.colOPIS.Caption = LR(182)
        Me.colDATNALOG.Caption = LR(443)
        Me.colGKM_OBRJED.Caption = LR(1003)
        Me.colNalog.Caption = LR(489)
        Me.colD_PDV.Caption = "D-PDV"
        Me.colDPDVNaziv.Caption = "D-PDV"
        Me.colGKM_GALRANIA.Caption = LR(290)
        Me.colOSN2.Caption = LR(816) & " 2" 'Osnovica 

        btnIzlaz.Text = LR(56)
        btnIzmjeni.Text = LR(158)
        btnPrintaj.Text = LR(160)
        GCStavka.Text = LR(1212) ' "Stavka kufa"
        btnSnimi.Text = LR(162)
        btnOtkazi.Text = LR(15)

        lblDok.Text = LR(223)
        lblDatum.Text = LR(261)
        lblIznos.Text = LR(709)
        lblOpis.Text = LR(182)
        lblKnjiga.Text = LR(1971)
        lblGalrania.Text = LR(290)

        GCPrint.Text = LR(160)
        btnPrintPrint.Text = LR(160)
        btnPrintOtkazi.Text = LR(15)
        lblOdDatuma.Text = LR(568)
        lblDoDatuma.Text = LR(569)
        lblKnjigaPrint.Text = LR(1971)
        lblVN.Text = LR(171)
        lblDPDV.Text = "D-PDV"

        ceIzvan.Text = LR(2090) 'Izvan PDV-a
        ceUPDV.Text = LR(3328) 'preknjiziti u PDV
        ceProsireni.Text = LR(2455) 'Prošireni prikaz

        cm_new.Text = LR(2333) 'Otvori novi
        cm_new_temp.Text = LR(409) 'Otvori novi na temelju
        cm_view.Text = LR(1189) 'Pregledaj pristigle 
        cm_brisi.Text = LR(159) 'Izbrisi
        cm_New_Multi.Text = LR(2333) & " (Multi)" 'Otvori novi (multi)
        cm_sumnjivi.Text = LR(2887) 'Boji sumnjive
        cm_usporediGK.Text = LR(2897) 'Usporedi sa GK-om
        cm_virmani.Text = LR(2978) 'Platni nalozi
        cm_email.Text = LR(423) 'Email
        cm_EmailSaListom.Text = LR(423) & "..." & LR(1328) 'Email sa listom...
    End Sub
#End Region
#Region " Defaults "

    Private Sub Defaults()
        ' Both date strings are built in day-month-year order, so CDate relies on the current
        ' culture reading that order. For a past year such as 2023, the range is 1-1-2023 to
        ' 31-12-2023. For the current year, the range ends today.
        deOdDatuma.EditValue = FormatDateTime(CDate("1-1-" + cboGodine.Text), DateFormat.ShortDate)
        If CDbl(cboGodine.Text) = Year(Now()) Then
            deDoDatuma.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
        Else
            deDoDatuma.EditValue = FormatDateTime(CDate("31-12-" + cboGodine.Text), DateFormat.ShortDate)
        End If
    End Sub
#End Region

#Region " PopulateGW "

    ''' <summary>
    ''' Fetches rows for mode, year and kind, adds BOJA and OSN2, and replaces code columns with
    ''' localized text. It numbers rows per year and recodes DOCFLAG. Then it applies the month
    ''' filter, binds GCC, and recolours rows when isBojaMode is on.
    ''' </summary>
    Private Sub PopulateGW()

        Dim dt As DataTable
        Dim i As Integer = 0
        Dim RbrIdx As Integer = 0
        Dim LastYear As Integer = -1
        Dim A As String
        Dim myPDV1ZaOD As Decimal = 0

        SetHourGlass(True)

        ' cboVrsta.EditValue holds one of the VM values from PopulateCBOVrsta, which sets it to 0
        ' by default.
        dt = classGKServisi.PopulateGridKufKif_Byte(MyPosiljalac, CShort(cboGodine.Text), CShort(cboVrsta.EditValue))

        If dt Is Nothing = False Then
            ' BOJA and OSN2 are not part of the fetched table. They are added here and filled for
            ' each row in the loop.
            dt.Columns.Add("BOJA", GetType(Int16))
            dt.Columns.Add("OSN2", GetType(Decimal))

            Dim DPDVIdx As Int16
            For i = 0 To dt.Rows.Count - 1
                'Boja
                dt.Rows(i)("BOJA") = 0
                ' P_TIP arrives as a numeric resource code and is replaced by its LR text.
                dt.Rows(i)("P_TIP") = LR(NullToInt32(dt.Rows(i)("P_TIP")))
                If MyPosiljalac = "KUF" Then
                    ' In KUF mode OSN2 = PDV1 − (PDV2 + PDV3) / 0.17, with each step rounded to 2
                    ' decimals. For example, PDV1 117, PDV2 17 and PDV3 0 give 17 / 0.17 = 100, so
                    ' OSN2 = 17.
                    myPDV1ZaOD = FMDec((dt.Rows(i)("PDV2") + dt.Rows(i)("PDV3")) / 0.17D, 2)
                    dt.Rows(i)("OSN2") = FMDec(dt.Rows(i)("PDV1") - myPDV1ZaOD, 2)
                Else
                    ' In KIF mode OSN2 is whatever IZNOS leaves after PDV1 and PDV2. For example,
                    ' 150 − 100 − 17 = 33.
                    dt.Rows(i)("OSN2") = dt.Rows(i)("IZNOS") - dt.Rows(i)("PDV1") - dt.Rows(i)("PDV2")
                End If
            Next
            ' Marks the first pass's edits as accepted, so every row is Unchanged before the
            ' second pass writes names, numbers and flags.
            dt.AcceptChanges()
            For i = 0 To dt.Rows.Count - 1
                'Naziv knjige
                dt.Rows(i)("KnjigaNaziv") = LR(CInt(dt.Rows(i)("KnjigaNaziv")))
                'D-PDV
                DPDVIdx = CShort(dt.Rows(i)("D_PDV"))
                ' KUF D_PDV codes start at 10, so the list index is the code minus 10, with values
                ' below 10 clamped to index 0. For example, code 13 gives index 3 and code 5 gives
                ' index 0. KIF uses the code directly as the index.
                If MyPosiljalac = "KUF" Then
                    DPDVIdx -= 10
                    If DPDVIdx < 0 Then DPDVIdx = 0
                    dt.Rows(i)("DPDVNaziv") = ListDPDVKUF(DPDVIdx)
                Else
                    dt.Rows(i)("DPDVNaziv") = ListDPDVKIF(DPDVIdx)
                End If
                'rbr
                If Year(CDate(dt.Rows(i)("DATNALOG"))) <> LastYear Then
                    RbrIdx = 1
                End If
                dt.Rows(i)("RBR") = RbrIdx
                RbrIdx += 1
                LastYear = Year(CDate(dt.Rows(i)("DATNALOG")))
                'DOCFLAG - Flag attached file
                If dt.Rows(i)("DOCFLAG") = 1 Then
                    A = System.IO.Path.GetExtension(CStr(dt.Rows(i)("GKM_DDC"))).ToLower
                    Select Case A
                        Case ".pdf"
                            dt.Rows(i)("DOCFLAG") = 4
                        Case ".jpg"
                            dt.Rows(i)("DOCFLAG") = 3
                        Case ".png"
                            dt.Rows(i)("DOCFLAG") = 3
                        Case ".doc"
                            dt.Rows(i)("DOCFLAG") = 6
                        Case ".docx"
                            dt.Rows(i)("DOCFLAG") = 6
                        Case ".xls"
                            dt.Rows(i)("DOCFLAG") = 2
                        Case ".xlsx"
                            dt.Rows(i)("DOCFLAG") = 2
                        Case ".zip"
                            dt.Rows(i)("DOCFLAG") = 7
                        Case ".rar"
                            dt.Rows(i)("DOCFLAG") = 7
                        Case Else
                            dt.Rows(i)("DOCFLAG") = 5 'Unknown
                    End Select
                End If
            Next
        End If


        ' Month index 0 leaves all rows. Any other index keeps only rows whose MJESEC equals that
        ' index.
        If dt IsNot Nothing AndAlso cboMjesec.SelectedIndex > 0 Then
            Dim tempView As New DataView(dt.Copy)
            Try
                ' The filter runs on a view over a copy. If setting it throws, the message is
                ' shown and the method returns before the grid is rebound.
                tempView.RowFilter = "MJESEC=" & cboMjesec.SelectedIndex
            Catch E As Exception
                MsgBox(E.ToString)
                Exit Sub
            End Try
            dt.Dispose()
            dt = New DataTable
            ' ToTable builds a new table holding only the filtered rows, and that table replaces
            ' the full one.
            dt = tempView.ToTable

            tempView.Dispose()
        End If


        GCC.DataSource = dt
        If dt IsNot Nothing Then dt.Dispose()
        ' Recolouring has to run after each reload, because the rows are rebuilt and BOJA is reset
        ' to 0 above.
        If isBojaMode = True Then
            Call ObojiSumnjive()
        End If
        SetHourGlass(False)
    End Sub

#End Region

#Region " PopulateCBO "

    ''' <summary>
    ''' Loads the books for the mode (isKif is true for anything other than "KUF") into two lookups
    ''' that share one table.
    ''' </summary>
    Private Sub PopulateCBOKnjiga()
        Dim dt As New DataTable("KufKif")
        Dim CLS As New classGKSingle
        Dim isKif As Boolean = False
        If MyPosiljalac = "KUF" Then
            isKif = False
        Else
            isKif = True
        End If
        dt = classGKSingle.PopulateKUFKIF(isKif, False)
        CLS.Dispose()

        cboKnjiga.Properties.Columns.Clear()
        cboKnjiga.Properties.DataSource = dt
        cboKnjiga.Properties.ValueMember = "VM"
        cboKnjiga.Properties.DisplayMember = "DM"
        Dim Naziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(1971), 200)
        cboKnjiga.Properties.Columns.Add(Naziv)
        cboKnjiga.EditValue = Nothing

        ' The extra row with VM 0 is inserted after cboKnjiga was bound. Because both lookups use
        ' the same DataTable, cboKnjiga also lists it.
        Dim newRed As DataRow = dt.NewRow
        newRed("VM") = CShort(0)
        newRed("DM") = LR(2087) 'SVE
        If MyPosiljalac = "KUF" Then
            newRed("TIP") = 153
        Else
            newRed("TIP") = 152
        End If

        dt.Rows.InsertAt(newRed, 0)

        cboKnjigaPrint.Properties.Columns.Clear()
        cboKnjigaPrint.Properties.DataSource = dt
        cboKnjigaPrint.Properties.ValueMember = "VM"
        cboKnjigaPrint.Properties.DisplayMember = "DM"
        Naziv = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(1971), 200)
        cboKnjigaPrint.Properties.Columns.Add(Naziv)
        cboKnjigaPrint.EditValue = Nothing

        dt.Dispose()

        ' The print lookup starts on VM 0, the row labelled with LR(2087) that was inserted at the
        ' top.
        cboKnjigaPrint.EditValue = CShort(0)

    End Sub

    ''' <summary>
    ''' Binds the VN lookup to the table from classVrsteNaloga. Its column caption comes from
    ''' LR(489).
    ''' </summary>
    Private Sub PopulateVN()

        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(False, True)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        Dim Naziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489), 200)
        LookUpVN.Properties.Columns.Add(Naziv)
        ' The lookup starts with the value "%" and shows the row whose VM matches it.
        LookUpVN.EditValue = "%"

    End Sub


    ''' <summary>
    ''' Fills the year combo from classGKDnevni and selects the first entry. With no years nothing
    ''' is selected, and the code reading cboGodine.Text as a number then has no value to convert.
    ''' </summary>
    Private Sub PopulateGodine()
        Dim godineKufKif() As String

        cboGodine.Properties.Items.Clear()
        godineKufKif = classGKDnevni.PopulateCboGodineKufKif
        If godineKufKif.Length > 0 Then
            For Each s As String In godineKufKif
                cboGodine.Properties.Items.Add(s)
            Next
            cboGodine.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills cboMjesec from nizMjeseci and picks a default month. The selected index is also the
    ''' MJESEC value that PopulateGW filters on.
    ''' </summary>
    Private Sub PopulateMjesec()
        Dim Mjesec As Int16

        cboMjesec.Properties.Items.Clear()
        For Each s As String In nizMjeseci
            cboMjesec.Properties.Items.Add(s)
        Next
        cboMjesec.SelectedIndex = 0

        ' After the 10th of the month the current month is preselected, otherwise the previous
        ' one. For example, 15 March gives index 3 and 5 March gives 2. Up to 10 January the index
        ' is 0, which means no filter.
        If DatePart(DateInterval.Day, Now) > 10 Then
            Mjesec = Month(Now)
        Else
            Mjesec = (Month(Now) - 1)
        End If
        ' An index past the end of the list throws here, and the exception is swallowed, leaving
        ' index 0 selected.
        Try
            cboMjesec.SelectedIndex = Mjesec
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lists the D-PDV texts for the mode. Each item's position matches the index PopulateGW
    ''' derives from D_PDV, which is 10 lower than the code in KUF mode.
    ''' </summary>
    Private Sub PopulateComboDPDV()
        Dim i As Integer
        If MyPosiljalac = "KUF" Then
            For i = 0 To ListDPDVKUF.Count - 1
                Me.ComboDPDV.Properties.Items.Add(ListDPDVKUF(i).ToString)
            Next
            Me.ComboDPDV.Properties.DropDownRows = 9
        Else
            For i = 0 To ListDPDVKIF.Count - 1
                Me.ComboDPDV.Properties.Items.Add(ListDPDVKIF(i).ToString)
            Next
        End If
        ' Starts with no selection, so nothing is chosen until the user picks an entry.
        Me.ComboDPDV.SelectedIndex = -1
    End Sub


    ''' <summary>
    ''' Builds the kind lookup in memory. KUF offers VM 0 and 1, KIF offers 0 to 3. PopulateGW
    ''' passes the chosen VM to the fetch as a Short.
    ''' </summary>
    Private Sub PopulateCBOVrsta()

        Dim dt As New DataTable("VRSTA")
        Dim filaRed As DataRow

        dt.Columns.Add("VM", GetType(Int16))
        dt.Columns.Add("DM", GetType(String))

        If MyPosiljalac = "KUF" Then
            filaRed = dt.NewRow
            filaRed("VM") = CShort(0)
            filaRed("DM") = LR(1988) ' KUF bez javne nabave
            dt.Rows.Add(filaRed)
            filaRed = dt.NewRow
            filaRed("VM") = CShort(1)
            filaRed("DM") = LR(2009) ' KUF s javnom nabavom
            dt.Rows.Add(filaRed)
        Else
            filaRed = dt.NewRow
            filaRed("VM") = CShort(0)
            filaRed("DM") = LR(1989) ' KIF bez javne nabave
            dt.Rows.Add(filaRed)
            filaRed = dt.NewRow
            filaRed("VM") = CShort(1)
            filaRed("DM") = LR(1637) ' KIF s javnom nabavom - Ordinary
            dt.Rows.Add(filaRed)
            filaRed = dt.NewRow
            filaRed("VM") = CShort(2)
            filaRed("DM") = LR(253) ' REVIEW MATERIJAL
            dt.Rows.Add(filaRed)
            filaRed = dt.NewRow
            filaRed("VM") = CShort(3)
            filaRed("DM") = LR(2008) ' JCI
            dt.Rows.Add(filaRed)
        End If

        cboVrsta.Properties.DataSource = dt
        cboVrsta.Properties.ValueMember = "VM"
        cboVrsta.Properties.DisplayMember = "DM"
        Dim Naziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489), 200)
        cboVrsta.Properties.Columns.Add(Naziv)
        ' Kind 0 is the default for both modes, so PopulateGW always has a value to convert.
        cboVrsta.EditValue = CShort(0)
        dt.Dispose()
    End Sub

#End Region


    ''' <summary>
    ''' The button handlers only forward to form members. Both cancel buttons play "OTKAZ" through
    ''' Sviraj and call LockPanel(0).
    ''' </summary>
    Private Sub btnIzmjeni_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzmjeni.Click
        Izmjeni()

    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        PrintajUpitna()
    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Call Sviraj("IZLAZ")
        Me.Close()
    End Sub
    Private Sub btnSnimi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnOtkazi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        Call Sviraj("OTKAZ")
		LockPanel(0)

	End Sub

	Private Sub btnPrintOtkazi_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintOtkazi.Click
		Call Sviraj("OTKAZ")
		LockPanel(0)
	End Sub


	Private Sub btnPrintPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintPrint.Click
        Printaj()
	End Sub

#Region "Populate"

	''' <summary>
	''' Builds the options lookup in memory with IDs 0 to 10. The ID is the ValueMember, so code
	''' that reacts to a choice goes by these numbers, not by the displayed names.
	''' </summary>
	Private Sub PopulateComboOpcije()

		Dim dt As New DataTable("Opcije")
		dt.Columns.Add("ID", Type.GetType("System.Int16"))
		dt.Columns.Add("Naziv", Type.GetType("System.String"))

		Dim noviRed As DataRow

		noviRed = dt.NewRow
		noviRed("ID") = 0
		noviRed("Naziv") = LR(61) 'Nabavna kategorija
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 1
		noviRed("Naziv") = LR(62) 'SRM-2
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 2
		noviRed("Naziv") = LR(138) 'Vrsta troška
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 3
		noviRed("Naziv") = LR(2904) 'Mjesto izdavanja
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 4
		noviRed("Naziv") = LR(3233) 'Refresh GK
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 5
		noviRed("Naziv") = "Multiselect"
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 6
		noviRed("Naziv") = "Izmjena osnovice"
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 7
		noviRed("Naziv") = "Izmjena TD"
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 8
		noviRed("Naziv") = "Refresh TD"
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 9
		noviRed("Naziv") = "Izmjena D-PDV"
		dt.Rows.Add(noviRed)

		noviRed = dt.NewRow
		noviRed("ID") = 10
		noviRed("Naziv") = "Dodaj # na Selektirane"
		dt.Rows.Add(noviRed)

		cboOpcije.Properties.DataSource = dt
		cboOpcije.Properties.DisplayMember = "Naziv"
		cboOpcije.Properties.ValueMember = "ID"


		' The Naziv column is added each time this runs, and the existing columns are not cleared
		' first.
		Dim Naziv As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
		cboOpcije.Properties.Columns.Add(Naziv)

	End Sub

#End Region

End Class
