''' <summary>
''' A form for printing document labels. It shows document header rows from DTZags in a grid and
''' keeps the label layout in company settings: margins, size, font, an HTML template, and barcode
''' switches and positions. It prints one label report for each selected row. Load binds the data,
''' then fills the font list, then applies the stored settings. Printaj saves the current layout
''' first and then prints. The my* fields are shared between the row loop and the report
''' constructor: each selected row overwrites them just before its report is built.
''' </summary>
Public Class PrintLabeleDokument
    ''' <summary>
    ''' These per-row values are copied from each selected grid row in Printaj and passed to
    ''' RMLabeleReportZebra2. They are overwritten on every pass, so after printing they hold only
    ''' the last printed row.
    ''' </summary>
    Dim myDok As String = ""
    Dim myDatDok As String = ""
    Dim myVrstaDokumenta As String = ""
    Dim myKupacID As String = ""
    Dim myPrimalac As String = ""
    Dim myObrJed As String = ""
    Dim myNacinIsporuka As String = ""

    ''' <summary>
    ''' Holds the header rows shown in GCZag. It is bound once in Load, so it has to be assigned
    ''' before the form loads. Printaj reads columns RMZ_DOK, RMZ_DATDOK, RMZ_VD, RMZ_PARTNER,
    ''' PRIMALACNAZIV, OBRJEDNAZIV and ISPORUKA_NACIN from the rows it gets from GVZag.
    ''' </summary>
    Friend DTZags As DataTable

    ''' <summary>
    ''' The order matters. The font lookup must hold its rows before Ucitaj_Postavke sets
    ''' cboAnkaFont.EditValue, so that a stored font name can match a row. Loading settings last
    ''' lets stored values replace the Tahoma default and the designer defaults.
    ''' </summary>
    Private Sub PrintLabeleDokument_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GCZag.DataSource = DTZags
        Resursi()
        PopulateCBOAnkaFont()
        Ucitaj_Postavke()
    End Sub

    Private Sub Resursi()
        ' All three captions come from LR by numeric id; the title gets " DOC" appended.
        Me.Text = LR(1459, -1) & " DOC"
        btnOtkazi.Text = LR(15, 0)
        btnPrint.Text = LR(160, 0)
    End Sub

    Private Sub PopulateCBOAnkaFont()
        ' Builds a fixed list of six fonts. ID and Naziv are identical in every row, so EditValue
        ' and the displayed Text are the same string. Snimi_Postavke relies on this, because it
        ' saves cboAnkaFont.Text while Ucitaj_Postavke restores into EditValue.
        With cboAnkaFont
            Dim DtTemp As New DataTable("Opcije")
            DtTemp.Columns.Add("ID", System.Type.GetType("System.String"))
            'Povratna vrijednost u kveriju
            DtTemp.Columns.Add("Naziv", System.Type.GetType("System.String"))
            'Vrijednost koja se prikazuje u comboboxu

            Dim drTemp As DataRow
            'OPCIJE IZBORNIKA
            drTemp = DtTemp.NewRow
            drTemp("ID") = "Tahoma"
            drTemp("Naziv") = "Tahoma"
            DtTemp.Rows.Add(drTemp)

            drTemp = DtTemp.NewRow
            drTemp("ID") = "Arial"
            drTemp("Naziv") = "Arial"
            DtTemp.Rows.Add(drTemp)

            drTemp = DtTemp.NewRow
            drTemp("ID") = "Times New Roman"
            drTemp("Naziv") = "Times New Roman"
            DtTemp.Rows.Add(drTemp)

            drTemp = DtTemp.NewRow
            drTemp("ID") = "Arial Narrow"
            drTemp("Naziv") = "Arial Narrow"
            DtTemp.Rows.Add(drTemp)

            drTemp = DtTemp.NewRow
            drTemp("ID") = "Calibri"
            drTemp("Naziv") = "Calibri"
            DtTemp.Rows.Add(drTemp)

            drTemp = DtTemp.NewRow
            drTemp("ID") = "Courier New"
            drTemp("Naziv") = "Courier New"
            DtTemp.Rows.Add(drTemp)

            ' Naziv is what the editor shows and ID is what EditValue carries. Since both hold the
            ' same name, selecting "Calibri" makes both equal "Calibri".
            .Properties.DataSource = DtTemp
            .Properties.DisplayMember = "Naziv"
            .Properties.ValueMember = "ID"

            Dim lci As DevExpress.XtraEditors.Controls.LookUpColumnInfo
            ' A single lookup column of width 60 makes the dropdown list only the font name.
            lci = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 60)
            .Properties.Columns.Add(lci)

            DtTemp.Dispose()
            DtTemp = Nothing

            ' Sets the default selection. It is replaced later if an AnkaSF setting exists and its
            ' font name can be read.
            .EditValue = "Tahoma"
        End With
    End Sub

    ''' <summary>
    ''' Reads each setting key as a pair of strings, Value1 and Value2. Every key is guarded by
    ''' Contains and by its own Try with an empty Catch, so a missing or unreadable entry leaves
    ''' that control at its current value and later keys still load. If the Value1 assignment
    ''' succeeds and the Value2 one throws, the first control keeps its new value.
    ''' </summary>
    Private Sub Ucitaj_Postavke()
        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaMarginaLR.ToString) Then
            Try
                spinMarginLeft.EditValue = NullToNula(FirmaSettings(FirmaSettingsEnum.AnkaMarginaLR.ToString).Value1)
                spinMarginRight.EditValue = NullToNula(FirmaSettings(FirmaSettingsEnum.AnkaMarginaLR.ToString).Value2)
            Catch
            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaMarginaTB.ToString) Then
            Try
                spinMarginTop.EditValue = NullToNula(FirmaSettings(FirmaSettingsEnum.AnkaMarginaTB.ToString).Value1)
                spinMarginBottom.EditValue = NullToNula(FirmaSettings(FirmaSettingsEnum.AnkaMarginaTB.ToString).Value2)
            Catch
            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaWH.ToString) Then
            Try
                spinWidth.EditValue = NullToNula(FirmaSettings(FirmaSettingsEnum.AnkaWH.ToString).Value1)
                spinHeight.EditValue = NullToNula(FirmaSettings(FirmaSettingsEnum.AnkaWH.ToString).Value2)
            Catch
            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaSF.ToString) Then
            Try
                ' In AnkaSF the order is reversed relative to the assignments: Value2 holds the
                ' size and Value1 holds the font name. "Tahoma" is passed along for the font, the
                ' same name the lookup preselects.
                spinFont.EditValue = NullToNula(FirmaSettings(FirmaSettingsEnum.AnkaSF.ToString).Value2)
                cboAnkaFont.EditValue = NullToNesto(FirmaSettings(FirmaSettingsEnum.AnkaSF.ToString).Value1, "Tahoma")
            Catch ex As Exception
            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaHTML.ToString) Then
            Try
                txtAnkaHTML.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.AnkaHTML.ToString).Value1)
                ' CInt on an empty string throws, so a blank Value2 is caught here and
                ' spinDuzinaNaziva keeps its default. Because the exception comes after
                ' txtAnkaHTML.Text is set, the template is still restored.
                spinDuzinaNaziva.EditValue = CInt(NullToPrazno(FirmaSettings(FirmaSettingsEnum.AnkaHTML.ToString).Value2))
            Catch
            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaBC.ToString) Then
            Try
                'Value1 je EAN13 a Value2 Code128
                If NullToPrazno(NullToPrazno(FirmaSettings(FirmaSettingsEnum.AnkaBC.ToString).Value1)) = "0" Then
                    chkAnkaEAN.Checked = False
                Else
                    chkAnkaEAN.Checked = True
                End If
                If NullToPrazno(NullToPrazno(FirmaSettings(FirmaSettingsEnum.AnkaBC.ToString).Value2)) = "0" Then
                    chkAnkaCode128.Checked = False
                Else
                    chkAnkaCode128.Checked = True
                End If
            Catch
            End Try
        End If

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaBCLokacija.ToString) Then
            Try
                'Value1 je EAN13 a Value2 Code128
                txtEAN13LokacijaVelicina.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.AnkaBCLokacija.ToString).Value1)
                txtCode128LokacijaVelicina.Text = NullToPrazno(FirmaSettings(FirmaSettingsEnum.AnkaBCLokacija.ToString).Value2)
            Catch
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Ucitaj_Postavke key by key. If the key exists, both values of the existing entry are
    ''' updated. Otherwise a new classFirmaSettings is created with uBazi 0 and added under the enum
    ''' name. SnimiPromjeneFirmaSettings(0, key) is then called for each key, whichever branch ran.
    ''' Keys come from FirmaSettingsEnum.ToString in both methods, so load and save always address
    ''' the same entries.
    ''' </summary>
    Private Sub Snimi_Postavke()
        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaMarginaLR.ToString) Then
            'Vadi obje vrijednosti
            FirmaSettings(FirmaSettingsEnum.AnkaMarginaLR.ToString).Value1 = spinMarginLeft.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.AnkaMarginaLR.ToString).Value2 = spinMarginRight.EditValue.ToString
        Else
            Dim o As New classFirmaSettings
            o.Naziv = FirmaSettingsEnum.AnkaMarginaLR.ToString
            o.Value1 = spinMarginLeft.EditValue.ToString
            o.Value2 = spinMarginRight.EditValue.ToString
            o.uBazi = 0 'snimaj
            FirmaSettings.Add(o, FirmaSettingsEnum.AnkaMarginaLR.ToString)
        End If
        ' Called after every key, whichever branch ran, so both an updated entry and a newly added
        ' one reach the same save call.
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.AnkaMarginaLR.ToString)

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaMarginaTB.ToString) Then
            'Vadi obje vrijednosti
            FirmaSettings(FirmaSettingsEnum.AnkaMarginaTB.ToString).Value1 = spinMarginTop.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.AnkaMarginaTB.ToString).Value2 = spinMarginBottom.EditValue.ToString
        Else
            Dim o As New classFirmaSettings
            o.Naziv = FirmaSettingsEnum.AnkaMarginaTB.ToString
            o.Value1 = spinMarginTop.EditValue.ToString
            o.Value2 = spinMarginBottom.EditValue.ToString
            o.uBazi = 0 'snimaj
            FirmaSettings.Add(o, FirmaSettingsEnum.AnkaMarginaTB.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.AnkaMarginaTB.ToString)

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaWH.ToString) Then
            'Vadi obje vrijednosti
            FirmaSettings(FirmaSettingsEnum.AnkaWH.ToString).Value1 = spinWidth.EditValue.ToString
            FirmaSettings(FirmaSettingsEnum.AnkaWH.ToString).Value2 = spinHeight.EditValue.ToString
        Else
            Dim o As New classFirmaSettings
            o.Naziv = FirmaSettingsEnum.AnkaWH.ToString
            o.Value1 = spinWidth.EditValue.ToString
            o.Value2 = spinHeight.EditValue.ToString
            o.uBazi = 0 'snimaj
            FirmaSettings.Add(o, FirmaSettingsEnum.AnkaWH.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.AnkaWH.ToString)

        'Value1 je Font naziv a Value2 je Size
        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaSF.ToString) Then
            'Vadi obje vrijednosti
            FirmaSettings(FirmaSettingsEnum.AnkaSF.ToString).Value1 = cboAnkaFont.Text
            FirmaSettings(FirmaSettingsEnum.AnkaSF.ToString).Value2 = spinFont.EditValue.ToString
        Else
            Dim o As New classFirmaSettings
            o.Naziv = FirmaSettingsEnum.AnkaSF.ToString
            o.Value1 = cboAnkaFont.Text
            o.Value2 = spinFont.EditValue.ToString
            o.uBazi = 0 'snimaj
            FirmaSettings.Add(o, FirmaSettingsEnum.AnkaSF.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.AnkaSF.ToString)

        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaHTML.ToString) Then
            'Vadi obje vrijednosti
            FirmaSettings(FirmaSettingsEnum.AnkaHTML.ToString).Value1 = txtAnkaHTML.Text
            FirmaSettings(FirmaSettingsEnum.AnkaHTML.ToString).Value2 = spinDuzinaNaziva.EditValue.ToString
        Else
            Dim o As New classFirmaSettings
            o.Naziv = FirmaSettingsEnum.AnkaHTML.ToString
            o.Value1 = txtAnkaHTML.Text
            o.Value2 = spinDuzinaNaziva.EditValue.ToString
            o.uBazi = 0 'snimaj
            FirmaSettings.Add(o, FirmaSettingsEnum.AnkaHTML.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.AnkaHTML.ToString)

        ' Checkbox states are written as "1" or "0" strings. Value1 is the EAN13 switch and Value2
        ' is the Code128 switch, matching the "0" test used when loading.
        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaBC.ToString) Then
            'Value1 je EAN13 a Value2 Code128
            If chkAnkaEAN.Checked Then
                FirmaSettings(FirmaSettingsEnum.AnkaBC.ToString).Value1 = "1"
            Else
                FirmaSettings(FirmaSettingsEnum.AnkaBC.ToString).Value1 = "0"
            End If
            If chkAnkaCode128.Checked Then
                FirmaSettings(FirmaSettingsEnum.AnkaBC.ToString).Value2 = "1"
            Else
                FirmaSettings(FirmaSettingsEnum.AnkaBC.ToString).Value2 = "0"
            End If
        Else
            Dim o As New classFirmaSettings
            o.Naziv = FirmaSettingsEnum.AnkaBC.ToString
            'Value1 je EAN13 a Value2 Code128
            If chkAnkaEAN.Checked Then
                o.Value1 = "1"
            Else
                o.Value1 = "0"
            End If
            If chkAnkaCode128.Checked Then
                o.Value2 = "1"
            Else
                o.Value2 = "0"
            End If

            o.uBazi = 0 'snimaj
            FirmaSettings.Add(o, FirmaSettingsEnum.AnkaBC.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.AnkaBC.ToString)

        ' The location text is saved exactly as typed, with no check of the X,Y,W,H format.
        If FirmaSettings.Contains(FirmaSettingsEnum.AnkaBCLokacija.ToString) Then
            'Value1 je EAN13 a Value2 Code128
            FirmaSettings(FirmaSettingsEnum.AnkaBCLokacija.ToString).Value1 = txtEAN13LokacijaVelicina.Text
            FirmaSettings(FirmaSettingsEnum.AnkaBCLokacija.ToString).Value2 = txtCode128LokacijaVelicina.Text
        Else
            Dim o As New classFirmaSettings
            o.Naziv = FirmaSettingsEnum.AnkaBCLokacija.ToString
            'Value1 je EAN13 a Value2 Code128
            o.Value1 = txtEAN13LokacijaVelicina.Text
            o.Value2 = txtCode128LokacijaVelicina.Text
            o.uBazi = 0 'snimaj
            FirmaSettings.Add(o, FirmaSettingsEnum.AnkaBCLokacija.ToString)
        End If
        SnimiPromjeneFirmaSettings(0, FirmaSettingsEnum.AnkaBCLokacija.ToString)
    End Sub

    Private Sub btnOtkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOtkazi.Click
        ' Closes without calling Snimi_Postavke, so layout edits are kept only when Print is
        ' pressed.
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' Printing also saves the layout, because Printaj calls Snimi_Postavke first.
        Printaj()
    End Sub

    Private Sub cmdAnkaHelp_Click(sender As Object, e As EventArgs) Handles cmdAnkaHelp.Click
        ' The help text is built at click time, so the character count reflects the template
        ' currently in txtAnkaHTML. It lists the bracketed field tags, the HTML tags, and the
        ' X,Y,W,H order for both barcodes, with examples the user can copy into the template and
        ' location fields.
        MyNotePad("" & _
                  "Broj slova (max 1000):" & txtAnkaHTML.Text.Length & vbNewLine & _
                  vbNewLine & _
                  "TAGOVI za polja:" & vbNewLine & _
                  "[DOKUMENT]" & vbNewLine & _
                  "[DATUM]" & vbNewLine & _
                  "[VRSTADOKUMENTA]" & vbNewLine & _
                  "[PRIMALAC]" & vbNewLine & _
                  "[PARTNER_NAZIV]" & vbNewLine & _
                  "[PARTNER_ADRESA]" & vbNewLine & _
                  "[PARTNER_GRAD]" & vbNewLine & _
                  "[PARTNER_ZIP]" & vbNewLine & _
                  "[PARTNER_TEL]" & vbNewLine & _
                  "[PARTNER_EMAIL]" & vbNewLine & _
                  "[OBRJED_NAZIV]" & vbNewLine & _
                  "[NACIN_ISPORUKE]" & vbNewLine & _
                  vbNewLine & _
                  "TAGOVI za html:" & vbNewLine & _
                  "<br> novi red" & vbNewLine & _
                  "<b></b> bold" & vbNewLine & _
                  "<small></small> manja slova" & vbNewLine & _
                  "<i></i> italic" & vbNewLine & _
                  "<u></u> underline" & vbNewLine & _
                  vbNewLine & _
                  "Mogu se korisiti i <table><tr><td> </td></tr></table> tagovi." & vbNewLine & _
                  vbNewLine & _
                  "Primjer:" & vbNewLine & vbNewLine & _
                  "Šifra: [DATUM]   Dok: [DOKUMENT] <br>" & _
                  "<b>[VRSTADOKUMENTA]</b><br>" & _
                  "<small>Isporuka:</small><b> [PARTNER_NAZIV]</b> <br>" & _
                  "[PARTNER_ADRESA]<br>" & _
                  vbNewLine & _
                  "Margine obično treba ostaviti 0. Font Size je od 1 do 7 po HTML pravilima." & vbNewLine & _
                  "Width/Height (Širina i Visina) naljepnice je u mikrometrima." & vbNewLine & _
                  "Arial Narrow najviše iskorištava prostor." & vbNewLine & _
                  vbNewLine & _
                  "Za slobodno namještanje lokacije i veličine bar koda (X,Y,W,H):" & vbNewLine & _
                  "EAN13   Barkod postavke: LokacijaX, LokacijaY, Širina(W), Visina(H) npr: 50,50,400,50" & vbNewLine & _
                  "Code128 Barkod postavke: LokacijaX, LokacijaY, Širina(W), Visina(H) npr: 50,1200,400,50" & vbNewLine & _
                  vbNewLine & _
                  "LokacijaX: Desno   LokacijaY: Dole" & vbNewLine & _
                  "tj. slobodno namještanje bar koda ide (X,Y,W,H): Desno,Dole,Širina,Visina" & vbNewLine _
                  )
    End Sub

    ''' <summary>
    ''' Saves the layout and then prints one label report for each selected row of GVZag. For each
    ''' row, a report is built from the current control values plus that row's fields, printed, and
    ''' disposed before the next row.
    ''' </summary>
    Private Sub Printaj()
        ' The save runs before the selection check, so the layout is stored even when nothing is
        ' printed.
        Snimi_Postavke()

        Dim nAna1 As Integer = 0
        nAna1 = GVZag.SelectedRowsCount

        ' With no selected rows, the LR(175) warning is shown and nothing is printed.
        If nAna1 = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If

        Dim ar As DataRow
        'Za printat ćon tabeli s višestrukim odabirom
        With GVZag
            ' Walks row handles from 0 upward. The data row is fetched before the selection test,
            ' and only selected handles are used.
            For i = 0 To .RowCount
                ar = .GetDataRow(i)

                If .IsRowSelected(i) = True Then
                    ' Each DataRow value is converted to String implicitly. A DBNull in the document,
                    ' date, type or partner column throws here, and the remaining ticked rows are not printed.
                    myDok = ar("RMZ_DOK")
                    myDatDok = ar("RMZ_DATDOK")
                    myVrstaDokumenta = ar("RMZ_VD")
                    myKupacID = ar("RMZ_PARTNER")
                    myVrstaDokumenta = ar("RMZ_VD")
                    ' These three columns go through NullToPrazno, unlike the four columns above
                    ' them.
                    myPrimalac = NullToPrazno(ar("PRIMALACNAZIV"))
                    myObrJed = NullToPrazno(ar("OBRJEDNAZIV"))
                    myNacinIsporuka = NullToPrazno(ar("ISPORUKA_NACIN"))

                    ' Layout values come straight from the controls as typed at this moment; the
                    ' spin values are passed as their EditValue objects. Because of that, every
                    ' row in one run gets the same layout and template, and only the last seven
                    ' arguments change from row to row.
                    Dim rpt As DevExpress.XtraReports.IReport = Nothing
                    rpt = New RMLabeleReportZebra2(spinMarginLeft.EditValue, _
                                                  spinMarginRight.EditValue, _
                                                  spinMarginTop.EditValue, _
                                                  spinMarginBottom.EditValue, _
                                                  spinWidth.EditValue, _
                                                  spinHeight.EditValue, _
                                                  cboAnkaFont.Text, _
                                                  spinFont.EditValue, _
                                                  txtAnkaHTML.Text, _
                                                  chkAnkaEAN.Checked, _
                                                  chkAnkaCode128.Checked, _
                                                  spinDuzinaNaziva.EditValue, _
                                                  txtEAN13LokacijaVelicina.Text, _
                                                  txtCode128LokacijaVelicina.Text, _
                                                  myDok, myDatDok, myVrstaDokumenta, myKupacID, myPrimalac, myObrJed, myNacinIsporuka)

                    ' The report is wrapped in a print tool so it can be printed without opening a
                    ' preview.
                    Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(rpt, False)

                    ' ReportPrintTool.Print() sends the report to the default printer without a
                    ' dialog, so each selected row becomes a separate print job.
                    printTool.Print()
                    ' Each report is disposed right after it is printed, so a large selection does
                    ' not keep many report instances alive.
                    CType(rpt, IDisposable).Dispose()
                End If
            Next
        End With
    End Sub
End Class
