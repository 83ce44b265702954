' Exports the general-ledger order held in myDT to an XML file, or imports such a file back as new
' journal lines; the rgVrsta radio group chooses which. The chosen mode is read from FirmaSettings
' on load and saved back on close, and Postavke switches the button caption and file-picker
' controls to match it. Export builds the whole document in memory and writes it to disk only
' after the save dialog is confirmed. Import first checks every referenced order type, account and
' cost unit against the cached tables, then builds rows shaped like fGKDnevni's grid table and
' passes them to classGKDnevni.ImportNaloga.
Imports DevExpress.XtraEditors.Controls
Imports System.Xml
Imports System.IO


Public Class GKImportDinersForm
    ''' <summary>
    ''' Called with "1" and True after a successful import. When it is Nothing, the import still
    ''' runs but the form stays open.
    ''' </summary>
    Friend myCallBack As GenericSaveDelegat = Nothing
    ''' <summary>
    ''' Lines of the order to export. Row 0 alone supplies the order-level values (type, number,
    ''' date), while every row contributes a line and its amounts to the totals.
    ''' </summary>
    Friend myDT As DataTable = Nothing

    Private Sub GKImportDinersForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()

        'ostalo je zapisano u FirmaSettings
        Dim Ind_head As Short = 0

        Try
            ' A missing key or a non-numeric stored value lands in the Catch, so the form falls
            ' back to mode 0 (export).
            Ind_head = CShort(FirmaSettings(FirmaSettingsEnum.DinersVrsta.ToString).Value1)
        Catch
            Ind_head = 0
        End Try

        ' When this changes the value, rgVrsta_EditValueChanged runs Postavke, so the visible
        ' controls follow the restored mode.
        rgVrsta.EditValue = Ind_head
    End Sub

    Private Sub GKImportDinersForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        'upisano u FirmaSettings
        If FirmaSettings.Contains(FirmaSettingsEnum.DinersVrsta.ToString) Then
            ' The mode is stored as text, and GKImportDinersForm_Load converts it back with
            ' CShort.
            FirmaSettings(FirmaSettingsEnum.DinersVrsta.ToString).Value1 = CStr(rgVrsta.EditValue)
        Else
            Dim MyClassFirmaSettings As New classFirmaSettings
            MyClassFirmaSettings.Naziv = FirmaSettingsEnum.DinersVrsta.ToString
            MyClassFirmaSettings.Value1 = CStr(rgVrsta.EditValue)
            MyClassFirmaSettings.Value2 = ""
            MyClassFirmaSettings.uBazi = 0
            ' The entry is keyed by the same enum name that Contains and the load lookup use, so
            ' later runs find it.
            FirmaSettings.Add(MyClassFirmaSettings, FirmaSettingsEnum.DinersVrsta.ToString)
        End If

        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.DinersVrsta.ToString)
    End Sub

    Private Sub Resursi()
        btnIzlaz.Text = LR(15, 0)
        ' This caption matches mode 0. Postavke overwrites it whenever rgVrsta's value changes.
        btnImportExport.Text = "Export"
    End Sub

    Private Sub rgVrsta_EditValueChanged(sender As Object, e As EventArgs) Handles rgVrsta.EditValueChanged
        Postavke()
    End Sub

    Private Sub Postavke()
        ' Mode 0 means export and any other value means import. The file controls matter only for
        ' import, because export picks its target through SaveFD.
        If rgVrsta.EditValue = CShort(0) Then
            btnImportExport.Text = "Export"
            lblDatoteka.Visible = False
            txtDatoteka.Visible = False
            btnDatoteka.Visible = False
        Else
            btnImportExport.Text = "Import"
            lblDatoteka.Visible = True
            txtDatoteka.Visible = True
            btnDatoteka.Visible = True
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnImportExport_Click(sender As Object, e As EventArgs) Handles btnImportExport.Click
        ' Uses the same mode test as Postavke, so the button's caption always matches the action
        ' it runs.
        If rgVrsta.EditValue = CShort(0) Then
            Export_XML_Writer()
        Else
            Import_XML()
        End If
    End Sub

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnDatoteka.Click
        ' Cancelling clears the path, so a later import stops with a warning instead of reusing an
        ' old file.
        If OpenFD.ShowDialog = DialogResult.OK Then
            txtDatoteka.Text = OpenFD.FileName
        Else : txtDatoteka.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Normalises text for the export: trim, upper-case, commas to spaces, the upper-case Croatian
    ''' diacritic letters to plain letters, and quotes removed. Because Trim runs first, a trailing
    ''' comma ends up as a trailing space. Example: " Šećer, ok" becomes "SECER  OK".
    ''' </summary>
    Private Function _Diners_Nasa_Slova(Ulaz As String) As String
        Return NullToPrazno(Ulaz).Trim.ToUpper.Replace(",", " ").
            Replace("Š", "S").
            Replace("Đ", "D").
            Replace("Ž", "Z").
            Replace("Č", "C").
            Replace("Ć", "C").
            Replace(",", " ").
            Replace("""", "").
            Replace("'", "")
    End Function

    ''' <summary>
    ''' Converts number text with "." grouping and "," decimals to plain dot-decimal. Example:
    ''' "1.234,50" becomes "1234,50", then "1234.50". Null or empty input returns "".
    ''' </summary>
    Private Function _Diners_BrojUString(Ulaz As String) As String
        Dim Res As String = ""

        Ulaz = NullToPrazno(Ulaz)

        If Ulaz = "" Then
            Res = ""
        Else
            Res = Ulaz.Replace(".", "")                   'hoće li ovo smetati ako je negativan broj
            Res = Res.Replace(",", ".")
        End If

        Return Res.Trim
    End Function

    ''' <summary>
    ''' Takes table 0 of the file as the order header (only its row 0 is read) and table 1 as the
    ''' lines. No rows are built until every reference in the file has been validated.
    ''' </summary>
    Private Sub Import_XML()
        If txtDatoteka.Text = "" Then
            WarningMessage("Niste selektirali XML datoteku.")
            Exit Sub
        End If

        'pročitaj XML datoteku
        Dim DSxml As New DataSet()
        Try
            ' XmlReadMode.Auto infers the tables from the element nesting. Any read or parse
            ' exception is reported as an invalid file, and the DataSet is disposed.
            DSxml.ReadXml(txtDatoteka.Text, XmlReadMode.Auto)           'citam XML datoteke
        Catch ex As Exception
            WarningMessage("Neispravna XML datoteka.")
            DSxml.Dispose()
            Exit Sub
        End Try
        ' With fewer than two tables there is no line table, so there is nothing to import.
        If DSxml.Tables.Count < 2 Then
            WarningMessage("XML datoteka nema stavki.")
            DSxml.Dispose()
            Exit Sub
        End If
        Dim MyDataRow As DataRow
        Dim i As Integer

        Dim Temelj As String = ""
        ' Problems are collected rather than returned on the first one, so the user sees every
        ' missing reference at once.
        Dim GreskaStravka As String = ""     'mora biti obara čitav nalog
        Dim MyDS As DataSet
        Dim StavkeNaloga As DataTable

        'provjere prvo
        '--temeljnica na novo vrsta naloga
        '--stavka na novo napraviti
        '--konto

        For iTemelj As Integer = 0 To DSxml.Tables(1).Rows.Count - 1
            If iTemelj = 0 Then
                ' The order type comes from the header, which every line shares, so it is checked
                ' only on the first pass.
                If classVrsteNaloga.cacheVrsteNaloga.Rows.Find(DSxml.Tables(0).Rows(0).Item("KATEGORIJA_TEM_OZN")) Is Nothing Then          'traži po primarki
                    GreskaStravka = GreskaStravka & "Nedostaje Vrsta Naloga:" & DSxml.Tables(0).Rows(0).Item("KATEGORIJA_TEM_OZN") & vbCrLf
                End If
            End If

            ' Rows.Find searches the cache's primary key, so each line's account must match a key
            ' exactly.
            If classKonta.cacheKonta.Rows.Find(DSxml.Tables(1).Rows(iTemelj).Item("KONTO_OZN")) Is Nothing Then          'traži po primarki
                GreskaStravka = GreskaStravka & "Nedostaje Konto:" & DSxml.Tables(1).Rows(iTemelj).Item("KONTO_OZN") & vbCrLf
            End If

            Temelj = NullToPrazno(DSxml.Tables(1).Rows(iTemelj).Item("MJESTO_TROSKA")).Trim
            ' An empty cost unit is allowed here and is stored later as "0000". Only non-empty
            ' values must exist in the cache.
            If Temelj <> "" Then
                If classObrJed.CacheObrJed.Rows.Find(Temelj) Is Nothing Then         'traži ObrJed po Id
                    GreskaStravka = GreskaStravka & "Nedostaje ObrJed:" & Temelj & vbCrLf
                End If
            End If
        Next

        If GreskaStravka <> "" Then
            ' The collected list is shown and the method returns before any row is built or
            ' imported.
            MyNotePad(GreskaStravka)
            Exit Sub
        End If

        MyDS = New DataSet("DS")
        StavkeNaloga = New DataTable("DT")
        ' Clone copies only the structure of the journal grid's table, so the new rows carry
        ' exactly the columns ImportNaloga receives from that grid.
        StavkeNaloga = CType(fGKDnevni.GCC.DataSource, DataTable).Clone


        For i = 0 To DSxml.Tables(1).Rows.Count - 1
            'dodavanje jedne nove stavke
            MyDataRow = StavkeNaloga.NewRow
            ' Each row also gets a distinct temporary value (-1, -2, -3, and so on), so the rows
            ' don't collide before saving.
            MyDataRow("GKM_ID") = -(i + 1)               'IDje manji od nule da bi saveovo konstantu dodijelio novom identu

            MyDataRow("GKM_KONTO") = DSxml.Tables(1).Rows(i).Item("KONTO_OZN")
            MyDataRow("GKM_PARTNER") = ""            'ovo drugo analitika
            MyDataRow("GKM_VN") = DSxml.Tables(0).Rows(0).Item("KATEGORIJA_TEM_OZN")
            ' The order number is zero-padded to six characters for GKM_NALOG (42 becomes
            ' "000042"), while GKM_DOK keeps it unpadded.
            MyDataRow("GKM_NALOG") = DSxml.Tables(0).Rows(0).Item("BROJ").ToString.PadLeft(6, CType("0", Char))
            MyDataRow("GKM_DATNALOG") = DSxml.Tables(0).Rows(0).Item("DATUM_GK")
            MyDataRow("GKM_DOK") = DSxml.Tables(0).Rows(0).Item("BROJ")
            MyDataRow("GKM_DATDOK") = DSxml.Tables(0).Rows(0).Item("DATUM_GK")

            ' An empty amount becomes 0. Otherwise a leading "." gets a "0" and "." is swapped for
            ' ",", so ".5" becomes "0.5", then "0,5", which is assigned to the column as text.
            Temelj = NullToPrazno(DSxml.Tables(1).Rows(i).Item("IZNOS_DUG")).Trim
            If Temelj = "" Then
                MyDataRow("GKM_DUGUJE") = 0D
            Else
                If Temelj.StartsWith(".") = True Then
                    Temelj = "0" & Temelj
                End If

                MyDataRow("GKM_DUGUJE") = Temelj.Replace(".", ",")
            End If

            Temelj = NullToPrazno(DSxml.Tables(1).Rows(i).Item("IZNOS_POT")).Trim
            If Temelj = "" Then
                MyDataRow("GKM_POTRAZUJE") = 0D
            Else
                If Temelj.StartsWith(".") = True Then
                    Temelj = "0" & Temelj
                End If

                MyDataRow("GKM_POTRAZUJE") = Temelj.Replace(".", ",")
            End If

            MyDataRow("GKM_OPIS") = DSxml.Tables(1).Rows(i).Item("OPIS")
            MyDataRow("GKM_DPO") = DSxml.Tables(0).Rows(0).Item("DATUM_GK")

            Temelj = NullToPrazno(DSxml.Tables(1).Rows(i).Item("MJESTO_TROSKA")).Trim
            If Temelj = "" Then
                ' "0000" is the cost unit used for lines that have none.
                MyDataRow("GKM_OBRJED") = "0000"
            Else
                MyDataRow("GKM_OBRJED") = Temelj
            End If

            ' The file carries no VAT, counter-account or link data, so these columns are filled
            ' with zeros or empty strings.
            MyDataRow("GKM_PDVOsnovicaIzlaz") = 0D
            MyDataRow("GKM_PDVOsnovicaUlaz") = 0D
            MyDataRow("GKM_PDVIznos") = 0D
            MyDataRow("GKM_PDVKnjiga") = 0

            MyDataRow("GKM_PROTUKONTO") = ""
            MyDataRow("GKM_VEZNIID") = 0
            MyDataRow("GKM_GRADID") = 0
            MyDataRow("GKM_Knjizeno") = 0
            MyDataRow("GKM_VRSTAUNOSA") = CByte(0)
            MyDataRow("GKM_GALRANIA") = ""
            MyDataRow("GKM_GALRANIA2") = ""
            MyDataRow("GKM_DATUM_VRIJEME") = Now

            MyDataRow("GKR_MJESEC") = 0
            MyDataRow("GKR_GODINA") = 0
            MyDataRow("GKM_DPDV") = 0

            StavkeNaloga.Rows.Add(MyDataRow)
        Next
        DSxml.Dispose()

        MyDS.Tables.Add(StavkeNaloga)
        ' The rows travel to ImportNaloga as the single table of MyDS.
        classGKDnevni.ImportNaloga(MyDS, False, False)
        ' The DataSet is disposed, the caller notified and the form closed only when a callback is
        ' set.
        If Not myCallBack Is Nothing Then
            MyDS.Dispose()
            myCallBack(CStr(1), True)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds the same header-and-lines structure as two DataTables and writes it with
    ''' DataSet.WriteXml. Amounts go in as Decimal values rather than formatted text, and the file
    ''' name puts the order type before the number.
    ''' </summary>
    Private Sub Export_XML()
        If myDT Is Nothing Then
            WarningMessage("Ne postoji nalog.")
            Exit Sub
        End If

        Dim MyVrstaNaloga As String = myDT.Rows(0).Item("GKM_VN")
        Dim MyNalog As String = myDT.Rows(0).Item("GKM_NALOG")
        Dim MyDatumGK As Date = myDT.Rows(0).Item("GKM_DATNALOG")

        Dim Godina As String = MyDatumGK.Year.ToString
        Dim Mjesec As String = MyDatumGK.Month.ToString.PadLeft(2, CType("0", Char))
        Dim Dan As String = MyDatumGK.Day.ToString.PadLeft(2, CType("0", Char))

        ' Month and day are zero-padded to two digits (month 3 becomes "03"), so file names sort
        ' by date.
        Dim FileName As String = Godina & "_" & Mjesec & "_" & Dan & "_" & MyVrstaNaloga & "_" & MyNalog & ".xml"
        Dim MyVrsteNaloga As String = ""

        'nema potrebe za schemom

        Dim MDR As DataRow = classVrsteNaloga.cacheVrsteNaloga.Rows.Find(MyVrstaNaloga)
        ' If the order type is not in the cache, the header name is left empty.
        If MDR IsNot Nothing Then
            MyVrsteNaloga = NullToPrazno(MDR("VN_NAZIV")).ToString.Trim
        End If


        Dim ds As New DataSet("xml")
        Dim DT_TEMELJNICA As New DataTable("GK_TEMELJNICA")
        Dim DR_TEMELJNICA As DataRow
        DT_TEMELJNICA.Columns.Add("TEMELJNICA_ID", GetType(String))
        DT_TEMELJNICA.Columns.Add("VALUTA_OZN", GetType(String))
        DT_TEMELJNICA.Columns.Add("KATEGORIJA_TEM_OZN", GetType(String))
        DT_TEMELJNICA.Columns.Add("GLAVNA_KNJIGA_ID", GetType(String))
        DT_TEMELJNICA.Columns.Add("PODUZECE_OZN", GetType(String))
        DT_TEMELJNICA.Columns.Add("KNJIGA_OZN", GetType(String))
        DT_TEMELJNICA.Columns.Add("NAZIV_RAZDOBLJA", GetType(String))
        DT_TEMELJNICA.Columns.Add("STATUS", GetType(String))
        DT_TEMELJNICA.Columns.Add("BROJ", GetType(String))
        DT_TEMELJNICA.Columns.Add("NAZIV", GetType(String))
        DT_TEMELJNICA.Columns.Add("DATUM_GK", GetType(String))
        DT_TEMELJNICA.Columns.Add("IZNOS_DUG", GetType(Decimal))
        DT_TEMELJNICA.Columns.Add("IZNOS_POT", GetType(Decimal))
        DT_TEMELJNICA.Columns.Add("IZNOS_DUG_TV", GetType(Decimal))
        DT_TEMELJNICA.Columns.Add("IZNOS_POT_TV", GetType(Decimal))
        DT_TEMELJNICA.Columns.Add("BROJ_STAVKI", GetType(String))
        DT_TEMELJNICA.PrimaryKey = {DT_TEMELJNICA.Columns("ID")}


        Dim DT_STAVKA As New DataTable("STAVKA_DNEVNIKA")
        Dim DR_STAVKA As DataRow
        DT_STAVKA.Columns.Add("STAVKA_ID", GetType(String))
        DT_STAVKA.Columns.Add("KONTNI_PLAN_ID", GetType(String))
        DT_STAVKA.Columns.Add("KONTO_OZN", GetType(String))
        DT_STAVKA.Columns.Add("REDNI_BROJ", GetType(String))
        DT_STAVKA.Columns.Add("IZNOS_DUG", GetType(Decimal))
        DT_STAVKA.Columns.Add("IZNOS_POT", GetType(Decimal))
        DT_STAVKA.Columns.Add("IZNOS_DUG_TV", GetType(Decimal))
        DT_STAVKA.Columns.Add("IZNOS_POT_TV", GetType(Decimal))
        DT_STAVKA.Columns.Add("OPIS", GetType(String))
        DT_STAVKA.Columns.Add("MJESTO_TROSKA", GetType(String))
        DT_STAVKA.Columns.Add("TRANSAKCIJA_DATUM_GK", GetType(String))


        Dim iDUG As Decimal = 0                       'ako se radi o jednom iznosu
        Dim iPOT As Decimal = 0

        ' The header totals are the sums of every line's debit and credit.
        For i = 0 To myDT.Rows.Count - 1
            iDUG += myDT.Rows(i).Item("GKM_DUGUJE")
            iPOT += myDT.Rows(i).Item("GKM_POTRAZUJE")
        Next

        '-- temeljnica
        DR_TEMELJNICA = DT_TEMELJNICA.NewRow
        DR_TEMELJNICA("TEMELJNICA_ID") = MyNalog
        DR_TEMELJNICA("VALUTA_OZN") = "BAM"
        DR_TEMELJNICA("KATEGORIJA_TEM_OZN") = MyVrstaNaloga
        DR_TEMELJNICA("GLAVNA_KNJIGA_ID") = "1040"
        DR_TEMELJNICA("PODUZECE_OZN") = "DBH"
        DR_TEMELJNICA("KNJIGA_OZN") = "AR2"
        DR_TEMELJNICA("NAZIV_RAZDOBLJA") = Godina & "-" & Mjesec
        DR_TEMELJNICA("STATUS") = "N"
        DR_TEMELJNICA("BROJ") = MyNalog
        DR_TEMELJNICA("NAZIV") = _Diners_Nasa_Slova(NullToPrazno(MyVrsteNaloga))
        DR_TEMELJNICA("DATUM_GK") = Godina & "-" & Mjesec & "-" & Dan

        DR_TEMELJNICA("IZNOS_DUG") = iDUG
        DR_TEMELJNICA("IZNOS_POT") = iPOT
        DR_TEMELJNICA("IZNOS_DUG_TV") = iDUG
        DR_TEMELJNICA("IZNOS_POT_TV") = iPOT

        ' Holds the number of lines written below the header.
        DR_TEMELJNICA("BROJ_STAVKI") = myDT.Rows.Count
        DT_TEMELJNICA.Rows.Add(DR_TEMELJNICA)


        For i = 0 To myDT.Rows.Count - 1
            DR_STAVKA = DT_STAVKA.NewRow
            DR_STAVKA("STAVKA_ID") = myDT.Rows(i).Item("GKM_ID")
            DR_STAVKA("KONTNI_PLAN_ID") = "1040"
            DR_STAVKA("KONTO_OZN") = myDT.Rows(i).Item("GKM_KONTO")
            DR_STAVKA("REDNI_BROJ") = i + 1
            DR_STAVKA("IZNOS_DUG") = myDT.Rows(i).Item("GKM_DUGUJE")
            DR_STAVKA("IZNOS_POT") = myDT.Rows(i).Item("GKM_POTRAZUJE")
            DR_STAVKA("IZNOS_DUG_TV") = myDT.Rows(i).Item("GKM_DUGUJE")
            DR_STAVKA("IZNOS_POT_TV") = myDT.Rows(i).Item("GKM_POTRAZUJE")
            DR_STAVKA("OPIS") = _Diners_Nasa_Slova(NullToPrazno(myDT.Rows(i).Item("GKM_OPIS")))
            DR_STAVKA("MJESTO_TROSKA") = myDT.Rows(i).Item("GKM_OBRJED")
            DR_STAVKA("TRANSAKCIJA_DATUM_GK") = ""

            DT_STAVKA.Rows.Add(DR_STAVKA)
        Next

        DT_TEMELJNICA.AcceptChanges()
        DT_STAVKA.AcceptChanges()

        ds.Tables.Add(DT_TEMELJNICA)
        ds.Tables.Add(DT_STAVKA)
        ds.AcceptChanges()


        SaveFD.FileName = FileName
        If SaveFD.ShowDialog() = DialogResult.OK Then
            FileName = SaveFD.FileName

            ' The file is written only when the dialog is confirmed. Cancelling leaves the form
            ' open and writes nothing.
            ds.WriteXml(FileName)
            ds.Dispose()
            Me.Close()
        End If
    End Sub


    ''' <summary>
    '''  Export u diners XML format
    '''  -- varijanta korištenjem XmlTextWritera
    ''' </summary>
    Private Sub Export_XML_Writer()
        ' Writes the same content as Export_XML, but element by element, with amounts written as
        ' formatted text.
        If myDT Is Nothing Then
            WarningMessage("Ne postoji nalog.")
            Exit Sub
        End If

        ' The document is held in memory until a target file is chosen, so cancelling the dialog
        ' writes nothing to disk.
        Dim m_memStream As New MemoryStream()
        Dim writer As XmlTextWriter

        Dim MyVrstaNaloga As String = myDT.Rows(0).Item("GKM_VN")
        Dim MyNalog As String = myDT.Rows(0).Item("GKM_NALOG")
        Dim MyDatumGK As Date = myDT.Rows(0).Item("GKM_DATNALOG")

        Dim Godina As String = MyDatumGK.Year.ToString
        Dim Mjesec As String = MyDatumGK.Month.ToString.PadLeft(2, CType("0", Char))
        Dim Dan As String = MyDatumGK.Day.ToString.PadLeft(2, CType("0", Char))

        ' The order number comes before the order type in this file name.
        Dim FileName As String = Godina & "_" & Mjesec & "_" & Dan & "_" & MyNalog & "_" & MyVrstaNaloga & ".xml"
        Dim MyVrsteNaloga As String = ""

        'nema potrebe za schemom

        Dim MDR As DataRow = classVrsteNaloga.cacheVrsteNaloga.Rows.Find(MyVrstaNaloga)
        If MDR IsNot Nothing Then
            MyVrsteNaloga = NullToPrazno(MDR("VN_NAZIV")).ToString.Trim
        End If

        Dim iDUG As Decimal = 0                       'ako se radi o jednom iznosu
        Dim iPOT As Decimal = 0

        For i = 0 To myDT.Rows.Count - 1
            ' Null amounts count as zero here, matching the per-line values written below.
            iDUG += NullToNula(myDT.Rows(i).Item("GKM_DUGUJE"))
            iPOT += NullToNula(myDT.Rows(i).Item("GKM_POTRAZUJE"))
        Next

        ' Uses UTF-8 and indented output. The XML declaration is written first.
        writer = New XmlTextWriter(m_memStream, System.Text.Encoding.UTF8)
        writer.Formatting = Formatting.Indented
        writer.WriteStartDocument()


        writer.WriteStartElement("xml")                         'start xml
        ' Declares the xsi namespace prefix on the root element.
        writer.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")

        '-- temeljnica
        writer.WriteStartElement("GK_TEMELJNICA")
        writer.WriteElementString("TEMELJNICA_ID", MyNalog)
        writer.WriteElementString("VALUTA_OZN", "BAM")
        writer.WriteElementString("KATEGORIJA_TEM_OZN", MyVrstaNaloga)
        writer.WriteElementString("GLAVNA_KNJIGA_ID", "1040")
        writer.WriteElementString("PODUZECE_OZN", "DBH")
        writer.WriteElementString("KNJIGA_OZN", "AR2")
        writer.WriteElementString("NAZIV_RAZDOBLJA", Godina & "-" & Mjesec)
        writer.WriteElementString("STATUS", "N")
        writer.WriteElementString("BROJ", MyNalog)
        writer.WriteElementString("NAZIV", _Diners_Nasa_Slova(NullToPrazno(MyVrsteNaloga)))
        writer.WriteElementString("DATUM_GK", Godina & "-" & Mjesec & "-" & Dan)

        ' FMDec produces a 2-decimal text, and _Diners_BrojUString then drops "." and turns ","
        ' into ".", so text like "1.234,50" is written as "1234.50".
        writer.WriteElementString("IZNOS_DUG", _Diners_BrojUString(FMDec(iDUG, 2)))
        writer.WriteElementString("IZNOS_POT", _Diners_BrojUString(FMDec(iPOT, 2)))
        writer.WriteElementString("IZNOS_DUG_TV", _Diners_BrojUString(FMDec(iDUG, 2)))
        writer.WriteElementString("IZNOS_POT_TV", _Diners_BrojUString(FMDec(iPOT, 2)))
        writer.WriteElementString("BROJ_STAVKI", myDT.Rows.Count)

        For i = 0 To myDT.Rows.Count - 1
            writer.WriteStartElement("STAVKA_DNEVNIKA")
            writer.WriteElementString("STAVKA_ID", myDT.Rows(i).Item("GKM_ID"))
            writer.WriteElementString("KONTNI_PLAN_ID", "1040")
            writer.WriteElementString("KONTO_OZN", myDT.Rows(i).Item("GKM_KONTO"))
            ' The 1-based position of the line within the order.
            writer.WriteElementString("REDNI_BROJ", i + 1)
            writer.WriteElementString("IZNOS_DUG", _Diners_BrojUString(FMDec(NullToNula(myDT.Rows(i).Item("GKM_DUGUJE")), 2)))
            writer.WriteElementString("IZNOS_POT", _Diners_BrojUString(FMDec(NullToNula(myDT.Rows(i).Item("GKM_POTRAZUJE")), 2)))
            writer.WriteElementString("IZNOS_DUG_TV", _Diners_BrojUString(FMDec(NullToNula(myDT.Rows(i).Item("GKM_DUGUJE")), 2)))
            writer.WriteElementString("IZNOS_POT_TV", _Diners_BrojUString(FMDec(NullToNula(myDT.Rows(i).Item("GKM_POTRAZUJE")), 2)))
            writer.WriteElementString("OPIS", _Diners_Nasa_Slova(NullToPrazno(myDT.Rows(i).Item("GKM_OPIS"))))
            writer.WriteElementString("MJESTO_TROSKA", myDT.Rows(i).Item("GKM_OBRJED"))
            writer.WriteElementString("TRANSAKCIJA_DATUM_GK", "")
            writer.WriteEndElement()
        Next

        writer.WriteEndElement()                                    'DT_TEMELJNICA
        writer.WriteEndElement()                                    'xml

        ' Flush pushes the writer's buffered output into the stream before its bytes are read.
        ' ToArray returns the whole buffer regardless of Position.
        writer.Flush()
        m_memStream.Position = 0


        SaveFD.FileName = FileName
        If SaveFD.ShowDialog() = DialogResult.OK Then
            FileName = SaveFD.FileName

            ' Creates the chosen file, or overwrites it if it already exists.
            System.IO.File.WriteAllBytes(FileName, m_memStream.ToArray())
            Me.Close()
        End If
    End Sub

End Class
