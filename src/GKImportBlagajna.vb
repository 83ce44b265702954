' Imports invoice rows from a spreadsheet selection into a ledger order, posting either customer
' rows (when myPosiljalac is "KIF") or supplier rows (any other value). Load sets captions, fills
' the order-type and scheme lookups and defaults the order date. Browse loads a workbook and
' selects its data range. Snimi turns the current selection into a DataTable, checks the order
' header, the required columns and every row against the partner and unit caches, then builds two
' or three ledger rows per invoice and passes them to classGKDnevni.ImportNaloga. The caller must
' set myKonvencija, CallBackExcel and myPosiljalac before the form loads, because Resursi reads
' myKonvencija during Load.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Spreadsheet
Imports System.ComponentModel
Imports DevExpress.Spreadsheet.Export

Public Class GKImportBlagajna

    ''' <summary>
    ''' Only a starting value: Load replaces it with "Import " plus a resource string before Resursi
    ''' copies it into the form caption.
    ''' </summary>
    Private myTitle As String = "Import KIF"
    ''' <summary>
    ''' Shown as-is in lblKonvencija by Resursi, so it has to be assigned before the form is shown.
    ''' </summary>
    Friend myKonvencija As String = ""
    ''' <summary>
    ''' Called at the end of a successful import with the checked and trimmed worksheet table and an
    ''' empty string; when Nothing, the import simply finishes without notifying anyone.
    ''' </summary>
    Friend CallBackExcel As ExcelDelegat = Nothing
    ''' <summary>
    ''' "KIF" selects the KUPAC column, puts IZNOS on the debit side and the base into the
    ''' output-base field; any other value uses DOBAVLJAC and mirrors every debit/credit side.
    ''' </summary>
    Friend myPosiljalac As String = "KIF"

    ''' <summary>
    ''' myTitle is set before Resursi runs because Resursi assigns Me.Text from it.
    ''' </summary>
    Private Sub GKImportBlagajna_Load(sender As Object, e As EventArgs) Handles Me.Load
        myTitle = "Import " + LR(151, -1)
        Resursi()
        PopulateVN(True)
        PopulateLookUpKonta()
        deDatumNaloga.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

#Region "Help Functions"
    Private Sub Resursi()
        Me.Text = myTitle
        btnSnimi.Text = LR(16, 0)
        btnIzlaz.Text = LR(15, 0)
        lbldatoteka.Text = LR(2078, -1)
        Me.lblKonvencija.Text = myKonvencija
        GCNalog.Text = LR(489, -1)
        lblVN.Text = LR(171, -1) + ":"
        lblBrojNaloga.Text = LR(455, -1) + ":"
        lblDatumNaloga.Text = LR(443, -1) + ":"
        lblKonto.Text = LR(552, -1) + ":"
    End Sub
    ''' <summary>
    ''' Each call appends another "DM" column to the lookup, so this runs once per form instance,
    ''' from Load.
    ''' </summary>
    Private Sub PopulateVN(ByVal bSamoAktivne As Boolean)
        ' Kada se pozove iz Revija tada kao bSamoAktivne treba proslijediti True-False
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        Dim vn As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(vn)
    End Sub
    ''' <summary>
    ''' Builds the scheme lookup from the cached accounts of type '151'. The code becomes the value
    ''' and "code - description" the display text; for example code 1200 with description X shows as
    ''' "1200 - X". Snimi later looks up this value in classGKDnevni.cacheSchema.
    ''' </summary>
    Private Sub PopulateLookUpKonta()
        Dim view As DataView
        view = New DataView(classKonta.cacheKonta)
        view.RowFilter = "K_TIPKONTA='151'"
        Dim dtKonta As New DataTable
        dtKonta = view.ToTable
        ' VM/DM are the member names the lookup binds to, matching the convention used by
        ' PopulateVN.
        dtKonta.Columns("K_KONTO").ColumnName = "VM"
        dtKonta.Columns("K_OPISKONTA").ColumnName = "DM"
        Dim i As Integer
        For i = 0 To dtKonta.Rows.Count - 1
            dtKonta.Rows(i)("DM") = dtKonta.Rows(i)("VM") & " - " & dtKonta.Rows(i)("DM")
        Next
        ' Marks the rewritten descriptions as original values so the copied table carries no
        ' pending edits.
        dtKonta.AcceptChanges()
        ' The lookup gets a copy, so disposing dtKonta at the end does not touch the bound data.
        LookUpEditKonta.Properties.DataSource = dtKonta.Copy
        LookUpEditKonta.Properties.ValueMember = "VM"
        LookUpEditKonta.Properties.DisplayMember = "DM"
        Dim opisKonta As New LookUpColumnInfo("DM", "", 200)
        LookUpEditKonta.Properties.Columns.Add(opisKonta)

        dtKonta.Dispose()
    End Sub

#End Region

#Region "Button Events"
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Call Snimi()
    End Sub
    ''' <summary>
    ''' LoadDocument without a path lets the user choose a file; the used data range is then
    ''' selected so Snimi imports the whole sheet unless the user narrows the selection.
    ''' </summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        RennovelExcel.LoadDocument()
        Dim cr As CellRange = RennovelExcel.Document.Worksheets.ActiveWorksheet.GetDataRange()
        RennovelExcel.Document.Worksheets.ActiveWorksheet.Selection = cr

        ' Resets any result set by the button so the dialog stays open after browsing.
        Me.DialogResult = Windows.Forms.DialogResult.None
    End Sub

#End Region

#Region "Snimi"
    ''' <summary>
    ''' Works in three passes that must stay in this order: header and column checks, per-row
    ''' checks, then building the ledger rows. Any error message stops the import before
    ''' ImportNaloga is called, so nothing is posted partially.
    ''' </summary>
    Private Sub Snimi()
        Dim sErr As String = ""
        Dim i As Integer = 0
        ' sa GK_SINGLE se ne moze pozvati GK_SINGLE.NewRow, NewSame ili NewDest, resetTable, Fill....
        Dim drowPartner As DataRow
        Dim flex1 As String = ""
        Dim flex2 As String = ""
        Dim vrstaunosa As Integer = 0
        ' Header errors are only collected here; they are shown together with the missing-column
        ' errors further down.
        If txtBrojNaloga.Text = "" Then sErr = sErr & "Nedostaje Broj Naloga" + vbCrLf
        If LookUpVN.Text = "" Then sErr = sErr & "Nedostaje Vrsta Naloga" + vbCrLf
        If deDatumNaloga.EditValue Is Nothing Then sErr = sErr & "Nedostaje Datum Naloga" + vbCrLf
        If LookUpEditKonta.Text = "" Then sErr = sErr & "Nedostaje Šema" + vbCrLf

        Dim wks As Worksheet = RennovelExcel.Document.Worksheets.ActiveWorksheet
        ' Create a cell range for the selected table
        Dim cr As CellRange = wks.Selection
        ' Create a DataTable
        Dim dtTabelaGK As New DataTable("ExportPodataka")
        ' True makes the first selected row the column names, so the required names below must
        ' appear exactly in that header row.
        dtTabelaGK = wks.CreateDataTable(cr, True)

        ' Change the type of problematic column to String
        For c As Integer = 0 To cr.ColumnCount - 1
            ' The first cell of each column is the header text. Any data cell of a different type,
            ' for example a numeric amount under a text header, turns the whole column into
            ' String, which avoids conversion failures on mixed columns.
            Dim type As CellValueType = cr.Item(0, c).Value.Type
            For j As Integer = 1 To cr.RowCount - 1

                If type <> cr.Item(j, c).Value.Type Then
                    dtTabelaGK.Columns(c).DataType = GetType(String)
                    Exit For
                End If
            Next
        Next
        ' Export the table data
        Dim exporter As DataTableExporter = wks.CreateDataTableExporter(cr, dtTabelaGK, True)
        ' Cells that still fail to convert are given no value instead of stopping the export; they
        ' then fail or default in the row checks.
        AddHandler exporter.CellValueConversionError, AddressOf exporter_CellValueConversionError
        exporter.Export()
        ' Restores the name, since the table returned by CreateDataTable replaced the one created
        ' with "ExportPodataka".
        dtTabelaGK.TableName = "ExportPodataka"

        ' The partner column depends on the direction: KUPAC for KIF, DOBAVLJAC otherwise.
        If myPosiljalac = "KIF" Then
            If Not dtTabelaGK.Columns.Contains("KUPAC") Then
                sErr = sErr & "Nedostaje kolona KUPAC" + vbCrLf
            End If
        Else
            If Not dtTabelaGK.Columns.Contains("DOBAVLJAC") Then
                sErr = sErr & "Nedostaje kolona DOBAVLJAC" + vbCrLf
            End If
        End If
        If Not dtTabelaGK.Columns.Contains("FAKTURA") Then
            sErr = sErr & "Nedostaje kolona FAKTURA" + vbCrLf
        End If
        If Not dtTabelaGK.Columns.Contains("DATUM") Then
            sErr = sErr & "Nedostaje kolona DATUM" + vbCrLf
        End If
        If Not dtTabelaGK.Columns.Contains("DPO") Then
            sErr = sErr & "Nedostaje kolona DPO" + vbCrLf
        End If
        If Not dtTabelaGK.Columns.Contains("IZNOS") Then
            sErr = sErr & "Nedostaje kolona IZNOS" + vbCrLf
        End If
        If Not dtTabelaGK.Columns.Contains("OSNOVICA") Then
            sErr = sErr & "Nedostaje kolona OSNOVICA" + vbCrLf
        End If
        If Not dtTabelaGK.Columns.Contains("PDV") Then
            sErr = sErr & "Nedostaje kolona PDV" + vbCrLf
        End If
        ' OBRJED, OPIS and PDVNE are optional: missing ones are added with defaults instead of
        ' being reported.
        If Not dtTabelaGK.Columns.Contains("OBRJED") Then
            dtTabelaGK.Columns.Add("OBRJED", GetType(String))
            For i = 0 To dtTabelaGK.Rows.Count - 1
                ' Every row gets the same unit, whatever classObrJed.GetObrJedPrvuNasilno returns
                ' for an empty argument.
                dtTabelaGK.Rows(i)("OBRJED") = classObrJed.GetObrJedPrvuNasilno("")
            Next
            dtTabelaGK.AcceptChanges()
        End If
        If Not dtTabelaGK.Columns.Contains("OPIS") Then
            dtTabelaGK.Columns.Add("OPIS", GetType(String))
            For i = 0 To dtTabelaGK.Rows.Count - 1
                ' The description is built from the invoice number, for example FAKTURA 105 gives
                ' "Faktura 105"; when FAKTURA is missing it stays empty, but that case is already
                ' reported and aborts below.
                If dtTabelaGK.Columns.Contains("FAKTURA") Then dtTabelaGK.Rows(i)("OPIS") = "Faktura " & dtTabelaGK.Rows(i)("FAKTURA")
            Next
            dtTabelaGK.AcceptChanges()
        End If
        If Not dtTabelaGK.Columns.Contains("PDVNE") Then
            dtTabelaGK.Columns.Add("PDVNE", GetType(Decimal))
            For i = 0 To dtTabelaGK.Rows.Count - 1
                dtTabelaGK.Rows(i)("PDVNE") = 0D
            Next
            dtTabelaGK.AcceptChanges()
        End If
        ' radi opisa:
        If sErr <> "" Then
            WarningMessage(sErr)
            Exit Sub
        End If

        ' trimovanje:
        For i = 0 To dtTabelaGK.Rows.Count - 1
            If myPosiljalac = "KIF" Then
                dtTabelaGK.Rows(i)("KUPAC") = dtTabelaGK.Rows(i)("KUPAC").ToString.Trim
            Else
                dtTabelaGK.Rows(i)("DOBAVLJAC") = dtTabelaGK.Rows(i)("DOBAVLJAC").ToString.Trim
            End If
            dtTabelaGK.Rows(i)("FAKTURA") = dtTabelaGK.Rows(i)("FAKTURA").ToString.Trim
            dtTabelaGK.Rows(i)("DATUM") = dtTabelaGK.Rows(i)("DATUM").ToString.Trim
            dtTabelaGK.Rows(i)("DPO") = dtTabelaGK.Rows(i)("DPO").ToString.Trim
            dtTabelaGK.Rows(i)("IZNOS") = dtTabelaGK.Rows(i)("IZNOS").ToString.Trim
            dtTabelaGK.Rows(i)("OSNOVICA") = dtTabelaGK.Rows(i)("OSNOVICA").ToString.Trim
            dtTabelaGK.Rows(i)("PDV") = dtTabelaGK.Rows(i)("PDV").ToString.Trim
            dtTabelaGK.Rows(i)("PDVNE") = dtTabelaGK.Rows(i)("PDVNE").ToString.Trim
            dtTabelaGK.Rows(i)("OBRJED") = dtTabelaGK.Rows(i)("OBRJED").ToString.Trim
            dtTabelaGK.Rows(i)("OPIS") = dtTabelaGK.Rows(i)("OPIS").ToString.Trim
        Next
        dtTabelaGK.AcceptChanges()

        ' da li postoje dobavljaci:
        sErr = ""
        For i = 0 To dtTabelaGK.Rows.Count - 1
            If myPosiljalac = "KIF" Then
                If NullToPrazno(dtTabelaGK.Rows(i).Item("KUPAC")) = "" Then
                    ' i + 2 turns the table index into the worksheet row when the selection starts
                    ' at sheet row 1 with its header: table row 0 is sheet row 2.
                    sErr = sErr & "Nedostaje Kupac u redu:" & (i + 2) & vbCrLf
                Else
                    ' Rows.Find searches the cache's primary key, so the partner code in the sheet
                    ' must match that key exactly.
                    drowPartner = classPartneri.cachePartneri.Rows.Find(dtTabelaGK.Rows(i).Item("KUPAC"))
                    If drowPartner Is Nothing Then sErr = sErr & "Neispravan KUPAC u redu:" & (i + 2) & vbCrLf
                End If
            Else
                If NullToPrazno(dtTabelaGK.Rows(i).Item("DOBAVLJAC")) = "" Then
                    sErr = sErr & "Nedostaje Dobavljac u redu:" & (i + 2) & vbCrLf
                Else
                    drowPartner = classPartneri.cachePartneri.Rows.Find(dtTabelaGK.Rows(i).Item("DOBAVLJAC"))
                    If drowPartner Is Nothing Then sErr = sErr & "Neispravan Dobavljac u redu:" & (i + 2) & vbCrLf
                End If
            End If
            If NullToPrazno(dtTabelaGK.Rows(i).Item("FAKTURA")) = "" Then
                sErr = sErr & "Nedostaje FAKTURA u redu:" & (i + 2) & vbCrLf
            End If
            If NullToPrazno(dtTabelaGK.Rows(i).Item("DATUM")) = "" Then
                sErr = sErr & "Nedostaje DATUM u redu:" & (i + 2) & vbCrLf
            ElseIf Not IsDate(dtTabelaGK.Rows(i).Item("DATUM")) Then
                sErr = sErr & "Neispravan DATUM u redu:" & (i + 2) & vbCrLf
            End If
            If NullToPrazno(dtTabelaGK.Rows(i).Item("DPO")) = "" Then
                sErr = sErr & "Nedostaje DPO u redu:" & (i + 2) & vbCrLf
            ElseIf Not IsDate(dtTabelaGK.Rows(i).Item("DPO")) Then
                sErr = sErr & "Neispravan DPO u redu:" & (i + 2) & vbCrLf
            End If
            ' Empty amounts are treated as 0 rather than reported; only non-numeric text is an
            ' error. The same rule applies to OSNOVICA, PDV and PDVNE.
            If NullToPrazno(dtTabelaGK.Rows(i).Item("IZNOS")) = "" Then
                dtTabelaGK.Rows(i).Item("IZNOS") = 0D
            ElseIf Not IsNumeric(dtTabelaGK.Rows(i).Item("IZNOS")) Then
                sErr = sErr & "Neispravan IZNOS u redu:" & (i + 2) & vbCrLf
            End If
            If NullToPrazno(dtTabelaGK.Rows(i).Item("OSNOVICA")) = "" Then
                dtTabelaGK.Rows(i).Item("OSNOVICA") = 0D
            ElseIf Not IsNumeric(dtTabelaGK.Rows(i).Item("OSNOVICA")) Then
                sErr = sErr & "Neispravan OSNOVICA u redu:" & (i + 2) & vbCrLf
            End If
            If NullToPrazno(dtTabelaGK.Rows(i).Item("PDV")) = "" Then
                dtTabelaGK.Rows(i).Item("PDV") = 0D
            ElseIf Not IsNumeric(dtTabelaGK.Rows(i).Item("PDV")) Then
                sErr = sErr & "Neispravan PDV u redu:" & (i + 2) & vbCrLf
            End If
            If NullToPrazno(dtTabelaGK.Rows(i).Item("PDVNE")) = "" Then
                dtTabelaGK.Rows(i).Item("PDVNE") = 0D
            ElseIf Not IsNumeric(dtTabelaGK.Rows(i).Item("PDVNE")) Then
                sErr = sErr & "Neispravan PDVNE u redu:" & (i + 2) & vbCrLf
            End If

            If NullToPrazno(dtTabelaGK.Rows(i).Item("OBRJED")) = "" Then
                sErr = sErr & "Nedostaje OBRJED u redu:" & (i + 2) & vbCrLf
            Else
                ' The unit must exist in classObrJed.cacheObrJed; the drowPartner variable is
                ' reused here only for the lookup result.
                drowPartner = classObrJed.cacheObrJed.Rows.Find(dtTabelaGK.Rows(i).Item("OBRJED"))
                If drowPartner Is Nothing Then sErr = sErr & "Neispravan OBRJED u redu:" & (i + 2) & vbCrLf
            End If

        Next
        dtTabelaGK.AcceptChanges()
        ' One bad row rejects the whole sheet, so the ledger rows below are built only from fully
        ' checked data.
        If sErr <> "" Then
            WarningMessage(sErr)
            Exit Sub
        End If
        ' Kreiranje Dataset-a
        Dim dtTmp As New DataTable("DT")
        dtTmp.Columns.Add("GKM_ID", GetType(Integer))
        dtTmp.Columns.Add("GKM_KONTO", GetType(String))
        dtTmp.Columns.Add("GKM_PARTNER", GetType(String))
        dtTmp.Columns.Add("GKM_VN", GetType(String))
        dtTmp.Columns.Add("GKM_NALOG", GetType(String))
        dtTmp.Columns.Add("GKM_DATNALOG", GetType(Date))
        dtTmp.Columns.Add("GKM_DOK", GetType(String))
        dtTmp.Columns.Add("GKM_DATDOK", GetType(Date))
        dtTmp.Columns.Add("GKM_DUGUJE", GetType(Decimal))
        dtTmp.Columns.Add("GKM_POTRAZUJE", GetType(Decimal))
        dtTmp.Columns.Add("GKM_OPIS", GetType(String))
        dtTmp.Columns.Add("GKM_DPO", GetType(Date))
        dtTmp.Columns.Add("GKM_OBRJED", GetType(String))
        dtTmp.Columns.Add("GKM_PROTUKONTO", GetType(String))
        dtTmp.Columns.Add("GKM_PDVOSNOVICAIZLAZ", GetType(Decimal))
        dtTmp.Columns.Add("GKM_PDVOSNOVICAULAZ", GetType(Decimal))
        dtTmp.Columns.Add("GKM_PDVIZNOS", GetType(Decimal))
        dtTmp.Columns.Add("GKM_PDVKNJIGA", GetType(Decimal))
        dtTmp.Columns.Add("GKM_GRADID", GetType(Decimal))
        dtTmp.Columns.Add("GKM_GALRANIA", GetType(String))
        dtTmp.Columns.Add("GKM_GALRANIA2", GetType(String))
        dtTmp.Columns.Add("GKM_VRSTAUNOSA", GetType(Integer))
        Dim drowTmp As DataRow
        For i = 0 To dtTabelaGK.Rows.Count - 1
            ' When a FLEX1 column is present, the entry kind becomes 6 and FLEX1/FLEX2 are copied
            ' into GKM_GALRANIA and GKM_GALRANIA2; otherwise the kind is 0 and both are empty.
            If dtTabelaGK.Columns.Contains("FLEX1") Then
                vrstaunosa = 6
                flex1 = ""
                flex2 = ""
                If dtTabelaGK.Columns.Contains("FLEX1") Then
                    flex1 = NullToPrazno(dtTabelaGK.Rows(i).Item("FLEX1"))
                Else
                    flex1 = ""
                End If
                'flex2
                If dtTabelaGK.Columns.Contains("FLEX2") Then
                    flex2 = NullToPrazno(dtTabelaGK.Rows(i).Item("FLEX2"))
                Else
                    flex2 = ""
                End If
            Else
                flex1 = ""
                flex2 = ""
                vrstaunosa = 0
            End If

            ' First row per invoice: the scheme's SH_KONTO1 carries the gross IZNOS together with
            ' the VAT bases, the VAT amount and the partner's VAT book.
            drowTmp = dtTmp.NewRow
            ' IDs 1000+i, 2000+i and 3000+i mark the three rows of invoice i; for example i = 4
            ' gives 1004, 2004 and 3004. These ranges stay apart as long as there are at most 1000
            ' invoice rows.
            drowTmp("GKM_ID") = 1000 + i
            ' The result is used without a null check, so the selected scheme value has to exist
            ' as a key in classGKDnevni.cacheSchema.
            Dim drowKonto As DataRow = classGKDnevni.cacheSchema.Rows.Find(LookUpEditKonta.EditValue)
            drowTmp("GKM_KONTO") = drowKonto.Item("SH_KONTO1")
            If myPosiljalac = "KIF" Then
                drowTmp("GKM_PARTNER") = dtTabelaGK.Rows(i).Item("KUPAC")
            Else
                drowTmp("GKM_PARTNER") = dtTabelaGK.Rows(i).Item("DOBAVLJAC")
            End If
            drowTmp("GKM_VN") = LookUpVN.EditValue
            drowTmp("GKM_NALOG") = txtBrojNaloga.Text
            drowTmp("GKM_DATNALOG") = deDatumNaloga.EditValue
            drowTmp("GKM_DOK") = dtTabelaGK.Rows(i).Item("FAKTURA")
            drowTmp("GKM_DATDOK") = dtTabelaGK.Rows(i).Item("DATUM")
            If myPosiljalac = "KIF" Then
                drowTmp("GKM_DUGUJE") = FMDec(dtTabelaGK.Rows(i).Item("IZNOS"), 2)
                drowTmp("GKM_POTRAZUJE") = 0D
            Else
                drowTmp("GKM_DUGUJE") = 0D
                drowTmp("GKM_POTRAZUJE") = FMDec(dtTabelaGK.Rows(i).Item("IZNOS"), 2)
            End If
            drowTmp("GKM_OPIS") = dtTabelaGK.Rows(i).Item("OPIS")
            drowTmp("GKM_DPO") = dtTabelaGK.Rows(i).Item("DPO")
            drowTmp("GKM_OBRJED") = dtTabelaGK.Rows(i).Item("OBRJED")
            drowTmp("GKM_PROTUKONTO") = ""
            If myPosiljalac = "KIF" Then
                ' For KIF, OSNOVICA goes to the output base and PDV to the VAT amount. Otherwise
                ' PDVNE fills the output-base field and OSNOVICA the input base.
                drowTmp("GKM_PDVOSNOVICAIZLAZ") = FMDec(dtTabelaGK.Rows(i).Item("OSNOVICA"), 2)
                drowTmp("GKM_PDVOSNOVICAULAZ") = 0D
                drowTmp("GKM_PDVIZNOS") = FMDec(dtTabelaGK.Rows(i).Item("PDV"), 2)
            Else
                drowTmp("GKM_PDVOSNOVICAIZLAZ") = FMDec(dtTabelaGK.Rows(i).Item("PDVNE"), 2)
                drowTmp("GKM_PDVOSNOVICAULAZ") = FMDec(dtTabelaGK.Rows(i).Item("OSNOVICA"), 2)
                drowTmp("GKM_PDVIZNOS") = FMDec(dtTabelaGK.Rows(i).Item("PDV"), 2)
            End If

            If myPosiljalac = "KIF" Then
                ' The partner was proven to exist by the row checks, so Item can be read directly;
                ' KIF takes the partner's KIF book, suppliers take the KUF book.
                drowPartner = classPartneri.cachePartneri.Rows.Find(dtTabelaGK.Rows(i).Item("KUPAC"))
                drowTmp("GKM_PDVKNJIGA") = drowPartner.Item("P_PDVKNJIGAKIF")
            Else
                drowPartner = classPartneri.cachePartneri.Rows.Find(dtTabelaGK.Rows(i).Item("DOBAVLJAC"))
                drowTmp("GKM_PDVKNJIGA") = drowPartner.Item("P_PDVKNJIGAKUF")
            End If
            ' Only this first row carries the company's GradID; the second and third rows get 0.
            drowTmp("GKM_GRADID") = GetFirma().GradID
            drowTmp("GKM_GALRANIA") = flex1
            drowTmp("GKM_GALRANIA2") = flex2
            drowTmp("GKM_VRSTAUNOSA") = vrstaunosa
            dtTmp.Rows.Add(drowTmp)

            ' Second row: SH_KONTO2 receives the net OSNOVICA on the side opposite to IZNOS.
            drowTmp = dtTmp.NewRow
            drowTmp("GKM_ID") = 2000 + i
            Dim drowKonto2 As DataRow = classGKDnevni.cacheSchema.Rows.Find(LookUpEditKonta.EditValue)
            drowTmp("GKM_KONTO") = drowKonto2.Item("SH_KONTO2")
            If myPosiljalac = "KIF" Then
                drowTmp("GKM_PARTNER") = dtTabelaGK.Rows(i).Item("KUPAC")
            Else
                drowTmp("GKM_PARTNER") = dtTabelaGK.Rows(i).Item("DOBAVLJAC")
            End If
            drowTmp("GKM_VN") = LookUpVN.EditValue
            drowTmp("GKM_NALOG") = txtBrojNaloga.Text
            drowTmp("GKM_DATNALOG") = deDatumNaloga.EditValue
            drowTmp("GKM_DOK") = dtTabelaGK.Rows(i).Item("FAKTURA")
            drowTmp("GKM_DATDOK") = dtTabelaGK.Rows(i).Item("DATUM")
            If myPosiljalac = "KIF" Then
                drowTmp("GKM_DUGUJE") = 0D
                drowTmp("GKM_POTRAZUJE") = FMDec(dtTabelaGK.Rows(i).Item("OSNOVICA"), 2)
            Else
                drowTmp("GKM_DUGUJE") = FMDec(dtTabelaGK.Rows(i).Item("OSNOVICA"), 2)
                drowTmp("GKM_POTRAZUJE") = 0D
            End If
            drowTmp("GKM_OPIS") = dtTabelaGK.Rows(i).Item("OPIS")
            drowTmp("GKM_DPO") = dtTabelaGK.Rows(i).Item("DPO")
            drowTmp("GKM_OBRJED") = dtTabelaGK.Rows(i).Item("OBRJED")
            drowTmp("GKM_PROTUKONTO") = ""
            drowTmp("GKM_PDVOSNOVICAIZLAZ") = 0D
            drowTmp("GKM_PDVOSNOVICAULAZ") = 0D
            drowTmp("GKM_PDVIZNOS") = 0D
            drowTmp("GKM_PDVKNJIGA") = 1976
            drowTmp("GKM_GRADID") = 0
            drowTmp("GKM_GALRANIA") = flex1
            drowTmp("GKM_GALRANIA2") = flex2
            drowTmp("GKM_VRSTAUNOSA") = vrstaunosa
            dtTmp.Rows.Add(drowTmp)

            ' The third row, on SH_KONTO3, is added only for a non-zero PDV and sits on the same
            ' side as the base. Example for KIF with IZNOS 120, OSNOVICA 100 and PDV 20: debit 120
            ' and credits 100 + 20, so the order balances.
            If FMDec(dtTabelaGK.Rows(i).Item("PDV"), 2) <> 0 Then
                drowTmp = dtTmp.NewRow
                drowTmp("GKM_ID") = 3000 + i
                Dim drowKonto3 As DataRow = classGKDnevni.cacheSchema.Rows.Find(LookUpEditKonta.EditValue)
                drowTmp("GKM_KONTO") = drowKonto3.Item("SH_KONTO3")
                If myPosiljalac = "KIF" Then
                    drowTmp("GKM_PARTNER") = dtTabelaGK.Rows(i).Item("KUPAC")
                Else
                    drowTmp("GKM_PARTNER") = dtTabelaGK.Rows(i).Item("DOBAVLJAC")
                End If
                drowTmp("GKM_VN") = LookUpVN.EditValue
                drowTmp("GKM_NALOG") = txtBrojNaloga.Text
                drowTmp("GKM_DATNALOG") = deDatumNaloga.EditValue
                drowTmp("GKM_DOK") = dtTabelaGK.Rows(i).Item("FAKTURA")
                drowTmp("GKM_DATDOK") = dtTabelaGK.Rows(i).Item("DATUM")
                If myPosiljalac = "KIF" Then
                    drowTmp("GKM_DUGUJE") = 0D
                    drowTmp("GKM_POTRAZUJE") = FMDec(dtTabelaGK.Rows(i).Item("PDV"), 2)
                Else
                    drowTmp("GKM_DUGUJE") = FMDec(dtTabelaGK.Rows(i).Item("PDV"), 2)
                    drowTmp("GKM_POTRAZUJE") = 0D
                End If

                drowTmp("GKM_OPIS") = dtTabelaGK.Rows(i).Item("OPIS")
                drowTmp("GKM_DPO") = dtTabelaGK.Rows(i).Item("DPO")
                drowTmp("GKM_OBRJED") = dtTabelaGK.Rows(i).Item("OBRJED")
                drowTmp("GKM_PROTUKONTO") = ""
                drowTmp("GKM_PDVOSNOVICAIZLAZ") = 0D
                drowTmp("GKM_PDVOSNOVICAULAZ") = 0D
                drowTmp("GKM_PDVIZNOS") = 0D
                drowTmp("GKM_PDVKNJIGA") = 1976
                drowTmp("GKM_GRADID") = 0
                drowTmp("GKM_GALRANIA") = flex1
                drowTmp("GKM_GALRANIA2") = flex2
                drowTmp("GKM_VRSTAUNOSA") = vrstaunosa
                dtTmp.Rows.Add(drowTmp)
            End If
        Next
        dtTmp.AcceptChanges()
        Dim dsTmp As New DataSet("DS")
        dsTmp.Tables.Add(dtTmp)
        ' The whole order goes in one call after every row is built.
        classGKDnevni.ImportNaloga(dsTmp, False, True)
        ' The callback runs before dtTabelaGK is disposed, so it must copy anything it keeps from
        ' that table.
        If CallBackExcel IsNot Nothing Then
            CallBackExcel(dtTabelaGK, "")
        End If
        dsTmp.Dispose()
        dtTabelaGK.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears the value of a failed cell and lets the export carry on with the next cell.
    ''' </summary>
    Private Sub exporter_CellValueConversionError(ByVal sender As Object, ByVal e As CellValueConversionErrorEventArgs)
        e.DataTableValue = Nothing
        e.Action = DataTableExporterAction.Continue
    End Sub

    ''' <summary>
    ''' Choosing an order type fills in its number from classGKSingle.GetZadnjiNalog and defaults
    ''' the date; clearing the type blanks both fields.
    ''' </summary>
    Private Sub LookUpVN_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles LookUpVN.Validating
        If LookUpVN.EditValue Is Nothing Then
            txtBrojNaloga.Text = ""
            deDatumNaloga.Text = ""
        Else
            txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)
            ' For an earlier working year the date defaults to that year's last day; otherwise it
            ' defaults to today.
            If gUserGodina < Year(Now) Then
                Try
                    ' Day-first text is tried first; if CDate rejects it under the current
                    ' culture, the month-first form is used instead.
                    deDatumNaloga.EditValue = FMDT(CDate("31/12/" & gUserGodina), DateFormat.ShortDate)
                Catch ex As Exception
                    deDatumNaloga.EditValue = FMDT(CDate("12/31/" & gUserGodina), DateFormat.ShortDate)
                End Try
            Else
                deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
            End If
        End If
    End Sub

#End Region

End Class
