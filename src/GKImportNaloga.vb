''' <summary>
''' A form that loads booking rows from a file into tmpDS, lets the user confirm the order type,
''' order number and order date shown on the form, and then hands the rows to classGKDnevni for
''' import. When myFormat is 0, Browse reads an XML file; any other value makes it parse a
''' semicolon-separated CSV file. In both cases the form fields are prefilled from the first row.
''' Snimi writes the three confirmed values into every row, checks for an existing order, asks
''' before going on when one is found, imports, and reports the result through the callback. Browse
''' must succeed before Snimi does anything, and myFormat must be set before the form loads.
''' </summary>
Public Class GKImportNaloga
    ''' <summary>
    ''' Holds the rows that Browse read. It is Nothing after a failed XML read and has no tables
    ''' after a failed CSV read, so Snimi's guard stops in both cases.
    ''' </summary>
    Private tmpDS As DataSet
    ''' <summary>
    ''' The year of the order date. It is set from the first XML row in Browse and set again from
    ''' the date editor in Snimi. It goes into the key string and into the callback.
    ''' </summary>
    Private tGodina As Int16 = 0
    ''' <summary>
    ''' 0 selects XML and any other value selects CSV in Browse and Snimi. Resursi sets captions
    ''' only for 0 and 1.
    ''' </summary>
    Friend myFormat As Int16 = 0

    ''' <summary>
    ''' Invoked after a successful import without a check for Nothing, so the caller must assign it
    ''' before Snimi runs.
    ''' </summary>
    Private _PopulateGKDnevniCallback As PopulateGKDnevniDelegat
    Public WriteOnly Property PopulateGKDnevniCallback() As PopulateGKDnevniDelegat
        Set(ByVal value As PopulateGKDnevniDelegat)
            _PopulateGKDnevniCallback = value
        End Set
    End Property
    ''' <summary>
    ''' Resursi reads myFormat here, so the caller has to set it before the form is shown.
    ''' </summary>
    Private Sub GKImportNaloga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PopulateVN()
        Resursi()
    End Sub

    Private Sub Resursi()
        ' The extended-format checkbox is shown only for CSV, because only the CSV branch reads
        ' fields 12 to 16.
        If myFormat = 0 Then
            Text = "Import Excel - " & LR(69, -1)
            ceProsireniFormat.Visible = False
        ElseIf myFormat = 1 Then
            Text = "Import CSV - " & LR(69, -1)
            ceProsireniFormat.Visible = True
        End If
        GCNalog.Text = LR(489, -1)
        lblVN.Text = LR(171, -1) & ":"
        lblBrojNaloga.Text = LR(455, -1) & ":"
        lblDatumNaloga.Text = LR(443, -1) & ":"
        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
    End Sub

    ''' <summary>
    ''' Columns.Add appends on each call. It is safe here because Load calls this only once. With
    ''' the default False, all order types are listed, not just active ones.
    ''' </summary>
    Private Sub PopulateVN(Optional bSamoAktivne As Boolean = False)
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        Dim kolonaDM As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(kolonaDM)
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub cmdBrowse_Click(sender As Object, e As EventArgs) Handles cmdBrowse.Click
        Browse()
    End Sub

    ''' <summary>
    ''' Example: C:\in\nalog.xml becomes C:\in\GOTOVO_nalog.DONE. Any exception from Move, such as
    ''' an existing target or a locked file, is swallowed, so a finished import is not affected.
    ''' Only the XML branch of Snimi calls this.
    ''' </summary>
    Private Sub RenameProcesiraniFajl(PunoIme As String)
        Dim newPunoIme As String
        Dim FilePath As String = System.IO.Path.GetDirectoryName(PunoIme)
        ' GetDirectoryName returns a drive root such as C:\ with its separator already in place,
        ' so the check keeps the separator from being doubled there.
        If Not FilePath.EndsWith(System.IO.Path.DirectorySeparatorChar) Then FilePath = FilePath & System.IO.Path.DirectorySeparatorChar
        Dim FileName As String = System.IO.Path.GetFileNameWithoutExtension(PunoIme)
        FileName = "GOTOVO_" & FileName
        newPunoIme = FilePath & FileName & ".DONE"

        Try
            System.IO.File.Move(PunoIme, newPunoIme)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fills tmpDS from the chosen file and prefills the form fields. If the user cancels the
    ''' dialog, the earlier tmpDS and field values stay as they were.
    ''' </summary>
    Private Sub Browse()
        If myFormat = 0 Then
            OpenFD.Title = LR(58, -1) & " - Import XML"
            OpenFD.FileName = ""
            OpenFD.DefaultExt = "xml"
            OpenFD.Filter = "XML Files (*.xml)|*.xml"
            If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtFile.Text = OpenFD.FileName
                ' A fresh DataSet replaces any earlier selection before the read.
                tmpDS = New DataSet("GKImport")
                Try
                    tmpDS.ReadXml(txtFile.Text)
                Catch ex As Exception
                    tmpDS = Nothing
                    WarningMessage("Cloud: Import format Error " & ex.Message)
                    Exit Sub
                End Try


                ' A file with no tables or no rows leaves tmpDS as read and skips the prefill;
                ' Snimi then stamps nothing, because it has no rows.
                If tmpDS.Tables.Count > 0 AndAlso tmpDS.Tables(0).Rows.Count > 0 Then

                    Dim VrsteNaloga As String = String.Empty
                    Dim nalog As String = String.Empty


                    Try
                        ' A GKM_KONTO column means the file already uses the internal names.
                        ' Otherwise the lowercase names are mapped. The three order-header columns
                        ' are optional, but the eleven below are renamed without checks. A missing
                        ' one throws into the outer handler, which shows the warning and leaves
                        ' tmpDS partly renamed.
                        If Not tmpDS.Tables(0).Columns.Contains("GKM_KONTO") Then
                            If tmpDS.Tables(0).Columns.Contains("vrsta_naloga") Then
                                tmpDS.Tables(0).Columns("vrsta_naloga").ColumnName = "GKM_VN"
                            End If

                            If tmpDS.Tables(0).Columns.Contains("broj_naloga") Then
                                tmpDS.Tables(0).Columns("broj_naloga").ColumnName = "GKM_NALOG"
                            End If

                            If tmpDS.Tables(0).Columns.Contains("datum_naloga") Then
                                tmpDS.Tables(0).Columns("datum_naloga").ColumnName = "GKM_DATNALOG"
                            End If

                            tmpDS.Tables(0).Columns("id").ColumnName = "GKM_ID"
                            tmpDS.Tables(0).Columns("konto").ColumnName = "GKM_KONTO"
                            tmpDS.Tables(0).Columns("partner").ColumnName = "GKM_PARTNER"
                            tmpDS.Tables(0).Columns("dokument").ColumnName = "GKM_DOK"
                            tmpDS.Tables(0).Columns("datum_dokumenta").ColumnName = "GKM_DATDOK"
                            tmpDS.Tables(0).Columns("duguje").ColumnName = "GKM_DUGUJE"
                            tmpDS.Tables(0).Columns("potrazuje").ColumnName = "GKM_POTRAZUJE"
                            tmpDS.Tables(0).Columns("opis_knjizenja").ColumnName = "GKM_OPIS"
                            tmpDS.Tables(0).Columns("dpo").ColumnName = "GKM_DPO"
                            tmpDS.Tables(0).Columns("obrjed").ColumnName = "GKM_OBRJED"
                            tmpDS.Tables(0).Columns("protukonto").ColumnName = "GKM_PROTUKONTO"
                            tmpDS.AcceptChanges()
                        End If


                        'dodajemo jer nisu u XML-u
                        If Not tmpDS.Tables(0).Columns.Contains("GKM_VN") Then tmpDS.Tables(0).Columns.Add("GKM_VN", GetType(System.String))
                        ' Columns added here are DBNull in every row. Snimi fills them later.
                        If Not tmpDS.Tables(0).Columns.Contains("GKM_NALOG") Then tmpDS.Tables(0).Columns.Add("GKM_NALOG", GetType(System.String))
                        If Not tmpDS.Tables(0).Columns.Contains("GKM_DATNALOG") Then tmpDS.Tables(0).Columns.Add("GKM_DATNALOG", GetType(System.DateTime))


                        Try
                            ' If GKM_VN or GKM_NALOG is DBNull, for example because the column was
                            ' just added, the conversion to String throws before any control is
                            ' set. Only the default date is then applied.
                            VrsteNaloga = tmpDS.Tables(0).Rows(0)("GKM_VN")
                            nalog = tmpDS.Tables(0).Rows(0)("GKM_NALOG")
                            ' FormatDateTime returns text, and converting it back to Date drops
                            ' any time part.
                            Dim datum As Date = FormatDateTime(tmpDS.Tables(0).Rows(0)("GKM_DATNALOG"), vbShortDate)
                            tGodina = Year(FormatDateTime(tmpDS.Tables(0).Rows(0)("GKM_DATNALOG"), vbShortDate))
                            LookUpVN.EditValue = VrsteNaloga
                            deDatumNaloga.EditValue = datum
                            txtBrojNaloga.Text = nalog.Trim
                        Catch
                            ' Today's date is used only when the editor is still empty, so an
                            ' earlier choice is kept.
                            If deDatumNaloga.EditValue Is Nothing Then deDatumNaloga.EditValue = FMDT(Now, vbShortDate)
                        End Try

                    Catch ex As Exception
                        WarningMessage("Cloud: Import format Error " & ex.Message)
                    End Try

                End If

            End If
        Else
            OpenFD.Title = LR(58, -1) & " - Import CSV"
            OpenFD.FileName = ""
            OpenFD.DefaultExt = "csv"
            OpenFD.Filter = "CSV Files (*.csv)|*.csv"

            If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim CSVfajl As String = OpenFD.FileName
                txtFile.Text = OpenFD.FileName
                tmpDS = New DataSet("GKImport")

                ' The CSV has no header handling: every line is data. Fields by position: 0 konto,
                ' 1 partner, 2 type, 3 number, 4 order date, 5 document, 6 document date, 7 debit,
                ' 8 credit, 9 description, 10 DPO, 11 OBRJED, then 12 to 16 when the extended
                ' format is on.
                Dim tmpDT As New DataTable("DT")
                Dim sData As String()


                Dim VN As String = ""
                Dim row As DataRow
                ' Starts at 1 and goes up after each stored row, so the error message gives the
                ' 1-based number of the failing line.
                Dim l As Integer = 1

                tmpDT.Columns.Add("GKM_ID", GetType(System.Int32))
                tmpDT.Columns.Add("GKM_KONTO", GetType(System.String))
                tmpDT.Columns.Add("GKM_PARTNER", GetType(System.String))
                tmpDT.Columns.Add("GKM_VN", GetType(System.String))
                tmpDT.Columns.Add("GKM_NALOG", GetType(System.String))
                tmpDT.Columns.Add("GKM_DATNALOG", GetType(System.DateTime))
                tmpDT.Columns.Add("GKM_DOK", GetType(System.String))
                tmpDT.Columns.Add("GKM_DATDOK", GetType(System.DateTime))
                tmpDT.Columns.Add("GKM_DUGUJE", GetType(System.Decimal))
                tmpDT.Columns.Add("GKM_POTRAZUJE", GetType(System.Decimal))
                tmpDT.Columns.Add("GKM_OPIS", GetType(System.String))
                tmpDT.Columns.Add("GKM_DPO", GetType(System.DateTime))
                tmpDT.Columns.Add("GKM_OBRJED", GetType(System.String))
                tmpDT.Columns.Add("GKM_PROTUKONTO", GetType(System.String))
                If ceProsireniFormat.Checked Then
                    tmpDT.Columns.Add("GKM_PDVOSNOVICAIZLAZ", GetType(System.Decimal))
                    tmpDT.Columns.Add("GKM_PDVOSNOVICAULAZ", GetType(System.Decimal))
                    tmpDT.Columns.Add("GKM_PDVIZNOS", GetType(System.Decimal))

                    tmpDT.Columns.Add("GKM_PDVKNJIGA", GetType(System.Decimal))
                    tmpDT.Columns.Add("GKM_GRADID", GetType(System.Decimal))
                End If

                Try
                    Using streamReader As New System.IO.StreamReader(CSVfajl)
                    Do While Not streamReader.EndOfStream
                        ' The plain split takes no account of quotes. A line with fewer fields
                        ' than expected raises IndexOutOfRange, which the handler reports with its
                        ' line number.
                        sData = streamReader.ReadLine.Split(";")
                        ' VN is empty only until the first line fills it, so fields 2 to 4 of the
                        ' first line alone prefill the form. Snimi later overwrites these columns
                        ' in all rows anyway.
                        If VN = "" Then
                            LookUpVN.EditValue = sData(2).ToString
                            txtBrojNaloga.Text = sData(3).ToString
                            deDatumNaloga.EditValue = sData(4).ToString
                            VN = LookUpVN.EditValue
                        End If

                        row = tmpDT.NewRow()
                        row("GKM_ID") = NewInt()
                        row("GKM_KONTO") = sData(0).ToString
                        row("GKM_PARTNER") = sData(1).ToString
                        row("GKM_VN") = sData(2).ToString
                        row("GKM_NALOG") = sData(3).ToString
                        row("GKM_DATNALOG") = sData(4).ToString
                        row("GKM_DOK") = sData(5).ToString
                        row("GKM_DATDOK") = sData(6).ToString
                        ' "12.50" becomes "12,50" before the row converts the text into the
                        ' Decimal column.
                        row("GKM_DUGUJE") = sData(7).ToString.Replace(".", ",")
                        row("GKM_POTRAZUJE") = sData(8).ToString.Replace(".", ",")
                        row("GKM_OPIS") = sData(9).ToString
                        row("GKM_DPO") = sData(10).ToString
                        row("GKM_OBRJED") = sData(11).ToString
                        ' CSV rows always carry an empty counter-account.
                        row("GKM_PROTUKONTO") = ""
                        If ceProsireniFormat.Checked Then
                            row("GKM_PDVOSNOVICAIZLAZ") = sData(12).ToString.Replace(".", ",")
                            row("GKM_PDVOSNOVICAULAZ") = sData(13).ToString.Replace(".", ",")
                            row("GKM_PDVIZNOS") = sData(14).ToString.Replace(".", ",")

                            row("GKM_PDVKNJIGA") = sData(15).ToString.ToString.Trim
                            row("GKM_GRADID") = sData(16).ToString.ToString.Trim
                        End If
                        '2012-01-08 'dodao novu kolonu "Protukonto" da  bi se prepoznalo knjizenje u Cloud transferu

                        tmpDT.Rows.Add(row)

                        'da bi se mogla lovit grešku 
                        l = l + 1
                    Loop
                    End Using
                    ' The table is added only after the whole file has been read. After any
                    ' failure tmpDS has zero tables, and Snimi's guard refuses to save. Using
                    ' closes the reader on both paths.
                    tmpDS.Tables.Add(tmpDT)
                Catch ex As Exception
                    MsgBox("GREŠKA LINIJA:" & l & vbNewLine & ex.ToString)

                End Try

            End If
        End If
    End Sub
    ''' <summary>
    ''' Does nothing, with no message, unless a file, number, type, date and at least one table are
    ''' all present.
    ''' </summary>
    Private Sub Snimi()
        If txtFile.Text <> "" AndAlso txtBrojNaloga.Text <> "" AndAlso LookUpVN.Text <> "" AndAlso deDatumNaloga.EditValue IsNot Nothing AndAlso tmpDS IsNot Nothing AndAlso tmpDS.Tables.Count > 0 Then
            tGodina = Year(deDatumNaloga.EditValue)
            txtBrojNaloga.Text = txtBrojNaloga.Text.Trim

            'uskladi Vrstu naloga, datum I BROJ NALOGA
            'dodajemo jer nisu u radnim datotekama
            If Not tmpDS.Tables(0).Columns.Contains("GKM_VN") Then tmpDS.Tables(0).Columns.Add("GKM_VN", GetType(System.String))
            If Not tmpDS.Tables(0).Columns.Contains("GKM_NALOG") Then tmpDS.Tables(0).Columns.Add("GKM_NALOG", GetType(System.String))
            If Not tmpDS.Tables(0).Columns.Contains("GKM_DATNALOG") Then tmpDS.Tables(0).Columns.Add("GKM_DATNALOG", GetType(System.DateTime))

            ' Every row gets the form's values, so one file is always imported as a single order,
            ' whatever the file said.
            For i = 0 To tmpDS.Tables(0).Rows.Count - 1
                tmpDS.Tables(0).Rows(i)("GKM_VN") = LookUpVN.EditValue
                tmpDS.Tables(0).Rows(i)("GKM_NALOG") = txtBrojNaloga.Text
                tmpDS.Tables(0).Rows(i)("GKM_DATNALOG") = deDatumNaloga.EditValue
            Next

            If myFormat = 0 Then
                ' 0 imports straight away and a positive value asks first. A negative value
                ' neither imports nor asks, yet the form still closes below.
                Dim PostojiisRNC As Int16 = classGKDnevni.ImportNaloga_Provjera(LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue)
                If PostojiisRNC = 0 Then
                    ' Only the XML branch renames the source file after a successful import.
                    If classGKDnevni.ImportNaloga(tmpDS, False, False) Then
                        RenameProcesiraniFajl(txtFile.Text)
                        ' Example: type "IZ", number "17" and year 2020 give the key "IZ-17-2020".
                        Dim GodinaNalog As String = LookUpVN.EditValue & "-" & txtBrojNaloga.Text & "-" & tGodina
                        _PopulateGKDnevniCallback(100, GodinaNalog, LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue, tGodina)
                    End If
                ElseIf PostojiisRNC > 0 Then
                    ' ShowYesNo stores the answer in the shared gYesNo, which is read on the next
                    ' line.
                    ShowYesNo(LR(624, -1), LR(625, -1), LR(21, -1), False)
                    ' Answering No exits before Close, so the form stays open for changes.
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub
                    If classGKDnevni.ImportNaloga(tmpDS, False, False) Then
                        RenameProcesiraniFajl(txtFile.Text)
                        Dim GodinaNalog As String = LookUpVN.EditValue & "-" & txtBrojNaloga.Text & "-" & tGodina
                        _PopulateGKDnevniCallback(100, GodinaNalog, LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue, tGodina)
                    End If
                End If
            Else
                Dim PostojiisRNC As Int16 = classGKDnevni.ImportNaloga_Provjera(LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue)
                If PostojiisRNC = 0 Then
                    ' The CSV branch passes the extended-format flag and does not rename the file.
                    If classGKDnevni.ImportNaloga(tmpDS, False, ceProsireniFormat.Checked) Then
                        Dim GodinaNalog As String = LookUpVN.EditValue & "-" & txtBrojNaloga.Text & "-" & tGodina
                        _PopulateGKDnevniCallback(100, GodinaNalog, LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue, tGodina)
                    End If
                ElseIf PostojiisRNC > 0 Then
                    ShowYesNo(LR(624, -1), LR(625, -1), LR(21, -1), False)
                    If gYesNo = ENUM_YES_NO.NO Then Exit Sub
                    If classGKDnevni.ImportNaloga(tmpDS, False, ceProsireniFormat.Checked) Then
                        Dim GodinaNalog As String = LookUpVN.EditValue & "-" & txtBrojNaloga.Text & "-" & tGodina
                        _PopulateGKDnevniCallback(100, GodinaNalog, LookUpVN.EditValue, txtBrojNaloga.Text, deDatumNaloga.EditValue, tGodina)
                    End If
                End If
            End If
            ' Reached after any import attempt, whether it succeeded or failed, and after a
            ' negative check result.
            Me.Close()
        End If
    End Sub
End Class
