' Loads a workbook into the embedded spreadsheet control, turns the selected range into a
' DataTable of invoices, checks it, and posts it as journal rows through
' classGKDnevni.ImportNaloga. myPosiljalac chooses the mode: "KIF" reads partners from KUPAC and
' puts the invoice total on the debit side, and any other value reads DOBAVLJAC and mirrors the
' sides. It has to be set before the form loads, because Load, the schema lookup and Snimi all
' read it. In use, Load fills the lookups, btnBrowse loads a file and selects its data, and
' choosing an order type fills the order number and date. btnSnimi then runs Snimi on whatever
' range is selected at that moment, calls CallBackExcel if one is set, and closes the form.
Imports System.ComponentModel
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Export
Imports DevExpress.XtraEditors.Controls

Public Class GKImportKIF
    ''' <summary>
    ''' Window title; Load replaces it from myPosiljalac before Resursi copies it into Me.Text.
    ''' </summary>
    Dim myTitle As String = "Import KIF"
    ''' <summary>
    ''' Text shown unchanged in lblKonvencija; the caller sets it before showing the form.
    ''' </summary>
    Friend myKonvencija As String = ""
    ''' <summary>
    ''' Optional callback; when set, Snimi passes it the cleaned source table after a successful
    ''' import.
    ''' </summary>
    Friend CallBackExcel As ExcelDelegat = Nothing
    ''' <summary>
    ''' "KIF" selects the customer-invoice layout, and every other value is handled as the supplier
    ''' layout.
    ''' </summary>
    Friend myPosiljalac As String = "KIF"
    ''' <summary>
    ''' The order matters: the title must be chosen before Resursi reads it, and the lookups are
    ''' filled before the default date is set.
    ''' </summary>
    Private Sub GKImportKIF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If myPosiljalac = "KIF" Then
            myTitle = "Import KIF"
        Else
            myTitle = "Import KUF"
        End If

        Resursi()

        ' True limits the order-type list to active types.
        PopulateVN(True)
        ' The schema list is filtered by mode: 0 for KIF, 1 otherwise.
        PopulateLookUpShema()

        deDatumNaloga.EditValue = FMDT(Now, DateFormat.ShortDate)

    End Sub
    ''' <summary>
    ''' Captions come from LR resource lookups by number; only lblKonvencija shows caller-supplied
    ''' text.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = myTitle
        btnSnimi.Text = LR(16, 0)
        btnIzlaz.Text = LR(15, 0)

        lbldatoteka.Text = LR(2078, -1)
        lblKonvencija.Text = myKonvencija

        GCNalog.Text = LR(489, -1)
        lblVN.Text = LR(171, -1) & ":"
        lblBrojNaloga.Text = LR(455, -1) & ":"
        lblDatumNaloga.Text = LR(443, -1) & ":"
        lblShemaKnjizenja.Text = LR(1184, -1)
    End Sub
    ''' <summary>
    ''' Each call appends another DM column to the dropdown, so Load calls it only once.
    ''' </summary>
    Private Sub PopulateVN(bSamoAktivne As Boolean)
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        Dim loColumn1 = New LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(loColumn1)
    End Sub
    ''' <summary>
    ''' The VM key picked here is later looked up in classGKDnevni.cacheSchema to get the three
    ''' accounts SH_KONTO1..3.
    ''' </summary>
    Private Sub PopulateLookUpShema()
        If (myPosiljalac = "KIF") Then
            LookUpEditShema.Properties.DataSource = classGKDnevni.PopulateLookUpShemaAll(True, 0)
        Else
            LookUpEditShema.Properties.DataSource = classGKDnevni.PopulateLookUpShemaAll(True, 1)
        End If
        LookUpEditShema.Properties.ValueMember = "VM"
        LookUpEditShema.Properties.DisplayMember = "DM"
        Dim loColumn1 = New LookUpColumnInfo("DM", "", 200)
        LookUpEditShema.Properties.Columns.Add(loColumn1)
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        Snimi()
    End Sub
    ''' <summary>
    ''' Selecting the whole used range means Snimi, which works only on the current selection, takes
    ''' every filled cell unless the user narrows the selection.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click

        RennovelExcel.LoadDocument()
        Dim rangeOfData As CellRange = RennovelExcel.Document.Worksheets.ActiveWorksheet.GetDataRange()
        RennovelExcel.Document.Worksheets.ActiveWorksheet.Selection = rangeOfData
        ' Resetting DialogResult keeps a modally shown form open after browsing.
        Me.DialogResult = Windows.Forms.DialogResult.None

    End Sub
    ''' <summary>
    ''' Runs in stages: header checks, sheet-to-table export, required and optional column checks,
    ''' trimming, per-row validation, payload building and import. Any stage that collects errors
    ''' shows them in one warning and returns before the import.
    ''' </summary>
    Private Sub Snimi()
        Dim greska As String = ""
        Dim dr As DataRow
        Dim ir As Integer = 0
        Dim drTemp As DataRow

        Dim s As String = ""
        Dim k As String = ""
        Dim v As Integer = 0

        ' Errors are collected, not shown at once, so the header and column problems appear
        ' together in the check after the optional columns.
        If txtBrojNaloga.Text = "" Then greska &= "Nedostaje Broj Naloga" & vbNewLine
        If LookUpVN.Text = "" Then greska &= "Nedostaje Vrsta Naloga" & vbNewLine
        If deDatumNaloga.EditValue Is Nothing Then greska &= "Nedostaje Datum Naloga" & vbNewLine
        If LookUpEditShema.Text = "" Then greska &= "Nedostaje Šema" & vbNewLine

        ' The first row of the selection is used as column names, so a selection that doesn't
        ' start at the header row gives the wrong column names.
        Dim worksheet As Worksheet = RennovelExcel.Document.Worksheets.ActiveWorksheet
        Dim rngData As CellRange = worksheet.Selection

        Dim dt As DataTable = New DataTable("ExportPodataka")
        dt = worksheet.CreateDataTable(rngData, True)

        ' The selection still includes the header row, so vType is the type of the header cell.
        ' Any data cell of a different type (for example a number under a text header) makes the
        ' column String. Later steps treat values as text anyway (Trim, IsDate, IsNumeric).
        For iColumn As Int32 = 0 To rngData.ColumnCount - 1
            Dim vType As CellValueType = rngData(0, iColumn).Value.Type

            For iRow As Int32 = 1 To rngData.RowCount - 1
                Dim vTemp As CellValueType = rngData(iRow, iColumn).Value.Type

                If vType <> vTemp Then
                    dt.Columns(iColumn).DataType = GetType(String)
                    Exit For
                End If
            Next iRow
        Next iColumn
        ' The exporter fills dt with the cell values using the column types fixed above.
        ' Conversion failures go to the handler below, which stores Nothing and continues instead
        ' of stopping the export.
        Dim exporter1 As DataTableExporter = worksheet.CreateDataTableExporter(rngData, dt, True)
        AddHandler exporter1.CellValueConversionError, AddressOf exporter_CellValueConversionError
        exporter1.Export()
        ' CreateDataTable returned a new table, so the name given at construction is set again.
        dt.TableName = "ExportPodataka"

        ' Column names must match the header text exactly; the partner column depends on the mode.
        If myPosiljalac = "KIF" Then
            If Not dt.Columns.Contains("KUPAC") Then greska &= "Nedostaje kolona KUPAC" & vbNewLine
        Else
            If Not dt.Columns.Contains("DOBAVLJAC") Then greska &= "Nedostaje kolona DOBAVLJAC" & vbNewLine
        End If

        If Not dt.Columns.Contains("FAKTURA") Then greska &= "Nedostaje kolona FAKTURA" & vbNewLine
        If Not dt.Columns.Contains("DATUM") Then greska &= "Nedostaje kolona DATUM" & vbNewLine
        If Not dt.Columns.Contains("DPO") Then greska &= "Nedostaje kolona DPO" & vbNewLine
        If Not dt.Columns.Contains("IZNOS") Then greska &= "Nedostaje kolona IZNOS" & vbNewLine
        If Not dt.Columns.Contains("OSNOVICA") Then greska &= "Nedostaje kolona OSNOVICA" & vbNewLine
        If Not dt.Columns.Contains("PDV") Then greska &= "Nedostaje kolona PDV" & vbNewLine

        ' A missing OBRJED column is added and filled for every row with the value from
        ' classObrJed.GetObrJedPrvuNasilno("").
        If Not dt.Columns.Contains("OBRJED") Then
            dt.Columns.Add("OBRJED", GetType(String))

            For ir = 0 To dt.Rows.Count - 1
                dt.Rows(ir)("OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
            Next
            dt.AcceptChanges()
        End If

        If Not dt.Columns.Contains("OPIS") Then
            dt.Columns.Add("OPIS", GetType(String))

            For ir = 0 To dt.Rows.Count - 1
                ' FAKTURA may still be missing here, because its error is only reported later, so
                ' OPIS stays empty in that case. Otherwise an invoice "R-15" gets the description
                ' "Faktura R-15".
                If dt.Columns.Contains("FAKTURA") Then dt.Rows(ir)("OPIS") = "Faktura " & dt.Rows(ir)("FAKTURA")
            Next
            dt.AcceptChanges()
        End If

        ' A missing PDVNE column defaults to 0 for every row; only the supplier mode reads it, as
        ' the output VAT base.
        If Not dt.Columns.Contains("PDVNE") Then
            dt.Columns.Add("PDVNE", GetType(System.Decimal))

            For ir = 0 To dt.Rows.Count - 1
                dt.Rows(ir)("PDVNE") = 0D
            Next
            dt.AcceptChanges()
        End If

        ' Stops here because everything below indexes the required columns directly.
        If greska <> "" Then
            WarningMessage(greska)
            Exit Sub
        End If
        '----------- sredivanje podataka
        For ir = 0 To dt.Rows.Count - 1
            If myPosiljalac = "KIF" Then
                dt.Rows(ir)("KUPAC") = dt.Rows(ir)("KUPAC").ToString.Trim
            Else
                dt.Rows(ir)("DOBAVLJAC") = dt.Rows(ir)("DOBAVLJAC").ToString.Trim
            End If
            dt.Rows(ir)("FAKTURA") = dt.Rows(ir)("FAKTURA").ToString.Trim
            dt.Rows(ir)("DATUM") = dt.Rows(ir)("DATUM").ToString.Trim
            dt.Rows(ir)("DPO") = dt.Rows(ir)("DPO").ToString.Trim
            dt.Rows(ir)("IZNOS") = dt.Rows(ir)("IZNOS").ToString.Trim
            dt.Rows(ir)("OSNOVICA") = dt.Rows(ir)("OSNOVICA").ToString.Trim
            dt.Rows(ir)("PDV") = dt.Rows(ir)("PDV").ToString.Trim
            dt.Rows(ir)("PDVNE") = dt.Rows(ir)("PDVNE").ToString.Trim

            dt.Rows(ir)("OBRJED") = dt.Rows(ir)("OBRJED").ToString.Trim
            dt.Rows(ir)("OPIS") = dt.Rows(ir)("OPIS").ToString.Trim
        Next
        dt.AcceptChanges()
        '------------------------- ispravnost podataka
        greska = ""
        ' Reported row numbers are ir + 2: one for the header row and one because sheet rows count
        ' from 1. For example, ir = 0 is reported as row 2, which matches the sheet when the
        ' selection starts at row 1.
        For ir = 0 To dt.Rows.Count - 1
            If myPosiljalac = "KIF" Then
                If NullToPrazno(dt.Rows(ir)("KUPAC")) = "" Then
                    greska &= "Nedostaje Kupac u redu:" & ir + 2 & vbNewLine
                Else
                    ' Rows.Find searches the cached partner table by its primary key, so the code
                    ' must exist in that cache exactly as typed after trimming.
                    drTemp = classPartneri.cachePartneri.Rows.Find(dt.Rows(ir)("KUPAC"))
                    If drTemp Is Nothing Then
                        greska &= "Neispravan KUPAC u redu:" & ir + 2 & vbNewLine
                    End If
                End If
            Else
                If NullToPrazno(dt.Rows(ir)("DOBAVLJAC")) = "" Then
                    greska &= "Nedostaje Dobavljac u redu:" & ir + 2 & vbNewLine
                Else
                    drTemp = classPartneri.cachePartneri.Rows.Find(dt.Rows(ir)("DOBAVLJAC"))
                    If drTemp Is Nothing Then
                        greska &= "Neispravan Dobavljac u redu:" & ir + 2 & vbNewLine
                    End If
                End If
            End If

            If NullToPrazno(dt.Rows(ir)("FAKTURA")) = "" Then
                greska &= "Nedostaje FAKTURA u redu:" & ir + 2 & vbNewLine
            End If
            If NullToPrazno(dt.Rows(ir)("DATUM")) = "" Then
                greska &= "Nedostaje DATUM u redu:" & ir + 2 & vbNewLine
            Else
                ' IsDate follows the current culture's date format, so dates are accepted or
                ' rejected by how they are written in text.
                If Not IsDate(dt.Rows(ir)("DATUM")) Then
                    greska &= "Neispravan DATUM u redu:" & ir + 2 & vbNewLine
                End If
            End If
            If NullToPrazno(dt.Rows(ir)("DPO")) = "" Then
                greska &= "Nedostaje DPO u redu:" & ir + 2 & vbNewLine
            Else
                If Not IsDate(dt.Rows(ir)("DPO")) Then
                    greska &= "Neispravan DPO u redu:" & ir + 2 & vbNewLine
                End If
            End If
            ' An empty amount becomes 0 and is accepted, while non-numeric text is an error;
            ' OSNOVICA, PDV and PDVNE follow the same rule.
            If NullToPrazno(dt.Rows(ir)("IZNOS")) = "" Then
                dt.Rows(ir)("IZNOS") = 0D
            Else
                If Not IsNumeric(dt.Rows(ir)("IZNOS")) Then
                    greska &= "Neispravan IZNOS u redu:" & ir + 2 & vbNewLine
                End If
            End If
            If NullToPrazno(dt.Rows(ir)("OSNOVICA")) = "" Then
                dt.Rows(ir)("OSNOVICA") = 0D
            Else
                If Not IsNumeric(dt.Rows(ir)("OSNOVICA")) Then
                    greska &= "Neispravan OSNOVICA u redu:" & ir + 2 & vbNewLine
                End If
            End If
            If NullToPrazno(dt.Rows(ir)("PDV")) = "" Then
                dt.Rows(ir)("PDV") = 0D
            Else
                If Not IsNumeric(dt.Rows(ir)("PDV")) Then
                    greska &= "Neispravan PDV u redu:" & ir + 2 & vbNewLine
                End If
            End If


            If NullToPrazno(dt.Rows(ir)("PDVNE")) = "" Then
                dt.Rows(ir)("PDVNE") = 0D
            Else
                If Not IsNumeric(dt.Rows(ir)("PDVNE")) Then
                    greska &= "Neispravan PDVNE u redu:" & ir + 2 & vbNewLine
                End If
            End If

            If NullToPrazno(dt.Rows(ir)("OBRJED")) = "" Then
                greska &= "Nedostaje OBRJED u redu:" & ir + 2 & vbNewLine
            Else
                ' The unit of measure must exist as a key in the classObrJed cache, including the
                ' default supplied above.
                drTemp = classObrJed.cacheObrJed.Rows.Find(dt.Rows(ir)("OBRJED"))
                If drTemp Is Nothing Then
                    greska &= "Neispravan OBRJED u redu:" & ir + 2 & vbNewLine
                End If
            End If
        Next
        dt.AcceptChanges()

        If greska <> "" Then
            WarningMessage(greska)
            Exit Sub
        End If

        '------------- payload
        Dim dtpayload As New DataTable("DT")
        dtpayload.Columns.Add("GKM_ID", GetType(System.Int32))
        dtpayload.Columns.Add("GKM_KONTO", GetType(System.String))
        dtpayload.Columns.Add("GKM_PARTNER", GetType(System.String))
        dtpayload.Columns.Add("GKM_VN", GetType(System.String))
        dtpayload.Columns.Add("GKM_NALOG", GetType(System.String))
        dtpayload.Columns.Add("GKM_DATNALOG", GetType(System.DateTime))
        dtpayload.Columns.Add("GKM_DOK", GetType(System.String))
        dtpayload.Columns.Add("GKM_DATDOK", GetType(System.DateTime))
        dtpayload.Columns.Add("GKM_DUGUJE", GetType(System.Decimal))
        dtpayload.Columns.Add("GKM_POTRAZUJE", GetType(System.Decimal))
        dtpayload.Columns.Add("GKM_OPIS", GetType(System.String))
        dtpayload.Columns.Add("GKM_DPO", GetType(System.DateTime))
        dtpayload.Columns.Add("GKM_OBRJED", GetType(System.String))
        dtpayload.Columns.Add("GKM_PROTUKONTO", GetType(System.String))
        dtpayload.Columns.Add("GKM_PDVOSNOVICAIZLAZ", GetType(System.Decimal))
        dtpayload.Columns.Add("GKM_PDVOSNOVICAULAZ", GetType(System.Decimal))
        dtpayload.Columns.Add("GKM_PDVIZNOS", GetType(System.Decimal))
        dtpayload.Columns.Add("GKM_PDVKNJIGA", GetType(System.Decimal))
        dtpayload.Columns.Add("GKM_GRADID", GetType(System.Decimal))

        dtpayload.Columns.Add("GKM_GALRANIA", GetType(System.String))
        dtpayload.Columns.Add("GKM_GALRANIA2", GetType(System.String))
        dtpayload.Columns.Add("GKM_VRSTAUNOSA", GetType(System.Int32))
        '------------- generisanje
        For ir = 0 To dt.Rows.Count - 1
            ' With a FLEX1 column, every generated row gets entry type 6 and carries FLEX1/FLEX2
            ' in GKM_GALRANIA/GKM_GALRANIA2. Without it, the type is 0 and both stay empty.
            If dt.Columns.Contains("FLEX1") Then
                v = 6
                s = ""
                k = ""
                If dt.Columns.Contains("FLEX1") Then
                    s = NullToPrazno(dt.Rows(ir)("FLEX1"))
                Else
                    s = ""
                End If
                If dt.Columns.Contains("FLEX2") Then
                    k = NullToPrazno(dt.Rows(ir)("FLEX2"))
                Else
                    k = ""
                End If
            Else
                s = ""
                k = ""
                v = 0
            End If

            '------------ dugovna
            dr = dtpayload.NewRow
            ' IDs are offset by row kind: 1000+ir, 2000+ir and 3000+ir. Invoice 0 therefore gives
            ' 1000, 2000 and 3000, and the IDs stay distinct only while the sheet has at most 1000
            ' rows.
            dr("GKM_ID") = 1000 + ir
            ' The schema row is looked up again for each generated row; a schema text with no
            ' matching key leaves drTemp as Nothing.
            drTemp = classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)
            dr("GKM_KONTO") = drTemp("SH_KONTO1")
            If myPosiljalac = "KIF" Then
                dr("GKM_PARTNER") = dt.Rows(ir)("KUPAC")
            Else
                dr("GKM_PARTNER") = dt.Rows(ir)("DOBAVLJAC")
            End If
            dr("GKM_VN") = LookUpVN.EditValue
            dr("GKM_NALOG") = txtBrojNaloga.Text
            dr("GKM_DATNALOG") = deDatumNaloga.EditValue
            dr("GKM_DOK") = dt.Rows(ir)("FAKTURA")
            dr("GKM_DATDOK") = dt.Rows(ir)("DATUM")


            ' The first row carries the invoice total on SH_KONTO1: debit for KIF, credit
            ' otherwise. Take IZNOS 120, OSNOVICA 100 and PDV 20 in KIF mode: this row debits 120,
            ' the second credits 100 and the third credits 20, so the entry balances.
            If myPosiljalac = "KIF" Then
                dr("GKM_DUGUJE") = FMDec(dt.Rows(ir)("IZNOS"), 2)
                dr("GKM_POTRAZUJE") = 0D
            Else
                dr("GKM_DUGUJE") = 0D
                dr("GKM_POTRAZUJE") = FMDec(dt.Rows(ir)("IZNOS"), 2)
            End If

            dr("GKM_OPIS") = dt.Rows(ir)("OPIS")
            dr("GKM_DPO") = dt.Rows(ir)("DPO")
            dr("GKM_OBRJED") = dt.Rows(ir)("OBRJED")
            dr("GKM_PROTUKONTO") = ""
            ' Only the first row carries VAT data. KIF puts OSNOVICA into the output base. The
            ' other mode puts PDVNE into the output base and OSNOVICA into the input base. Both
            ' modes store PDV as the VAT amount.
            If myPosiljalac = "KIF" Then
                dr("GKM_PDVOSNOVICAIZLAZ") = FMDec(dt.Rows(ir)("OSNOVICA"), 2)
                dr("GKM_PDVOSNOVICAULAZ") = 0D
                dr("GKM_PDVIZNOS") = FMDec(dt.Rows(ir)("PDV"), 2)
            Else
                dr("GKM_PDVOSNOVICAIZLAZ") = FMDec(dt.Rows(ir)("PDVNE"), 2)
                dr("GKM_PDVOSNOVICAULAZ") = FMDec(dt.Rows(ir)("OSNOVICA"), 2)
                dr("GKM_PDVIZNOS") = FMDec(dt.Rows(ir)("PDV"), 2)
            End If

            ' The VAT book comes from the partner record, through its KIF or KUF field depending
            ' on the mode.
            If myPosiljalac = "KIF" Then
                drTemp = classPartneri.cachePartneri.Rows.Find(dt.Rows(ir)("KUPAC"))
                dr("GKM_PDVKNJIGA") = drTemp("P_PDVKNJIGAKIF")
            Else
                drTemp = classPartneri.cachePartneri.Rows.Find(dt.Rows(ir)("DOBAVLJAC"))
                dr("GKM_PDVKNJIGA") = drTemp("P_PDVKNJIGAKUF")
            End If


            dr("GKM_GRADID") = GetFirma().GradID
            dr("GKM_GALRANIA") = s
            dr("GKM_GALRANIA2") = k
            dr("GKM_VRSTAUNOSA") = v
            dtpayload.Rows.Add(dr)

            ' The second row posts the tax base on SH_KONTO2, always on the side opposite the
            ' first row.
            dr = dtpayload.NewRow
            dr("GKM_ID") = 2000 + ir

            drTemp = classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)
            dr("GKM_KONTO") = drTemp("SH_KONTO2")
            If myPosiljalac = "KIF" Then
                dr("GKM_PARTNER") = dt.Rows(ir)("KUPAC")
            Else
                dr("GKM_PARTNER") = dt.Rows(ir)("DOBAVLJAC")
            End If
            dr("GKM_VN") = LookUpVN.EditValue
            dr("GKM_NALOG") = txtBrojNaloga.Text
            dr("GKM_DATNALOG") = deDatumNaloga.EditValue
            dr("GKM_DOK") = dt.Rows(ir)("FAKTURA")
            dr("GKM_DATDOK") = dt.Rows(ir)("DATUM")
            If myPosiljalac = "KIF" Then
                dr("GKM_DUGUJE") = 0D
                dr("GKM_POTRAZUJE") = FMDec(dt.Rows(ir)("OSNOVICA"), 2)
            Else
                dr("GKM_DUGUJE") = FMDec(dt.Rows(ir)("OSNOVICA"), 2)
                dr("GKM_POTRAZUJE") = 0D
            End If
            dr("GKM_OPIS") = dt.Rows(ir)("OPIS")
            dr("GKM_DPO") = dt.Rows(ir)("DPO")
            dr("GKM_OBRJED") = dt.Rows(ir)("OBRJED")
            dr("GKM_PROTUKONTO") = ""
            ' The second and third rows get zeroed VAT fields, a fixed VAT book value and GradID
            ' 0, unlike the first row, which takes GradID from GetFirma.
            dr("GKM_PDVOSNOVICAIZLAZ") = 0D
            dr("GKM_PDVOSNOVICAULAZ") = 0D
            dr("GKM_PDVIZNOS") = 0D
            dr("GKM_PDVKNJIGA") = 1976
            dr("GKM_GRADID") = 0

            dr("GKM_GALRANIA") = s
            dr("GKM_GALRANIA2") = k
            dr("GKM_VRSTAUNOSA") = v
            dtpayload.Rows.Add(dr)


            ' The VAT row is created only when PDV, rounded to 2 decimals, is not zero; an invoice
            ' without VAT therefore gives two rows.
            If FMDec(dt.Rows(ir)("PDV"), 2) <> 0 Then
                '---- PDV
                dr = dtpayload.NewRow
                ' The VAT amount is posted on SH_KONTO3 on the same side as the tax base.
                dr("GKM_ID") = 3000 + ir

                drTemp = classGKDnevni.cacheSchema.Rows.Find(LookUpEditShema.EditValue)
                dr("GKM_KONTO") = drTemp("SH_KONTO3")
                If myPosiljalac = "KIF" Then
                    dr("GKM_PARTNER") = dt.Rows(ir)("KUPAC")
                Else
                    dr("GKM_PARTNER") = dt.Rows(ir)("DOBAVLJAC")
                End If
                dr("GKM_VN") = LookUpVN.EditValue
                dr("GKM_NALOG") = txtBrojNaloga.Text
                dr("GKM_DATNALOG") = deDatumNaloga.EditValue
                dr("GKM_DOK") = dt.Rows(ir)("FAKTURA")
                dr("GKM_DATDOK") = dt.Rows(ir)("DATUM")
                If myPosiljalac = "KIF" Then
                    dr("GKM_DUGUJE") = 0D
                    dr("GKM_POTRAZUJE") = FMDec(dt.Rows(ir)("PDV"), 2)
                Else
                    dr("GKM_DUGUJE") = FMDec(dt.Rows(ir)("PDV"), 2)
                    dr("GKM_POTRAZUJE") = 0D
                End If
                dr("GKM_OPIS") = dt.Rows(ir)("OPIS")
                dr("GKM_DPO") = dt.Rows(ir)("DPO")
                dr("GKM_OBRJED") = dt.Rows(ir)("OBRJED")
                dr("GKM_PROTUKONTO") = ""
                dr("GKM_PDVOSNOVICAIZLAZ") = 0D
                dr("GKM_PDVOSNOVICAULAZ") = 0D
                dr("GKM_PDVIZNOS") = 0D
                dr("GKM_PDVKNJIGA") = 1976
                dr("GKM_GRADID") = 0

                dr("GKM_GALRANIA") = s
                dr("GKM_GALRANIA2") = k
                dr("GKM_VRSTAUNOSA") = v
                dtpayload.Rows.Add(dr)
            End If
        Next
        dtpayload.AcceptChanges()
        ' The payload is passed as table "DT" inside DataSet "DS", with the flags False and True.
        Dim ds As New DataSet("DS")
        ds.Tables.Add(dtpayload)
        classGKDnevni.ImportNaloga(ds, False, True)

        ' The callback gets the trimmed source table and an empty string, before both objects are
        ' disposed.
        If Not CallBackExcel Is Nothing Then
            CallBackExcel.Invoke(dt, "")
        End If

        ds.Dispose()
        dt.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the export going by storing Nothing for any cell that can't be converted to its column
    ''' type.
    ''' </summary>
    Private Sub exporter_CellValueConversionError(sender As Object, e As CellValueConversionErrorEventArgs)
        e.DataTableValue = Nothing
        e.Action = DataTableExporterAction.Continue
    End Sub

    ''' <summary>
    ''' Picking an order type proposes the next order number from classGKSingle.GetZadnjiNalog, and
    ''' clearing it empties both the number and the date.
    ''' </summary>
    Private Sub LookUpVN_Validating(sender As Object, e As CancelEventArgs) Handles LookUpVN.Validating
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
        Else
            txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(CStr(LookUpVN.EditValue))

            ' For a working year before the current one, the order date defaults to the last day
            ' of that year; otherwise it is today.
            If gUserGodina < Now.Year Then
                Try
                    ' CDate reads the string in the current culture, so the day-first form fails
                    ' where months come first, and the catch retries month-first.
                    deDatumNaloga.EditValue = FMDT(CDate("31/12/" & CInt(gUserGodina)), DateFormat.ShortDate)
                Catch ex As Exception
                    deDatumNaloga.EditValue = FMDT(CDate("12/31/" & CInt(gUserGodina)), DateFormat.ShortDate)
                End Try
            Else
                deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
            End If
        End If
    End Sub

End Class
