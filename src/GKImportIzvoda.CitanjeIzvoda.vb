' Turns one bank statement file into grid rows and header values on the form, with a separate
' parser for each bank index and, for some indexes, further parsers tried in Catch blocks when the
' first one throws. Three reading styles occur: DataSet.ReadXml with tables found by position or
' by name, fixed-width text cut into slices by CitajDioLinije, and delimited text split on '#',
' tab or comma. In each branch the account is known before the view over pravilaDT is filtered,
' and GCC is rebound only after the whole item loop has finished. pravilaDT and IDPrivilaKnjizenja
' are form state that outlive the call: the first is cached across calls, and the second is reset
' here and then set by rule matches.
Imports System.IO

Partial Public Class GKImportIzvoda
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the statement file named in txtDatoteka, in the layout chosen by cboBanke. It
    ''' fills the account, date, number and the debit, credit and balance labels, binds the
    ''' items to GCC, and sets the suggested partner, account and rule id from pravilaDT. Every
    ''' branch builds the same eleven columns (Konto, Partner, Nauceno, RED_BR, NALOGOPRIMAC_1
    ''' to 3, SVRHA, KNJIZENJE, IZNOS, DATUM_VALUTE), so the grid has one shape whatever the
    ''' source. On an error a message box is shown, and the screen keeps whatever had been
    ''' filled up to that point.
    ''' </summary>
    Private Sub PrikaziGridNakonOdabiraFajla()
        ' The rules are loaded once, using the bank selected on the first call, and reused
        ' afterwards. This method reloads them only when pravilaDT is Nothing.
        If pravilaDT Is Nothing Then
            ' The empty table made here is replaced by the table ImportIzvoda_pravila returns.
            ' From then on pravilaDT is not Nothing, so later calls skip this block even after
            ' another bank is chosen in cboBanke.
            pravilaDT = New DataTable
            ' SelectedIndex is narrowed with CShort, so with no item selected the value passed is
            ' -1. Every lookup below adds its own Tip condition, so rule rows whose Tip differs
            ' from the branch's value never reach a view.
            pravilaDT = classGKDnevni.ImportIzvoda_pravila(CShort(cboBanke.SelectedIndex))
            ' iID becomes the primary key so rules can be looked up by id. A duplicate iID in
            ' the loaded table makes this assignment throw.
            pravilaDT.PrimaryKey = New DataColumn() {pravilaDT.Columns("iID")}
        End If

        ' IZODV_DS receives either the tables read from XML or the single table built from a
        ' text file. The grid is bound to a view of one of its tables.
        Dim IZODV_DS As New DataSet("Import")

        ' -1 means no rule matched. It is reset here so a rule id from the previously opened
        ' file does not survive when the new file matches no rule.
        IDPrivilaKnjizenja = -1

        ' Cases are matched against cboBanke.SelectedIndex, partly through GKbanke values and
        ' partly through plain numbers. The order of items in the combo has to stay in step
        ' with these values.
        Select Case cboBanke.SelectedIndex
            ' Both readers in this case use the path in txtDatoteka. The fallback runs for any
            ' failure in the XML block, including one that comes after some header controls were
            ' already filled, so those controls can first show XML values and then be overwritten,
            ' or kept, by the text reading.
            Case CInt(GKbanke.ID_Izvoda_RaiffeisenBank)
                ' The totals are zeroed first, so a failed read does not leave the previous
                ' file's figures on screen.
                lbnUKorist.Text = FMDec(0, 2)
                lbnNaTeret.Text = FMDec(0, 2)
                lbnSaldo.Text = FMDec(0, 2)
                Try
                    ' The file is first read as XML, with the header in Tables(0) and the
                    ' items in Tables(1). Any exception in this block, from a non-XML file to
                    ' a missing column, moves on to the fixed-width text layout in the Catch.
                    IZODV_DS.ReadXml(txtDatoteka.Text)
                    ' Header values come only from row 0 of the first table ReadXml produced. A
                    ' header table without rows throws here and moves control to the text reading.
                    ' A DBNull in RACUN also throws, because VB cannot convert DBNull to String.
                    txtRacun.Text = IZODV_DS.Tables(0).Rows(0).Item("RACUN")
                    ' ReadXml without a schema creates String columns, so the statement date
                    ' reaches the date editor as text, in whatever form the file holds it, and the
                    ' editor has to accept that text.
                    deDatumNaloga.EditValue = IZODV_DS.Tables(0).Rows(0).Item("DATUM_IZVODA")
                    txtBrojIzvoda.Text = IZODV_DS.Tables(0).Rows(0).Item("BROJ_IZVODA")
                    ' CDec converts the header text under the current culture, so the file's
                    ' decimal separator has to match the regional setting for U_KORIST, NA_TERET
                    ' and KONACNI_SALDO to read as intended. Text that CDec rejects throws into
                    ' the text fallback, with the totals already zeroed.
                    lbnUKorist.Text = FMDec(CDec(IZODV_DS.Tables(0).Rows(0).Item("U_KORIST")), 2)
                    lbnNaTeret.Text = FMDec(CDec(IZODV_DS.Tables(0).Rows(0).Item("NA_TERET")), 2)
                    lbnSaldo.Text = FMDec(CDec(IZODV_DS.Tables(0).Rows(0).Item("KONACNI_SALDO")), 2)

                    ' The view only narrows pravilaDT for this lookup. Disposing it after the loop
                    ' leaves the cached rule table and its rows unchanged for the next file.
                    Dim dv As New DataView(pravilaDT)
                    ' This XML path filters with Tip 0, while the text fallback for the same
                    ' case uses cboBanke.SelectedIndex. A rule has to carry the matching Tip
                    ' to be found from each path.
                    dv.RowFilter = "Tip=0 AND DugPot=2 AND Uslov1='" & IZODV_DS.Tables(0).Rows(0).Item("RACUN") & "'"
                    If dv.Count > 0 Then
                        ' Every match is walked and each one overwrites the labels. When
                        ' several rules exist for the same account, the last row of the view
                        ' decides the suggestion and IDPrivilaKnjizenja. The same applies to
                        ' every rule lookup in this method.
                        For ip = 0 To dv.Count - 1
                            ' The two suggestion labels join the text from LR with ':' and the
                            ' rule's value, while lblVN and lblKonto take the bare Partner and
                            ' Konto values. All four labels and IDPrivilaKnjizenja change together
                            ' on each pass, so they always describe the same rule row.
                            lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                            lblVN.Text = dv(ip).Item("Partner")
                            lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                            lblKonto.Text = dv(ip).Item("Konto")
                            IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                        Next
                    End If
                    dv.Dispose()
                    ' Tables(1) is taken as the item table. An XML file that yields a single table
                    ' throws here, after the header controls and the rule suggestion were filled,
                    ' and the text reading takes over.
                    For i = 0 To IZODV_DS.Tables(1).Rows.Count - 1
                        Try
                            ' Amounts with no digit before the decimal comma, such as ",50",
                            ' get a leading zero and become "0,50". Errors on a single row are
                            ' ignored, so one odd value does not stop the others.
                            If IZODV_DS.Tables(1).Rows(i).Item("IZNOS").ToString.StartsWith(",") Then
                                IZODV_DS.Tables(1).Rows(i).Item("IZNOS") = "0" & IZODV_DS.Tables(1).Rows(i).Item("IZNOS")
                            End If
                        Catch
                        End Try
                    Next

                    ' Accepting the edits sets every row's RowState to Unchanged, so the
                    ' patched amounts count as original values rather than pending
                    ' modifications.
                    IZODV_DS.Tables(1).AcceptChanges()
                    IZODV_DS.AcceptChanges()

                    ' These calls add the three columns that the text layouts create first, so
                    ' both paths show Konto, Partner and Nauceno. In rows that already exist,
                    ' the new columns hold DBNull, not String.Empty as in the other branches.
                    IZODV_DS.Tables(1).Columns.Add("Konto", GetType(System.String))
                    IZODV_DS.Tables(1).Columns.Add("Partner", GetType(System.String))
                    IZODV_DS.Tables(1).Columns.Add("Nauceno", GetType(System.String))

                    ' The grid is detached before it is bound to the new view, so it does not
                    ' keep the previous file's source while switching.
                    GCC.DataSource = Nothing
                    ' Because the three columns are appended, they sit after the XML columns in
                    ' this table, while the text layouts declare them first. The names match
                    ' across branches; the column order does not.
                    GCC.DataSource = IZODV_DS.Tables(1).DefaultView
                    GCC.RefreshDataSource()
                    ' Disposing the DataSet does not remove its tables or rows, so the view just
                    ' bound to GCC still holds the items after this call.
                    IZODV_DS.Dispose()
                Catch
                    ' The text fallback starts with a new table and a new StreamReader on the same
                    ' path. The reader is created outside the inner Try, so a missing or locked
                    ' file throws out of this Catch and out of the method without any of the
                    ' messages below.
                    Dim myDT As New DataTable("Halcom")
                    Dim sr As StreamReader
                    ' No encoding is given, so StreamReader decodes as UTF-8 unless the file
                    ' begins with a byte order mark, unlike the later branches that force ASCII.
                    sr = New StreamReader(txtDatoteka.Text)
                    Try
                        ' An empty file makes ReadLine return Nothing, and the StartsWith call
                        ' below then throws into the Catch that shows the error text.
                        Dim linija As String = sr.ReadLine()

                        Dim uKorist As Decimal = 0.0
                        Dim naTeret As Decimal = 0.0

                        ' Only the first two characters are checked before the header slices are
                        ' converted, so a first line that starts with IZ but has other content
                        ' passes this test and can fail only at the CDec calls.
                        If linija.StartsWith("IZ") Then
                            ' Header amounts are whole hundredths: a field reading
                            ' "000000000012345" gives 123.45.
                            naTeret = CDec(CitajDioLinije(linija, 41, 15)) / 100
                            ' The debit total comes from the 15-character slice at 41 and the
                            ' credit total from the one at 58, so the debit is read first even
                            ' though the credit label is filled first below.
                            uKorist = CDec(CitajDioLinije(linija, 58, 15)) / 100

                            lbnUKorist.Text = FMDec(uKorist, 2)
                            lbnNaTeret.Text = FMDec(naTeret, 2)
                            ' The balance shown is this statement's credits minus its debits,
                            ' not a balance taken from the file. For example, 1,000.00 credit
                            ' and 250.00 debit give 750.00.
                            lbnSaldo.Text = FMDec(uKorist - naTeret, 2)

                            ' The account is the 16-character slice at 3, and this same text is
                            ' compared with Uslov1 in the rule filter below, so any padding or
                            ' leading zeros it carries must match the stored rule text exactly.
                            txtRacun.Text = CitajDioLinije(linija, 3, 16)
                            deDatumNaloga.EditValue = PretvoriUDatum(CitajDioLinije(linija, 90, 8))

                            ' No statement number is read in this layout, so "0" is shown.
                            txtBrojIzvoda.Text = "0"
                            Dim dv As New DataView(pravilaDT)
                            Dim uslov As String = String.Empty

                            ' Here Tip is the combo index, matching the other text layouts.
                            uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                            dv.RowFilter = uslov
                            If dv.Count > 0 Then
                                For i = 0 To dv.Count - 1
                                    lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(i).Item("Partner")
                                    lblVN.Text = dv(i).Item("Partner")
                                    lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(i).Item("Konto")
                                    lblKonto.Text = dv(i).Item("Konto")
                                    IDPrivilaKnjizenja = CInt(dv(i).Item("iID"))
                                Next
                            End If
                            dv.Dispose()
                        Else
                            MsgBox("NEISPRAVAN FORMAT DATOTEKE. Prva linija u datoteci mora biti IZ linija.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                            ' Exit Sub here skips the rule matching at the end of the method,
                            ' and the grid keeps showing the previous file.
                            sr.Close()
                            sr.Dispose()
                            Exit Sub
                        End If

                        ' Same columns in the same order as every other branch. Keep them in
                        ' step so the grid's shape does not depend on the bank.
                        myDT.Columns.Clear()
                        myDT.Columns.Add("Konto", GetType(System.String))
                        myDT.Columns.Add("Partner", GetType(System.String))
                        myDT.Columns.Add("Nauceno", GetType(System.String))
                        myDT.Columns.Add("RED_BR", GetType(Short))
                        myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                        myDT.Columns.Add("SVRHA", GetType(System.String))
                        myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                        myDT.Columns.Add("IZNOS", GetType(System.String))
                        myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                        ' RED_BR is a Short, so numbering overflows after 32,767 item lines
                        ' and the load ends in the Catch.
                        Dim iLinije As Short = 1
                        ' Every remaining line, including a blank last line, becomes an item. Any
                        ' conversion failure ends the loop in the Catch, and because binding
                        ' happens after the loop, the grid then keeps its previous source and the
                        ' rows read so far are dropped.
                        While Not sr.EndOfStream()
                            linija = sr.ReadLine()
                            Dim dr As DataRow = myDT.NewRow
                            dr.Item("Konto") = String.Empty
                            dr.Item("Partner") = String.Empty
                            dr.Item("Nauceno") = String.Empty
                            dr.Item("RED_BR") = iLinije
                            ' naTeret is reused for the single item amount, not as a running
                            ' total. The header totals were already set before the loop.
                            naTeret = CDec(CitajDioLinije(linija, 250, 15)) / 100

                            ' The direction is the single character at 247. The amount slice at
                            ' 250 is divided by 100 unsigned, so the side of the item comes only
                            ' from this character.
                            Dim zaduzenje As String = CitajDioLinije(linija, 247, 1)

                            ' The partner columns come from the 38/16, 72/32 and 107/32 slices,
                            ' and the purpose from 177/60, with no trimming, so padding from the
                            ' fixed-width file stays in the grid text.
                            dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 38, 16)
                            dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 72, 32)
                            dr.Item("NALOGOPRIMAC_3") = CitajDioLinije(linija, 107, 32)
                            dr.Item("SVRHA") = CitajDioLinije(linija, 177, 60)

                            ' Only "D" marks a debit. Any other character, including a blank,
                            ' becomes a credit.
                            If zaduzenje = "D" Then
                                dr.Item("KNJIZENJE") = "D"
                            Else
                                dr.Item("KNJIZENJE") = "C"
                            End If
                            ' IZNOS is a text column in this table, so the Decimal is stored
                            ' as text.
                            dr.Item("IZNOS") = naTeret
                            ' The value date is the 8-character slice at 316, converted by
                            ' PretvoriUDatum and stored in the DateTime column. A result the
                            ' column cannot take throws into the Catch and stops the load.
                            dr.Item("DATUM_VALUTE") = PretvoriUDatum(CitajDioLinije(linija, 316, 8))
                            myDT.Rows.Add(dr)
                            ' The counter grows only after Rows.Add has succeeded, so RED_BR runs
                            ' 1, 2, 3 and so on for the lines that were added, with no gaps.
                            iLinije += 1
                        End While

                        IZODV_DS.Tables.Add(myDT)

                        GCC.DataSource = Nothing
                        GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                        GCC.RefreshDataSource()
                        IZODV_DS.Dispose()
                    Catch ex As Exception
                        ' ex.ToString carries the exception type, message and stack trace, so this
                        ' box can be long. On a failure inside the loop nothing new is bound to
                        ' the grid.
                        MsgBox("Error Raiffeisen txt/dat:" & vbCrLf & ex.ToString)
                    End Try
                    ' Closing after the inner Try releases the file whether the text reading
                    ' succeeded or ended in the error message above.
                    sr.Close()
                    sr.Dispose()
                End Try

            ' This case runs up to three readers in nested Catch blocks: an XML layout with the
            ' tables G_3 and G_1, a second XML layout with the tables G_1, G_6 and G_5, and a
            ' fixed-width text layout with a Z header. Each later reader runs only when the one
            ' before it threw.
            Case CInt(GKbanke.ID_Izvoda_UniCredit_banka)
                lbnUKorist.Text = FMDec(0, 2)
                lbnNaTeret.Text = FMDec(0, 2)
                lbnSaldo.Text = FMDec(0, 2)
                Try
                    ' ReadXml loads each repeating element group of the file as its own table in
                    ' IZODV_DS. A file that is not well-formed XML throws here, before any header
                    ' field apart from the zeroed totals has changed.
                    IZODV_DS.ReadXml(txtDatoteka.Text)

                    Dim myDT As New DataTable("UniCredit")
                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    ' IZNOS is Decimal in the XML-based tables and String in the text-based ones,
                    ' so the same grid column holds numbers for some layouts and text for others.
                    ' Assigning a value that is not a number throws here.
                    myDT.Columns.Add("IZNOS", GetType(System.Decimal))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    ' ReadXml names tables after the XML elements, so header and item data are
                    ' found by table name, not by position. A table name not listed here is
                    ' ignored. A missing G_1 table leaves the grid empty, and a missing column
                    ' throws, which makes the Catch try the next layout.
                    For iTbl = 0 To IZODV_DS.Tables.Count - 1
                        Select Case IZODV_DS.Tables(iTbl).TableName
                            Case "IZVOD_KOM_KM_UPP"
                                ' Both accepted header table names read CF_DATUM_IZVODA from row 0
                                ' and pass it to FMDT with ShortDate. If neither table is present,
                                ' the date editor keeps the value it had before this file.
                                deDatumNaloga.EditValue = FMDT(IZODV_DS.Tables(iTbl).Rows(0).Item("CF_DATUM_IZVODA"), DateFormat.ShortDate)
                            Case "UBB_IZVOD_KOM_KM_UPP"
                                deDatumNaloga.EditValue = FMDT(IZODV_DS.Tables(iTbl).Rows(0).Item("CF_DATUM_IZVODA"), DateFormat.ShortDate)
                            Case "G_3"
                                ' Account, statement number and the three totals come from row 0
                                ' of G_3. UPP_ID is the account that the rule filter after the
                                ' loop compares with Uslov1.
                                txtRacun.Text = IZODV_DS.Tables(iTbl).Rows(0).Item("UPP_ID")
                                txtBrojIzvoda.Text = IZODV_DS.Tables(iTbl).Rows(0).Item("CF_BR_IZVODA")
                                ' XmlConvert.ToDecimal reads the culture-independent XML
                                ' number form, "1234.56", whatever the regional settings are.
                                ' A value with a decimal comma or a thousands separator throws
                                ' and sends control to the next layout.
                                lbnUKorist.Text = FMDec(Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(0).Item("CS_POT")), 2)
                                lbnNaTeret.Text = FMDec(Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(0).Item("CS_DUG")), 2)
                                lbnSaldo.Text = FMDec(Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(0).Item("CS_SALDO_POSLIJE")), 2)
                            Case "G_1"
                                ' Each G_1 row becomes one grid row in file order and none is
                                ' filtered out, so a row whose debit is zero and whose credit
                                ' element holds 0 is still added as a credit of 0.
                                For i As Integer = 0 To IZODV_DS.Tables(iTbl).Rows.Count - 1
                                    Dim dRow As DataRow = myDT.NewRow
                                    dRow.Item("Konto") = String.Empty
                                    dRow.Item("Partner") = String.Empty
                                    dRow.Item("Nauceno") = String.Empty
                                    ' Numbering starts at 1 for the G_1 table and follows the
                                    ' XML row order.
                                    dRow.Item("RED_BR") = i + 1
                                    ' KOME, CF_SVRHA and NAZIV_BAN fill the three partner columns
                                    ' and SVRHA the purpose. A missing column throws and sends the
                                    ' file to the second XML layout, while a missing value in one
                                    ' row is stored as DBNull.
                                    dRow.Item("NALOGOPRIMAC_1") = IZODV_DS.Tables(iTbl).Rows(i).Item("KOME")
                                    dRow.Item("NALOGOPRIMAC_2") = IZODV_DS.Tables(iTbl).Rows(i).Item("CF_SVRHA")
                                    dRow.Item("NALOGOPRIMAC_3") = IZODV_DS.Tables(iTbl).Rows(i).Item("NAZIV_BAN")
                                    dRow.Item("SVRHA") = IZODV_DS.Tables(iTbl).Rows(i).Item("SVRHA")
                                    ' The direction depends on whether IZNOS_DUGUJE is a
                                    ' non-zero number. IsNumeric follows the current culture.
                                    ' A value starting with "." that it rejects gets a leading
                                    ' zero (".5" becomes "0.5") and is tested again. Anything
                                    ' else that is not numeric, including empty text, counts
                                    ' as 0 and makes the row a credit.
                                    Dim str As String = IZODV_DS.Tables(iTbl).Rows(i).Item("IZNOS_DUGUJE")
                                    Dim iznosDugO As Decimal = 0.0
                                    If IsNumeric(str) Then
                                        iznosDugO = CDec(str)
                                    Else
                                        If str.StartsWith(".") Then
                                            str = "0" & str
                                        Else
                                            str = "0"
                                        End If

                                        If IsNumeric(str) Then
                                            iznosDugO = CDec(str)
                                        End If
                                    End If

                                    If iznosDugO <> 0 Then
                                        dRow.Item("KNJIZENJE") = "D"
                                        ' The stored amount is parsed again from the raw value
                                        ' with XmlConvert, not taken from iznosDugO. The grid
                                        ' therefore holds the invariant reading of the XML
                                        ' text.
                                        dRow.Item("IZNOS") = Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(i).Item("IZNOS_DUGUJE"))
                                    Else
                                        dRow.Item("KNJIZENJE") = "C"
                                        ' A credit row takes IZNOS_POTRAZUJE through
                                        ' XmlConvert.ToDecimal, which rejects empty text, so a row
                                        ' with a zero debit has to carry a credit value or the
                                        ' file falls through to the next layout.
                                        dRow.Item("IZNOS") = Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(i).Item("IZNOS_POTRAZUJE"))
                                    End If
                                    ' The value date text goes into the DateTime column and the
                                    ' DataTable converts it on assignment. Text it cannot convert
                                    ' throws and ends this layout attempt.
                                    dRow.Item("DATUM_VALUTE") = IZODV_DS.Tables(iTbl).Rows(i).Item("DATUM_VALUTE")
                                    myDT.Rows.Add(dRow)
                                Next
                        End Select
                    Next

                    ' The built table is added only after all tables have been walked, so it sits
                    ' after every table ReadXml created, which is why it is found by name and not
                    ' by index.
                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    ' The table is picked by name because the tables ReadXml created come
                    ' before it in the collection.
                    GCC.DataSource = IZODV_DS.Tables("UniCredit").DefaultView
                    GCC.RefreshDataSource()

                    ' This XML layout filters with the fixed Tip 1, so its rules have to be stored
                    ' with Tip 1, while the fixed-width fallback of the same case filters with the
                    ' combo index.
                    Dim dv As New DataView(pravilaDT)
                    dv.RowFilter = "Tip=1 AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                    If dv.Count > 0 Then
                        For ip = 0 To dv.Count - 1
                            lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                            lblVN.Text = dv(ip).Item("Partner")
                            lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                            lblKonto.Text = dv(ip).Item("Konto")
                            IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                        Next
                    End If
                    dv.Dispose()
                Catch
                    ' The second XML layout is tried in a nested Try, and ReadXml reads the file
                    ' again here. Any failure in this block leads to the fixed-width reading in
                    ' the next Catch.
                    Try
                        IZODV_DS.ReadXml(txtDatoteka.Text)

                        Dim myDT As New DataTable("UniCredit")
                        myDT.Columns.Clear()
                        myDT.Columns.Add("Konto", GetType(System.String))
                        myDT.Columns.Add("Partner", GetType(System.String))
                        myDT.Columns.Add("Nauceno", GetType(System.String))
                        myDT.Columns.Add("RED_BR", GetType(Short))
                        myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                        myDT.Columns.Add("SVRHA", GetType(System.String))
                        myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                        myDT.Columns.Add("IZNOS", GetType(System.Decimal))
                        myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                        ' odvojeni_izvodi starts False for this attempt, so the first G_5 table
                        ' met is the only one whose rows are read.
                        Dim odvojeni_izvodi As Boolean = False
                        For iTbl = 0 To IZODV_DS.Tables.Count - 1
                            Select Case IZODV_DS.Tables(iTbl).TableName
                                ' This table name is matched and nothing is read from it, the same
                                ' outcome as for a name not listed at all.
                                Case "IZVOD_KOM_DEV_UPP_EBA"
                                Case "G_1"
                                    ' In this layout the statement date is the DATUM element of
                                    ' row 0 of G_1, while the items come from G_5, so G_1 plays a
                                    ' different role than in the first XML layout.
                                    deDatumNaloga.EditValue = FMDT(IZODV_DS.Tables(iTbl).Rows(0).Item("DATUM"), DateFormat.ShortDate)
                                Case "G_6"
                                    ' The account here is CF_IBAN, so rules for this layout are
                                    ' found only when their Uslov1 holds the CF_IBAN value as it
                                    ' appears in the file.
                                    txtRacun.Text = IZODV_DS.Tables(iTbl).Rows(0).Item("CF_IBAN")
                                    txtBrojIzvoda.Text = IZODV_DS.Tables(iTbl).Rows(0).Item("CF_BR_IZVODA")
                                    ' Totals and balance come from CS_UKUPNO_DIN_POT,
                                    ' CS_UKUPNO_DIN_DUG and CF_SALDO_DEV_DIN, converted with
                                    ' XmlConvert like the first XML layout, so they must be in the
                                    ' culture-independent number form.
                                    lbnUKorist.Text = FMDec(Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(0).Item("CS_UKUPNO_DIN_POT")), 2)
                                    lbnNaTeret.Text = FMDec(Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(0).Item("CS_UKUPNO_DIN_DUG")), 2)
                                    lbnSaldo.Text = FMDec(Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(0).Item("CF_SALDO_DEV_DIN")), 2)
                                Case "G_5"
                                    If odvojeni_izvodi = False Then
                                        ' Only the first half of the G_5 rows is read; for
                                        ' example, 10 rows give indexes 0 to 4. The flag set
                                        ' after the loop stops the rows from being added again
                                        ' if another table with that name follows.
                                        For i As Integer = 0 To IZODV_DS.Tables(iTbl).Rows.Count / 2 - 1
                                            Dim dRow As DataRow = myDT.NewRow
                                            dRow.Item("Konto") = String.Empty
                                            dRow.Item("Partner") = String.Empty
                                            dRow.Item("Nauceno") = String.Empty
                                            dRow.Item("RED_BR") = i + 1
                                            ' NAPOMENA fills the first partner column and CF_OPIS
                                            ' the purpose. The other two partner columns are set
                                            ' to empty strings, not left as DBNull.
                                            dRow.Item("NALOGOPRIMAC_1") = IZODV_DS.Tables(iTbl).Rows(i).Item("NAPOMENA")
                                            dRow.Item("NALOGOPRIMAC_2") = ""
                                            dRow.Item("NALOGOPRIMAC_3") = ""
                                            dRow.Item("SVRHA") = IZODV_DS.Tables(iTbl).Rows(i).Item("CF_OPIS")
                                            ' DIN_DUG goes through the same IsNumeric test as in
                                            ' the first XML layout. A non-zero result makes the
                                            ' row a debit with DIN_DUG as its amount, otherwise it
                                            ' is a credit with DIN_POT.
                                            Dim str As String = IZODV_DS.Tables(iTbl).Rows(i).Item("DIN_DUG")
                                            Dim iznosDug As Decimal = 0.0
                                            If IsNumeric(str) Then
                                                iznosDug = CDec(str)
                                            Else
                                                If str.StartsWith(".") Then
                                                    str = "0" & str
                                                Else
                                                    str = "0"
                                                End If

                                                If IsNumeric(str) Then
                                                    iznosDug = CDec(str)
                                                End If
                                            End If
                                            If iznosDug <> 0 Then
                                                dRow.Item("KNJIZENJE") = "D"
                                                dRow.Item("IZNOS") = Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(i).Item("DIN_DUG"))
                                            Else
                                                dRow.Item("KNJIZENJE") = "C"
                                                dRow.Item("IZNOS") = Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(i).Item("DIN_POT"))
                                            End If
                                            ' The value date text is converted by the DataTable on
                                            ' assignment, as in the first XML layout, and a value
                                            ' it cannot take ends this attempt.
                                            dRow.Item("DATUM_VALUTE") = IZODV_DS.Tables(iTbl).Rows(i).Item("DATUM_VALUTE")
                                            myDT.Rows.Add(dRow)
                                        Next
                                        odvojeni_izvodi = True
                                    End If
                            End Select
                        Next

                        IZODV_DS.Tables.Add(myDT)

                        GCC.DataSource = Nothing
                        GCC.DataSource = IZODV_DS.Tables("UniCredit").DefaultView
                        GCC.RefreshDataSource()

                        Dim dv As New DataView(pravilaDT)
                        dv.RowFilter = "Tip=1 AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                    Catch ex As Exception
                        ' Third attempt: the fixed-width text layout whose first line starts
                        ' with "Z". It is reached only when neither XML layout could be read.
                        Try
                            Dim myDT2 As New DataTable("UniCredit")
                            Dim sr As StreamReader
                            ' The reader is opened inside this Try, so a missing or unreadable
                            ' file is reported through the message in the last Catch of this case.
                            sr = New StreamReader(txtDatoteka.Text)
                            Dim linija As String = sr.ReadLine()
                            Dim uKorist As Decimal = 0.0
                            Dim naTeret As Decimal = 0.0

                            If linija.StartsWith("Z") Then
                                ' Here the debit is the 15-character slice at 123 and the credit
                                ' the one at 101, both whole hundredths. For example
                                ' 000000000050000 at 101 and 000000000020000 at 123 show 500.00
                                ' credit, 200.00 debit and a balance of 300.00.
                                naTeret = CDec(CitajDioLinije(linija, 123, 15)) / 100
                                uKorist = CDec(CitajDioLinije(linija, 101, 15)) / 100

                                lbnUKorist.Text = FMDec(uKorist, 2)
                                lbnNaTeret.Text = FMDec(naTeret, 2)
                                lbnSaldo.Text = FMDec(uKorist - naTeret, 2)

                                ' The account slice starts at 2, one position earlier than in the
                                ' IZ layout, and this text is what the rule filter below compares
                                ' with Uslov1.
                                txtRacun.Text = CitajDioLinije(linija, 2, 16)
                                ' The Z header date is the 8-character slice at 74, converted with
                                ' PretvoriUDatum2 rather than the PretvoriUDatum used by the IZ
                                ' layout.
                                deDatumNaloga.EditValue = PretvoriUDatum2(CitajDioLinije(linija, 74, 8))
                                ' CInt drops leading zeros, so "00042" shows as "42". A
                                ' non-numeric field throws and ends in the Catch below.
                                txtBrojIzvoda.Text = CInt(CitajDioLinije(linija, 69, 5)).ToString

                                Dim dv As New DataView(pravilaDT)
                                Dim uslov As String = String.Empty

                                uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                                dv.RowFilter = uslov
                                If dv.Count > 0 Then
                                    For i = 0 To dv.Count - 1
                                        lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(i).Item("Partner")
                                        lblVN.Text = dv(i).Item("Partner")
                                        lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(i).Item("Konto")
                                        lblKonto.Text = dv(i).Item("Konto")
                                        IDPrivilaKnjizenja = CInt(dv(i).Item("iID"))
                                    Next
                                End If

                                dv.Dispose()

                            Else
                                MsgBox("NEISPRAVAN FORMAT DATOTEKE. Prva linija u datoteci mora biti Z linija.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                                Exit Sub
                            End If

                            myDT2.Columns.Clear()
                            myDT2.Columns.Add("Konto", GetType(System.String))
                            myDT2.Columns.Add("Partner", GetType(System.String))
                            myDT2.Columns.Add("Nauceno", GetType(System.String))
                            myDT2.Columns.Add("RED_BR", GetType(Short))
                            myDT2.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                            myDT2.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                            myDT2.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                            myDT2.Columns.Add("SVRHA", GetType(System.String))
                            myDT2.Columns.Add("KNJIZENJE", GetType(System.String))
                            myDT2.Columns.Add("IZNOS", GetType(System.String))
                            myDT2.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                            Dim iLinije As Short = 1
                            While Not sr.EndOfStream()
                                linija = sr.ReadLine()
                                Dim dRow As DataRow = myDT2.NewRow
                                dRow.Item("Konto") = String.Empty
                                dRow.Item("Partner") = String.Empty
                                dRow.Item("Nauceno") = String.Empty
                                dRow.Item("RED_BR") = iLinije
                                ' Amounts in this layout are decimal text, not hundredths. The
                                ' "." to "," swap plus CDec relies on the current culture
                                ' using "," as the decimal separator: "150.25" becomes
                                ' "150,25", which reads as 150.25 there but as 15025 under a
                                ' culture that uses ".".
                                naTeret = CDec(CitajDioLinije(linija, 194, 17).Trim.Replace(".", ","))
                                ' The credit is the 17-character slice at 211, trimmed and
                                ' converted the same way as the debit slice at 194.
                                Dim IznosKredit As Decimal = CDec(CitajDioLinije(linija, 211, 17).Trim.Replace(".", ","))

                                dRow.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 78, 16).Trim
                                dRow.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 78, 16).Trim
                                dRow.Item("NALOGOPRIMAC_3") = CitajDioLinije(linija, 94, 100).Trim
                                dRow.Item("SVRHA") = CitajDioLinije(linija, 228, 100)

                                If naTeret <> 0 Then
                                    dRow.Item("KNJIZENJE") = "D"
                                Else
                                    dRow.Item("KNJIZENJE") = "C"
                                End If
                                ' Only one of debit and credit is expected to be non-zero, so
                                ' their sum is the line amount. Example: debit 0 and credit
                                ' 150.25 give IZNOS 150.25 with "C". A non-zero debit always
                                ' gives "D", whatever the credit field holds.
                                dRow.Item("IZNOS") = naTeret + IznosKredit
                                ' Each item in this layout takes the header date from
                                ' deDatumNaloga, which was set before the loop, because no
                                ' per-line date is read.
                                dRow.Item("DATUM_VALUTE") = deDatumNaloga.EditValue
                                myDT2.Rows.Add(dRow)
                                iLinije += 1
                            End While

                            IZODV_DS.Tables.Add(myDT2)

                            GCC.DataSource = Nothing
                            GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                            GCC.RefreshDataSource()
                            IZODV_DS.Dispose()
                            sr.Close()
                            sr.Dispose()
                        Catch ex1 As Exception
                            MsgBox("Error Unicredit txt/dat:" & vbCrLf & ex1.ToString)
                        End Try
                    End Try

                End Try

            ' Seven bank indexes share the '#'-separated reader below. Within the group only one
            ' index changes how the purpose field is handled.
            Case CInt(GKbanke.ID_Izvoda_GintasHalcom_SKB), CInt(GKbanke.ID_Izvoda_HyposNOV_Izvod), CInt(GKbanke.ID_Izvoda_PrivBank), CInt(GKbanke.ID_Izvoda_SparKasse), CInt(GKbanke.ID_Izvoda_Vakuf), CInt(GKbanke.ID_Izvoda_ZapadnaHrvatska), CInt(GKbanke.ID_Izvoda_RaiffeisenSvePrivr)
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                ' The reader is created before the Try, so a missing file throws out of the method
                ' rather than into the message at the end of this case.
                sr = New StreamReader(txtDatoteka.Text)
                Dim linija As String = ""
                Dim ItemsArray() As String

                Dim iznosKor As Decimal = 0.0

                Try
                    ' An empty file returns Nothing here, and ToUpper on it throws into the Catch
                    ' at the end of the case.
                    Dim linijaP As String = sr.ReadLine()

                    ' The header line selects the layout. The first two known headers are
                    ' compared ignoring case and put the statement number in field 0 and the
                    ' account in field 2. The three checked below are compared exactly and put
                    ' the account in field 0. Any other first line is rejected.
                    If String.Compare(linijaP.ToUpper, HALCOMTEST4.ToUpper) = 0 OrElse String.Compare(linijaP.ToUpper, HALCOMTEST5.ToUpper) = 0 Then
                        myDT.Columns.Clear()
                        myDT.Columns.Add("Konto", GetType(System.String))
                        myDT.Columns.Add("Partner", GetType(System.String))
                        myDT.Columns.Add("Nauceno", GetType(System.String))
                        myDT.Columns.Add("RED_BR", GetType(Short))
                        myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                        myDT.Columns.Add("SVRHA", GetType(System.String))
                        myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                        myDT.Columns.Add("IZNOS", GetType(System.String))
                        myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))
                        ' i counts data lines after the header. It starts at 1 for the first of
                        ' them and is also written to RED_BR.
                        Dim i As Short = 1
                        Dim dRow As DataRow
                        Dim uKorist As Decimal = 0.0
                        Dim naTeret As Decimal = 0.0

                        While Not sr.EndOfStream() ' Citaj dok ...nije kraj datoteke
                            linija = sr.ReadLine() 'Sljedeca linija. 
                            ' Split does no quoting, so a '#' inside a purpose or name shifts
                            ' every later field. A line with fewer than eleven fields fails on
                            ' ItemsArray(10) and stops the whole load in the Catch.
                            ItemsArray = linija.Split("#") ' Razdvoji sve clanove (columns)  i smjesti u strig array ItemsArray

                            ' Account, date and number come from the first data line only.
                            ' Later lines are taken as belonging to the same statement.
                            If i = 1 Then
                                txtRacun.Text = ItemsArray(2).ToString
                                ' The date field is passed as text to the date editor, with no
                                ' conversion in this method.
                                deDatumNaloga.EditValue = ItemsArray(1).ToString
                                txtBrojIzvoda.Text = ItemsArray(0).ToString
                            End If

                            dRow = myDT.NewRow
                            dRow.Item("Konto") = String.Empty
                            dRow.Item("Partner") = String.Empty
                            dRow.Item("Nauceno") = String.Empty
                            dRow.Item("RED_BR") = i

                            ' In this header form, fields 5, 9 and 10 fill the three partner
                            ' columns and field 8 the purpose.
                            dRow.Item("NALOGOPRIMAC_1") = ItemsArray(5).ToString
                            dRow.Item("NALOGOPRIMAC_2") = ItemsArray(9).ToString
                            dRow.Item("NALOGOPRIMAC_3") = ItemsArray(10).ToString
                            ' One index of the group is compared here and passes field 8 through a
                            ' separate routine before it is stored. Every other index stores the
                            ' field as it was read.
                            If cboBanke.SelectedIndex = CInt(GKbanke.ID_Izvoda_SparKasse) Then
                                dRow.Item("SVRHA") = SparKasse_Ispravka_Provizija(ItemsArray(8).ToString)
                            Else
                                dRow.Item("SVRHA") = ItemsArray(8).ToString
                            End If

                            ' A column 6 value that fails to convert counts as 0, so the row
                            ' falls into the credit branch and takes column 7 instead.
                            Try
                                iznosKor = NullToNula(ItemsArray(6).ToString)
                            Catch
                                iznosKor = 0.0
                            End Try

                            ' A non-zero column 6 makes the row "D" and is added to uKorist.
                            ' Otherwise column 7 is used, marked "C", and added to naTeret.
                            If iznosKor <> 0 Then
                                dRow.Item("KNJIZENJE") = "D"
                                ' The amount is stored as the original field text, while the total
                                ' is added from its CDec value under the current culture. For
                                ' example "125,40" gives IZNOS "125,40" and adds 125.40 when ','
                                ' is the decimal separator.
                                dRow.Item("IZNOS") = ItemsArray(6).ToString
                                uKorist += CDec(ItemsArray(6).ToString)
                            Else
                                dRow.Item("KNJIZENJE") = "C"
                                dRow.Item("IZNOS") = ItemsArray(7).ToString
                                naTeret += CDec(ItemsArray(7).ToString)
                            End If

                            ' Field 4 is taken as the value date. The DataTable converts its text
                            ' into the DateTime column and throws if it cannot.
                            dRow.Item("DATUM_VALUTE") = ItemsArray(4).ToString
                            myDT.Rows.Add(dRow)
                            i += 1
                        End While

                        IZODV_DS.Tables.Add(myDT)

                        GCC.DataSource = Nothing
                        GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                        GCC.RefreshDataSource()
                        lbnUKorist.Text = FMDec(naTeret, 2)
                        lbnNaTeret.Text = FMDec(uKorist, 2)
                        lbnSaldo.Text = FMDec(0, 2)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        ' Rules are matched after the loop here, because in this layout the
                        ' account comes from the first data line and not from the header line.
                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                        sr.Close()
                        sr.Dispose()
                        IZODV_DS.Dispose()

                    ElseIf String.Compare(linijaP, HALCOMTEST) <> 0 AndAlso String.Compare(linijaP, HALCOMTEST2) <> 0 AndAlso String.Compare(linijaP, HALCOMTEST3) <> 0 Then
                        ' Reached for a first line that matches none of the five headers. The
                        ' message lists the expected column names and nothing is loaded, but
                        ' the method still goes on to the rule matching at the end.
                        MsgBox("ISPRAVAN FORMAT DATOTEKE JE:" & vbCrLf & "ST_RACUNA#DATUM_OBD#ST_IZPISKA#VALUTA#DATUM_VAL#ZNESEK_V_BREME#ZNESEK_V_DOBRO#OZNAKA_KNJ#OPIS#RAC_NAL_PREJ#NAZIV_NAL_PREJ#NAMEN" & vbCrLf & " ili " & vbCrLf & "Br. računa#Datum obrade#Br. izvoda#Valuta#Datum valute#Iznos zaduženja#Iznos odobrenja#Oznaka knjiženja#Opis#Račun partnera#Naziv partnera#Svrha" & vbCrLf & "ili" & vbCrLf & "Br. ra�una#Datum obrade#Br. izvoda#Valuta#Datum valute#Iznos zadu�enja#Iznos odobrenja#Oznaka knji�enja#Opis#Ra�un partnera#Naziv partnera#Svrha", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")

                    Else
                        myDT.Columns.Clear()
                        myDT.Columns.Add("Konto", GetType(System.String))
                        myDT.Columns.Add("Partner", GetType(System.String))
                        myDT.Columns.Add("Nauceno", GetType(System.String))
                        myDT.Columns.Add("RED_BR", GetType(Short))
                        myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                        myDT.Columns.Add("SVRHA", GetType(System.String))
                        myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                        myDT.Columns.Add("IZNOS", GetType(System.String))
                        myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))
                        Dim i As Short = 1
                        Dim dRow As DataRow
                        Dim uKorist As Decimal = 0.0
                        Dim naTeret As Decimal = 0.0

                        While Not sr.EndOfStream()
                            linija = sr.ReadLine()
                            ItemsArray = linija.Split("#")

                            If i = 1 Then
                                txtRacun.Text = ItemsArray(0).ToString
                                deDatumNaloga.EditValue = ItemsArray(1).ToString
                                txtBrojIzvoda.Text = ItemsArray(2).ToString
                            End If

                            dRow = myDT.NewRow
                            dRow.Item("Konto") = String.Empty
                            dRow.Item("Partner") = String.Empty
                            dRow.Item("Nauceno") = String.Empty
                            dRow.Item("RED_BR") = i

                            ' In this header form, the partner columns come from fields 8, 9 and
                            ' 10 and the purpose from field 11, so each item line needs at least
                            ' twelve fields.
                            dRow.Item("NALOGOPRIMAC_1") = ItemsArray(8).ToString
                            dRow.Item("NALOGOPRIMAC_2") = ItemsArray(9).ToString
                            dRow.Item("NALOGOPRIMAC_3") = ItemsArray(10).ToString
                            If cboBanke.SelectedIndex = CInt(GKbanke.ID_Izvoda_SparKasse) Then
                                dRow.Item("SVRHA") = SparKasse_Ispravka_Provizija(ItemsArray(11).ToString)
                            Else
                                dRow.Item("SVRHA") = ItemsArray(11).ToString
                            End If

                            ' Field 7 is a posting code. "1" is a debit from column 5 and "2"
                            ' a credit from column 6; "3" and "4" are the same sides with the
                            ' amount negated. Example: code "3" with 100,00 stores -100 and
                            ' lowers the debit total by 100. Any other code adds the row with
                            ' KNJIZENJE and IZNOS left empty.
                            If ItemsArray(7).ToString = "1" Then
                                dRow.Item("KNJIZENJE") = "D"
                                dRow.Item("IZNOS") = ItemsArray(5).ToString
                                uKorist += CDec(ItemsArray(5).ToString)

                            ElseIf ItemsArray(7).ToString = "3" Then
                                dRow.Item("KNJIZENJE") = "D"
                                ' The negated Decimal is stored in the text column, so the minus
                                ' sign reaches the grid text, and the total drops by the same
                                ' amount.
                                dRow.Item("IZNOS") = -CDec(ItemsArray(5).ToString)
                                uKorist += -CDec(ItemsArray(5).ToString)
                            ElseIf ItemsArray(7).ToString = "2" Then
                                dRow.Item("KNJIZENJE") = "C"
                                dRow.Item("IZNOS") = ItemsArray(6).ToString
                                naTeret += CDec(ItemsArray(6).ToString)
                            ElseIf ItemsArray(7).ToString = "4" Then
                                dRow.Item("KNJIZENJE") = "C"
                                dRow.Item("IZNOS") = -CDec(ItemsArray(6).ToString)
                                naTeret += -CDec(ItemsArray(6).ToString)
                            End If

                            ' Field 4 is the value date, as in the other header form of this
                            ' group.
                            dRow.Item("DATUM_VALUTE") = ItemsArray(4).ToString
                            myDT.Rows.Add(dRow)
                            i += 1
                        End While

                        IZODV_DS.Tables.Add(myDT)

                        GCC.DataSource = Nothing
                        GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                        GCC.RefreshDataSource()
                        lbnUKorist.Text = FMDec(naTeret, 2)
                        lbnNaTeret.Text = FMDec(uKorist, 2)
                        lbnSaldo.Text = FMDec(0, 2)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                        sr.Close()
                        sr.Dispose()
                        IZODV_DS.Dispose()
                    End If

                Catch ex As Exception
                    ' The message starts with the last line read, so the offending line can be
                    ' found in the file.
                    MsgBox(linija & vbCrLf & ex.ToString)
                End Try
                ' The reader is also closed here after the Try, so it is released when the Catch
                ' has shown an error.
                sr.Close()
                sr.Dispose()

            ' This index reads fixed-width text. A first line starting with Z selects the first
            ' layout, and any other first line is read as the second layout.
            Case CInt(GKbanke.ID_Izvoda_PrivBankaMIN)
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text)
                ' The header line is read before the Try. An empty file leaves linija as Nothing,
                ' and StartsWith then throws into the outer Catch.
                Dim linija As String = sr.ReadLine()
                Dim uKorist As Decimal = 0.0
                Dim naTeret As Decimal = 0.0

                Try
                    If linija.StartsWith("Z") Then
                        ' Header debit and credit are the 15-character slices at 87 and 107,
                        ' converted by PretvoriUBroj. The balance slice at 127 goes to its label
                        ' as PretvoriUBroj returns it, without FMDec.
                        naTeret = PretvoriUBroj(CitajDioLinije(linija, 87, 15))
                        uKorist = PretvoriUBroj(CitajDioLinije(linija, 107, 15))

                        lbnUKorist.Text = FMDec(uKorist, 2)
                        lbnNaTeret.Text = FMDec(naTeret, 2)

                        lbnSaldo.Text = PretvoriUBroj(CitajDioLinije(linija, 127, 15))
                        'Ove dvije linije ispod su treba uvijek kopirati, jer moraju uvijek biti prije petlje!!!
                        txtRacun.Text = CitajDioLinije(linija, 2, 16)
                        deDatumNaloga.EditValue = PretvoriUDatum(CitajDioLinije(linija, 61, 8))
                        ' The statement number is the 3-character slice at 69, kept as text with
                        ' any leading zeros.
                        txtBrojIzvoda.Text = CitajDioLinije(linija, 69, 3)
                        ' The rule filter below reads txtRacun.Text. If the account assignment
                        ' moved after this point, rules would be matched against the previous
                        ' file's account.
                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For i = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(i).Item("Partner")
                                lblVN.Text = dv(i).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(i).Item("Konto")
                                lblKonto.Text = dv(i).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(i).Item("iID"))
                            Next
                        End If
                        dv.Dispose()

                        myDT.Columns.Clear()
                        myDT.Columns.Add("Konto", GetType(System.String))
                        myDT.Columns.Add("Partner", GetType(System.String))
                        myDT.Columns.Add("Nauceno", GetType(System.String))
                        myDT.Columns.Add("RED_BR", GetType(Short))
                        myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                        myDT.Columns.Add("SVRHA", GetType(System.String))
                        myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                        myDT.Columns.Add("IZNOS", GetType(System.String))
                        myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))
                        Dim iLinije As Short = 1
                        While Not sr.EndOfStream()
                            linija = sr.ReadLine()
                            Dim dr As DataRow = myDT.NewRow
                            dr.Item("Konto") = String.Empty
                            dr.Item("Partner") = String.Empty
                            dr.Item("Nauceno") = String.Empty
                            dr.Item("RED_BR") = iLinije
                            ' The debit slice at 182 decides both the side and which partner
                            ' slices are used below. The credit slice at 197 is read only for
                            ' credit lines.
                            naTeret = PretvoriUBroj(CitajDioLinije(linija, 182, 15))

                            ' Debit lines take the partner account and name from 66/16 and
                            ' 82/35, credit lines from 15/16 and 31/35. The side is chosen by
                            ' whether the debit field is non-zero.
                            If naTeret <> 0 Then
                                dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 66, 16)
                                dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 82, 35)
                            Else
                                dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 15, 16)
                                dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 31, 35)
                            End If

                            ' The third partner column is the 6-character slice at 361 and the
                            ' purpose the 100-character slice at 247, for both sides.
                            dr.Item("NALOGOPRIMAC_3") = CitajDioLinije(linija, 361, 6)
                            dr.Item("SVRHA") = CitajDioLinije(linija, 247, 100)

                            If naTeret <> 0 Then
                                dr.Item("KNJIZENJE") = "D"
                                dr.Item("IZNOS") = PretvoriUBroj(CitajDioLinije(linija, 182, 15))
                            Else
                                dr.Item("KNJIZENJE") = "C"
                                dr.Item("IZNOS") = PretvoriUBroj(CitajDioLinije(linija, 197, 15))
                            End If
                            ' The value date is the 8-character slice at 7 of each item line.
                            dr.Item("DATUM_VALUTE") = PretvoriUDatum(CitajDioLinije(linija, 7, 8))
                            myDT.Rows.Add(dr)
                            iLinije += 1
                        End While

                        IZODV_DS.Tables.Add(myDT)

                        GCC.DataSource = Nothing
                        GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                        GCC.RefreshDataSource()
                        IZODV_DS.Dispose()
                    Else
                        ' Any first line that does not start with "Z" is read as this second
                        ' layout rather than rejected. A file in neither layout fails here and
                        ' is reported by the message below.
                        Try
                            ' The second layout uses PretvoriUBroj3 for the header, with debit at
                            ' 62, credit at 86 and balance at 104, each 15 characters wide.
                            naTeret = PretvoriUBroj3(CitajDioLinije(linija, 62, 15))
                            uKorist = PretvoriUBroj3(CitajDioLinije(linija, 86, 15))

                            lbnUKorist.Text = FMDec(uKorist, 2)
                            lbnNaTeret.Text = FMDec(naTeret, 2)

                            lbnSaldo.Text = PretvoriUBroj3(CitajDioLinije(linija, 104, 15))
                            'Ove dvije linije ispod su treba uvijek kopirati, jer moraju uvijek biti prije petlje!!!
                            txtRacun.Text = CitajDioLinije(linija, 3, 16)
                            ' The date is the 8-character slice at 21, converted by
                            ' PretvoriUDatum3. The account slice at 3 is set just before it, so
                            ' the rule filter below sees the new account.
                            deDatumNaloga.EditValue = PretvoriUDatum3(CitajDioLinije(linija, 21, 8))
                            ' CInt drops leading zeros, so "000000000000007" shows as "7".
                            txtBrojIzvoda.Text = CInt(CitajDioLinije(linija, 131, 15)).ToString
                            Dim dv As New DataView(pravilaDT)
                            Dim uslov As String = String.Empty

                            uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                            dv.RowFilter = uslov
                            If dv.Count > 0 Then
                                For i = 0 To dv.Count - 1
                                    lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(i).Item("Partner")
                                    lblVN.Text = dv(i).Item("Partner")
                                    lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(i).Item("Konto")
                                    lblKonto.Text = dv(i).Item("Konto")
                                    IDPrivilaKnjizenja = CInt(dv(i).Item("iID"))
                                Next
                            End If
                            dv.Dispose()

                            myDT.Columns.Clear()
                            myDT.Columns.Add("Konto", GetType(System.String))
                            myDT.Columns.Add("Partner", GetType(System.String))
                            myDT.Columns.Add("Nauceno", GetType(System.String))
                            myDT.Columns.Add("RED_BR", GetType(Short))
                            myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                            myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                            myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                            myDT.Columns.Add("SVRHA", GetType(System.String))
                            myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                            myDT.Columns.Add("IZNOS", GetType(System.String))
                            myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))
                            Dim iLinije As Short = 1
                            While Not sr.EndOfStream()
                                linija = sr.ReadLine()
                                Dim dr As DataRow = myDT.NewRow
                                dr.Item("Konto") = String.Empty
                                dr.Item("Partner") = String.Empty
                                dr.Item("Nauceno") = String.Empty
                                dr.Item("RED_BR") = iLinije
                                ' Item lines of this layout use PretvoriUBroj, not the variant
                                ' used in the header, with the debit at 258 and the credit at 243.
                                naTeret = PretvoriUBroj(CitajDioLinije(linija, 258, 15))
                                uKorist = PretvoriUBroj(CitajDioLinije(linija, 243, 15))
                                ' The partner account is 27/16 and the name 43/100, the purpose is
                                ' 143/100, and the third partner column is left empty.
                                dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 27, 16)
                                dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 43, 100)
                                dr.Item("NALOGOPRIMAC_3") = ""
                                dr.Item("SVRHA") = CitajDioLinije(linija, 143, 100)

                                If naTeret <> 0 Then
                                    dr.Item("KNJIZENJE") = "D"
                                    dr.Item("IZNOS") = naTeret
                                Else
                                    dr.Item("KNJIZENJE") = "C"
                                    dr.Item("IZNOS") = uKorist
                                End If
                                ' No value date is read per line in this layout, so each row
                                ' takes the statement date.
                                dr.Item("DATUM_VALUTE") = deDatumNaloga.EditValue
                                myDT.Rows.Add(dr)
                                iLinije += 1
                            End While

                            IZODV_DS.Tables.Add(myDT)

                            GCC.DataSource = Nothing
                            GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                            GCC.RefreshDataSource()
                            IZODV_DS.Dispose()
                        Catch ex As Exception
                            ' Failures of the second layout are reported here and do not reach the
                            ' outer Catch, so only one message appears.
                            MsgBox(ex.ToString)
                        End Try
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try
                ' The reader is closed after the Try, so it is released on parse errors as
                ' well as on success.
                sr.Close()
                sr.Dispose()

            ' Index 7 reads two files: an item file and a header file with "_cov" in its name.
            Case 7
                Dim myDT As New DataTable("Halcom")
                Dim datoteka As String = ""
                Dim datotekaCov As String = ""
                ' Two files belong together: the item file and a "_cov" file that holds the
                ' header. Either one may be chosen, and the other name is derived from it.
                If txtDatoteka.Text.Contains("_cov") Then
                    datotekaCov = txtDatoteka.Text
                    ' "_cov " with its trailing space is removed before "_cov", so "stmt_cov
                    ' .txt" gives "stmt.txt" and not "stmt .txt".
                    datoteka = txtDatoteka.Text.Replace("_cov ", "")
                    datoteka = datoteka.Replace("_cov", "")
                Else
                    datoteka = txtDatoteka.Text
                    ' The companion name is tried first with a space before the extension,
                    ' "stmt_cov .txt", and then without, "stmt_cov.txt". A path with no "."
                    ' makes LastIndexOf return -1, and Substring throws outside the Try below.
                    datotekaCov = txtDatoteka.Text.Substring(0, txtDatoteka.Text.LastIndexOf(".")) & "_cov .txt"
                    If Not File.Exists(datotekaCov) Then
                        datotekaCov = txtDatoteka.Text.Substring(0, txtDatoteka.Text.LastIndexOf(".")) & "_cov.txt"
                    End If
                End If
                Dim sr As StreamReader
                ' Both readers are opened before the Try, so a missing item or _cov file
                ' throws here and is not reported by this case's Catch.
                sr = New StreamReader(datoteka)
                Dim srCov As StreamReader
                srCov = New StreamReader(datotekaCov)
                Try
                    ' The header comes from the _cov file, while sr is read only for items.
                    Dim linija As String = srCov.ReadLine()
                    Dim uKorist As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0

                    ' A 145-character header lacks the leading "01". Prefixing it lets the
                    ' check below pass and keeps the field positions the same as in the
                    ' 147-character form.
                    If linija.Length = 145 Then
                        linija = "01" & linija
                    End If

                    ' After the length fix above, the header is accepted only if it starts with
                    ' "01".
                    If linija.StartsWith("01") Then
                        ' Header debit and credit are the 18-character slices at 61 and 85, and
                        ' the balance the one at 103, all converted by the same routine. The
                        ' balance is shown as that routine returns it.
                        naTeret = PretvoriUBroj_SBER(CitajDioLinije(linija, 61, 18))
                        uKorist = PretvoriUBroj_SBER(CitajDioLinije(linija, 85, 18))

                        lbnUKorist.Text = FMDec(uKorist, 2)
                        lbnNaTeret.Text = FMDec(naTeret, 2)
                        lbnSaldo.Text = PretvoriUBroj_SBER(CitajDioLinije(linija, 103, 18))

                        ' Account 3/16, date 21/8 and number 145/3 come from the header, so rules
                        ' match on the header account and not on anything in the item file.
                        txtRacun.Text = CitajDioLinije(linija, 3, 16)
                        deDatumNaloga.EditValue = PretvoriUDatum_SBER(CitajDioLinije(linija, 21, 8))
                        txtBrojIzvoda.Text = CitajDioLinije(linija, 145, 3)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                    Else
                        MsgBox("NEISPRAVAN FORMAT DATOTEKE. Ne postoji ili neipravan _cov.txt datoteka.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                        Exit Sub
                    End If

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    Dim iLinije As Short = 1
                    ' Item lines are read from the start of the item file to its end, with no
                    ' header line skipped.
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        Dim dr As DataRow = myDT.NewRow
                        dr.Item("Konto") = String.Empty
                        dr.Item("Partner") = String.Empty
                        dr.Item("Nauceno") = String.Empty
                        dr.Item("RED_BR") = iLinije

                        ' Type "10" marks a debit; every other value becomes a credit.
                        Dim vrstaPrometa As String = CitajDioLinije(linija, 19, 2)
                        ' The single amount is the 15-character slice at 91. It carries no side,
                        ' which comes from the type code instead.
                        naTeret = PretvoriUBroj_SBER(CitajDioLinije(linija, 91, 15))

                        dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 1, 16)
                        dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 31, 35)
                        ' NALOGOPRIMAC_3 takes 19/4, which overlaps the type field read at
                        ' 19/2.
                        dr.Item("NALOGOPRIMAC_3") = CitajDioLinije(linija, 19, 4)
                        dr.Item("SVRHA") = CitajDioLinije(linija, 160, 140)

                        If vrstaPrometa = "10" Then
                            dr.Item("KNJIZENJE") = "D"
                        Else
                            dr.Item("KNJIZENJE") = "C"
                        End If
                        ' IZNOS holds the converted amount for both sides, so debit and credit
                        ' rows differ only in KNJIZENJE.
                        dr.Item("IZNOS") = naTeret
                        ' The value date is the 6-character slice at 67, converted by a different
                        ' routine than the 8-character header date.
                        dr.Item("DATUM_VALUTE") = PretvoriUDatum_SBER2(CitajDioLinije(linija, 67, 6))
                        myDT.Rows.Add(dr)
                        iLinije += 1
                    End While

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                    srCov.Close()
                    srCov.Dispose()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                Finally
                    ' This Finally runs on every exit from the Try, including the Exit Sub after
                    ' the header message, so both readers are closed on that path as well.
                    sr.Close()
                    sr.Dispose()
                    srCov.Close()
                    srCov.Dispose()
                End Try

            ' Index 8 reads one fixed-width file with an IZ header line and item lines at fixed
            ' positions.
            Case 8
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                ' ASCII decoding turns every byte above 127 into "?", so accented letters in
                ' names and purposes show as "?".
                sr = New StreamReader(txtDatoteka.Text, System.Text.Encoding.ASCII)

                Try
                    Dim linija As String = sr.ReadLine()
                    Dim uKorist As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0

                    If linija.StartsWith("IZ") Then
                        ' Amounts are whole hundredths read as Decimal.
                        naTeret = CDec(CitajDioLinije(linija, 58, 17)) / 100
                        uKorist = CDec(CitajDioLinije(linija, 75, 17)) / 100

                        lbnUKorist.Text = FMDec(uKorist, 2)
                        lbnNaTeret.Text = FMDec(naTeret, 2)

                        Dim PrijePreKorisSVE As String = CitajDioLinije(linija, 92, 17)
                        ' The balance comes from the 17-character slice at 92, also in hundredths
                        ' and kept with its sign.
                        lbnSaldo.Text = FMDec(CDec(CitajDioLinije(linija, 92, 17)) / 100, 2)

                        txtRacun.Text = CitajDioLinije(linija, 3, 16)
                        ' The date is the 8-character slice at 109, the number the 5-character
                        ' slice at 127, and the account the 16-character slice at 3.
                        deDatumNaloga.EditValue = PretvoriUDatum(CitajDioLinije(linija, 109, 8))
                        txtBrojIzvoda.Text = CitajDioLinije(linija, 127, 5)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"

                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                    Else
                        MsgBox("NEISPRAVAN FORMAT DATOTEKE. Prva linija u datoteci mora biti IZ linija.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                        Exit Sub
                    End If

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))
                    Dim i As Short = 1
                    Dim tipTransakcije As String = ""
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        Dim dr As DataRow = myDT.NewRow

                        dr.Item("Konto") = String.Empty
                        dr.Item("Partner") = String.Empty
                        dr.Item("Nauceno") = String.Empty
                        dr.Item("RED_BR") = i
                        tipTransakcije = CitajDioLinije(linija, 378, 1)
                        ' The amount at 379, 17 characters wide, is in hundredths, so
                        ' 00000000000012345 gives 123.45 before FMDec.
                        naTeret = FMDec(CDec(CitajDioLinije(linija, 379, 17)) / 100, 2)

                        ' The partner account is 203/35 and the name 133/35, and the purpose is
                        ' 238/50, trimmed.
                        dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 203, 35)
                        dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 133, 35)
                        dr.Item("NALOGOPRIMAC_3") = ""
                        dr.Item("SVRHA") = CitajDioLinije(linija, 238, 50).Trim

                        ' The type character from the file is stored as it is, without mapping
                        ' it to "D" or "C".
                        dr.Item("KNJIZENJE") = tipTransakcije
                        dr.Item("IZNOS") = naTeret
                        ' The value date is the 8-character slice at 407 of each item line.
                        dr.Item("DATUM_VALUTE") = PretvoriUDatum(CitajDioLinije(linija, 407, 8))
                        myDT.Rows.Add(dr)
                        i += 1
                    End While

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    ' Exit Sub skips Pridruzivanje, and the Finally below still closes the reader.
                    Exit Sub
                Finally
                    sr.Close()
                    sr.Dispose()
                End Try

            ' This index reads an ASCII fixed-width file with an IZ header, like index 8 but at
            ' other positions.
            Case CInt(GKbanke.ID_Izvoda_Sberbank_SBERAIOTXT)

                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text, System.Text.Encoding.ASCII)

                Try
                    Dim linija As String = sr.ReadLine()
                    Dim uKorist As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0

                    If linija.StartsWith("IZ") Then
                        Dim saldo As String = CitajDioLinije(linija, 55, 17)
                        ' Math.Abs shows the header debit and credit without sign; the balance
                        ' below keeps its sign.
                        naTeret = Math.Abs(CDec(CitajDioLinije(linija, 39, 17))) / 100
                        uKorist = Math.Abs(CDec(CitajDioLinije(linija, 56, 17))) / 100

                        lbnUKorist.Text = FMDec(uKorist, 2)
                        lbnNaTeret.Text = FMDec(naTeret, 2)

                        ' The balance is 73/17 in hundredths and keeps its sign, the date is 90/8,
                        ' the number 108/5 and the account 3/16.
                        lbnSaldo.Text = FMDec(CDec(CitajDioLinije(linija, 73, 17)) / 100, 2)

                        txtRacun.Text = CitajDioLinije(linija, 3, 16)
                        deDatumNaloga.EditValue = PretvoriUDatum(CitajDioLinije(linija, 90, 8))
                        txtBrojIzvoda.Text = CitajDioLinije(linija, 108, 5)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"

                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                    Else
                        MsgBox("NEISPRAVAN FORMAT DATOTEKE. Prva linija u datoteci mora biti IZ linija.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                        Exit Sub
                    End If

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))
                    Dim i As Short = 1
                    Dim tipTransakcije As String = ""
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        Dim dr As DataRow = myDT.NewRow

                        dr.Item("Konto") = String.Empty
                        dr.Item("Partner") = String.Empty
                        dr.Item("Nauceno") = String.Empty
                        dr.Item("RED_BR") = i
                        ' Items use the type at 301, the amount at 302 (17 wide, hundredths), the
                        ' partners at 126/35 and 56/35, the purpose at 161/140 and the value date
                        ' at 330/8.
                        tipTransakcije = CitajDioLinije(linija, 301, 1)
                        naTeret = FMDec(CDec(CitajDioLinije(linija, 302, 17)) / 100, 2)

                        dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 126, 35)
                        dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 56, 35)
                        dr.Item("NALOGOPRIMAC_3") = ""
                        dr.Item("SVRHA") = CitajDioLinije(linija, 161, 140)
                        dr.Item("KNJIZENJE") = tipTransakcije
                        dr.Item("IZNOS") = naTeret
                        dr.Item("DATUM_VALUTE") = PretvoriUDatum(CitajDioLinije(linija, 330, 8))
                        myDT.Rows.Add(dr)
                        i += 1
                    End While

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

            ' Indexes 10 and 11 share an XML layout whose tables are chosen by name: ZAGLAVLJE for
            ' the header and TRANSAKCIJA for items.
            Case 10, 11
                lbnUKorist.Text = FMDec(0, 2)
                lbnNaTeret.Text = FMDec(0, 2)
                lbnSaldo.Text = FMDec(0, 2)

                Try
                    ' A file that cannot be read as XML stops here with a warning. By then
                    ' only the totals have been zeroed.
                    IZODV_DS.ReadXml(txtDatoteka.Text)
                Catch ex As Exception
                    WarningMessage("Neispravna datoteka!")
                    Exit Sub
                End Try

                ' The item table is named ImportDT so that the grid can be bound to it by name
                ' after the XML tables.
                Dim myDT As New DataTable("ImportDT")
                Dim dRow As DataRow
                Dim naTeret As Decimal = 0.0
                Dim uKorist As Decimal = 0.0
                ' redniBroj is an Integer while RED_BR is Short, so a count above 32,767 throws on
                ' assignment.
                Dim redniBroj As Integer = 1

                myDT.Columns.Clear()
                myDT.Columns.Add("Konto", GetType(System.String))
                myDT.Columns.Add("Partner", GetType(System.String))
                myDT.Columns.Add("Nauceno", GetType(System.String))
                myDT.Columns.Add("RED_BR", GetType(Short))
                myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                myDT.Columns.Add("SVRHA", GetType(System.String))
                myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                myDT.Columns.Add("IZNOS", GetType(System.Decimal))
                myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                For iTbl = 0 To IZODV_DS.Tables.Count - 1
                    Select Case IZODV_DS.Tables(iTbl).TableName
                        Case "ZAGLAVLJE"
                            ' The date is OD_DATUMA from row 0, passed to FMDT with ShortDate.
                            deDatumNaloga.EditValue = FMDT(IZODV_DS.Tables(iTbl).Rows(0).Item("OD_DATUMA"), DateFormat.ShortDate)
                            ' Index 10 shows the statement number; index 11 shows the value
                            ' from BROJ_TRANSAKCIJA.
                            If cboBanke.SelectedIndex = 10 Then
                                txtBrojIzvoda.Text = IZODV_DS.Tables(iTbl).Rows(0).Item("BROJ_IZVODA")
                            Else
                                txtBrojIzvoda.Text = IZODV_DS.Tables(iTbl).Rows(0).Item("BROJ_TRANSAKCIJA")
                            End If
                            ' This layout carries no account, so a fixed sixteen-zero value is
                            ' shown. A rule is found only if its Uslov1 holds that same value.
                            txtRacun.Text = "0000000000000000"
                        Case "TRANSAKCIJA"
                            ' Each TRANSAKCIJA row is checked for a DIRECTION value before it
                            ' becomes a grid row.
                            For i As Integer = 0 To IZODV_DS.Tables(iTbl).Rows.Count - 1
                                ' Rows with an empty DIRECTION are skipped and use up no
                                ' number, because redniBroj advances only for added rows.
                                If NullToPrazno(IZODV_DS.Tables(iTbl).Rows(i).Item("DIRECTION")) <> "" Then
                                    dRow = myDT.NewRow
                                    dRow.Item("Konto") = String.Empty
                                    dRow.Item("Partner") = String.Empty
                                    dRow.Item("Nauceno") = String.Empty
                                    dRow.Item("RED_BR") = redniBroj
                                    redniBroj += 1
                                    ' REF_ACCOUNT, REF_ACC_NAME and JP_VRSTA_PRIHODA fill the
                                    ' partner columns and NAPOMENA the purpose, each passed
                                    ' through NullToPrazno and trimmed.
                                    dRow.Item("NALOGOPRIMAC_1") = NullToPrazno(IZODV_DS.Tables(iTbl).Rows(i).Item("REF_ACCOUNT")).Trim
                                    dRow.Item("NALOGOPRIMAC_2") = NullToPrazno(IZODV_DS.Tables(iTbl).Rows(i).Item("REF_ACC_NAME")).Trim
                                    dRow.Item("NALOGOPRIMAC_3") = NullToPrazno(IZODV_DS.Tables(iTbl).Rows(i).Item("JP_VRSTA_PRIHODA")).Trim
                                    dRow.Item("SVRHA") = NullToPrazno(IZODV_DS.Tables(iTbl).Rows(i).Item("NAPOMENA")).Trim
                                    ' "-" marks a debit; any other non-empty DIRECTION is a
                                    ' credit.
                                    If NullToPrazno(IZODV_DS.Tables(iTbl).Rows(i).Item("DIRECTION")) = "-" Then
                                        dRow.Item("KNJIZENJE") = "D"
                                        ' IZNOS is converted with XmlConvert.ToDecimal, so it has
                                        ' to be in the XML number form, such as "250.75". The cell
                                        ' is converted to String first, which throws for DBNull.
                                        dRow.Item("IZNOS") = Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(i).Item("IZNOS"))
                                        ' The totals are built from the parsed amounts, so the
                                        ' labels equal the sums of the grid's debit and credit
                                        ' rows.
                                        naTeret += dRow.Item("IZNOS")
                                    Else
                                        dRow.Item("KNJIZENJE") = "C"
                                        dRow.Item("IZNOS") = Xml.XmlConvert.ToDecimal(IZODV_DS.Tables(iTbl).Rows(i).Item("IZNOS"))
                                        uKorist += dRow.Item("IZNOS")
                                    End If
                                    ' DATUM_KNJIZENJA fills the value-date column in this
                                    ' layout.
                                    dRow.Item("DATUM_VALUTE") = IZODV_DS.Tables(iTbl).Rows(i).Item("DATUM_KNJIZENJA")
                                    myDT.Rows.Add(dRow)
                                End If
                            Next
                    End Select
                Next

                IZODV_DS.Tables.Add(myDT)

                GCC.DataSource = Nothing
                GCC.DataSource = IZODV_DS.Tables("ImportDT").DefaultView
                GCC.RefreshDataSource()
                lbnUKorist.Text = FMDec(uKorist, 2)
                lbnNaTeret.Text = FMDec(naTeret, 2)
                ' No balance is computed for this layout, so the label shows 0.00.
                lbnSaldo.Text = FMDec(0, 2)

                Dim dv As New DataView(pravilaDT)
                dv.RowFilter = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                If dv.Count > 0 Then
                    For ip = 0 To dv.Count - 1
                        lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                        lblVN.Text = dv(ip).Item("Partner")
                        lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                        lblKonto.Text = dv(ip).Item("Konto")
                        IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                    Next
                End If
                dv.Dispose()

            ' This index reads a comma-separated file by fixed line count: the second line holds
            ' the statement number, the eighth the account, the eleventh the totals, and lines
            ' from the fourteenth on the items.
            Case CInt(GKbanke.ID_Izvoda_PrivRed_banka_AD_Bem)
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text, System.Text.Encoding.ASCII)
                Dim linija As String = ""

                Dim iznos As Decimal = 0.0
                Dim iznosUKorist As Decimal = 0.0
                Dim iznosNaTeret As Decimal = 0.0

                Dim sIznos As String = ""
                ' i numbers the grid rows, while i1 counts every line read, blank ones included,
                ' and i1 is what selects the header lines.
                Dim i As Short = 1
                Dim i1 As Short = 1
                Dim dRow As DataRow
                Dim pos As Integer = 0
                Dim ItemsArray() As String
                Dim c As Integer
                Dim nastavak As Boolean = False
                ' SveSvrhe sums column 6 of the item lines for the extra debit row built after the
                ' loop.
                Dim SveSvrhe As Decimal = 0.0

                Try
                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    'ULAZIMO U ČITANJE.

                    Dim fileContents As String = sr.ReadToEnd()
                    ' Only CRLF survives as a line end. Each CRLF is parked as "##", stray LF
                    ' and CR characters are deleted, and then "##" turns back into CRLF. So a
                    ' value broken by a bare LF is joined into one line: "ab" LF "cd" CRLF
                    ' "ef" becomes "abcd" CRLF "ef". Any "##" already in the file also becomes
                    ' a line break, which shifts the fixed line numbers used below.
                    fileContents = fileContents.Replace(vbCrLf, "##")
                    fileContents = fileContents.Replace(vbLf, "")
                    fileContents = fileContents.Replace(vbCr, "")
                    fileContents = fileContents.Replace("##", vbCrLf)

                    ' outPutFile first collects the text without quotes and without commas inside
                    ' quotes; later it is reused for single field values.
                    Dim outPutFile As String = ""
                    nastavak = False

                    ' This loop removes double quotes and every comma that lies between an
                    ' opening and a closing quote, so Split(",") later sees the same column
                    ' positions on every line. A quoted "1,234.50" becomes 1234.50, and a
                    ' quoted name keeps its words but loses its commas. A line break inside
                    ' quotes is left in place and still splits the record.
                    For i4 As Integer = 0 To fileContents.Length - 1
                        If fileContents.Substring(i4, 1) = """" Then
                            If nastavak = False Then
                                nastavak = True
                            Else
                                nastavak = False
                            End If
                        ElseIf fileContents.Substring(i4, 1) = "," Then
                            If nastavak = False Then
                                outPutFile = outPutFile & fileContents.Substring(i4, 1)
                            End If
                        Else
                            outPutFile = outPutFile & fileContents.Substring(i4, 1)
                        End If
                    Next
                    fileContents = outPutFile

                    'Splitajte na linije.
                    Dim strReader As New StringReader(fileContents)
                    ' The cleaned text is read line by line from memory through StringReader, and
                    ' the file reader is not read again.
                    linija = ""
                    While True
                        linija = strReader.ReadLine()
                        ' ReadLine returns Nothing only at the end of the text, which is the only
                        ' way out of this loop.
                        If linija Is Nothing Then
                            Exit While
                        End If
                        ' Blank lines are skipped, but i1 still advances below, so they count
                        ' toward the fixed line counts.
                        If Not linija Is Nothing AndAlso Not linija = "" Then
                            If i1 = 2 Then
                                ' The statement number is the text before the first "/" on the
                                ' second line, so "57/A" gives "57". A line without "/" makes
                                ' IndexOf return -1 and Substring throw, which ends the load in
                                ' the Catch.
                                pos = linija.IndexOf("/", 0)
                                outPutFile = linija.Substring(0, pos)
                                txtBrojIzvoda.Text = outPutFile
                            ElseIf i1 = 8 Then
                                ' The eighth line gives the account as its first 16 characters,
                                ' and the rule lookup runs right away with it.
                                txtRacun.Text = CitajDioLinije(linija, 1, 16)

                                Dim dv As New DataView(pravilaDT)
                                Dim uslov As String = String.Empty

                                uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                                dv.RowFilter = uslov
                                If dv.Count > 0 Then
                                    For c = 0 To dv.Count - 1
                                        lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(c).Item("Partner")
                                        lblVN.Text = dv(c).Item("Partner")
                                        lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(c).Item("Konto")
                                        lblKonto.Text = dv(c).Item("Konto")
                                        IDPrivilaKnjizenja = CInt(dv(c).Item("iID"))
                                    Next
                                End If
                                dv.Dispose()
                            ElseIf i1 = 11 Then
                                ' The eleventh line is split on commas: field 1 is the debit
                                ' total, field 2 the credit total and field 3 the balance, each
                                ' converted after the "." to "," swap.
                                ItemsArray = linija.Split(",")
                                iznosNaTeret = CDec(ItemsArray(1).ToString.Replace(".", ","))
                                lbnNaTeret.Text = FormatNumber(iznosNaTeret, 2)
                                iznosUKorist = CDec(ItemsArray(2).Replace(".", ","))
                                lbnUKorist.Text = FormatNumber(iznosUKorist, 2)
                                ' iznosUKorist is reused for the balance. The credit label
                                ' above already holds its text, so this value only reaches the
                                ' balance label.
                                iznosUKorist = CDec(ItemsArray(3).Replace(".", ","))
                                lbnSaldo.Text = FormatNumber(iznosUKorist, 2)
                            ElseIf i1 >= 14 Then
                                ' ValidLinija decides which lines from the fourteenth on are
                                ' items. A line it rejects neither adds a row nor changes i.
                                If ValidLinija(linija) = True Then
                                    dRow = myDT.NewRow
                                    dRow.Item("Konto") = String.Empty
                                    dRow.Item("Partner") = String.Empty
                                    dRow.Item("Nauceno") = String.Empty
                                    dRow.Item("RED_BR") = i

                                    ' An exception anywhere in this block skips the rest of
                                    ' the line without a message. If it comes before Rows.Add,
                                    ' the line is lost. In either case i is not advanced, so
                                    ' the next good line takes that number.
                                    Try
                                        ' After quote removal, commas split the fields: 1 is the
                                        ' date, 2 and 3 partner data, 4 the debit, 5 the credit, 6
                                        ' the value summed into the PROVIZIJA row and 7 the
                                        ' purpose.
                                        ItemsArray = linija.Split(",")
                                        ' Column 4 is the debit amount. When it is empty,
                                        ' column 5 is the credit, and when both are empty the
                                        ' amount is 0 and the row is dropped below.
                                        outPutFile = NullToPrazno(ItemsArray(4).ToString)
                                        If outPutFile = String.Empty Then
                                            If NullToPrazno(ItemsArray(5).ToString) = String.Empty Then
                                                sIznos = "C"
                                                iznos = FMDec(0, 2)
                                            Else
                                                sIznos = "C"
                                                ' For example a credit of "1234.5" becomes "1234,5"
                                                ' before CDec and is stored with two decimals
                                                ' through FMDec.
                                                iznos = FMDec(CDec(ItemsArray(5).ToString.Replace(".", ",")), 2)
                                            End If
                                        Else
                                            sIznos = "D"
                                            iznos = FMDec(CDec(ItemsArray(4).ToString.Replace(".", ",")), 2)
                                        End If
                                        dRow.Item("NALOGOPRIMAC_1") = ItemsArray(2).ToString
                                        dRow.Item("NALOGOPRIMAC_2") = ItemsArray(3).ToString
                                        dRow.Item("NALOGOPRIMAC_3") = ""
                                        dRow.Item("SVRHA") = ItemsArray(7).ToString

                                        dRow.Item("IZNOS") = iznos
                                        dRow.Item("KNJIZENJE") = sIznos
                                        ' The date field is stored as text into the DateTime
                                        ' column and converted by the DataTable on assignment.
                                        dRow.Item("DATUM_VALUTE") = ItemsArray(1)
                                        ' Rows with a zero amount are not added. i is stepped
                                        ' back so that the i += 1 below leaves it unchanged,
                                        ' and RED_BR has no gap: items 1, 2 (zero) and 3 get
                                        ' RED_BR 1 and 2.
                                        If iznos = 0 Then
                                            i -= 1
                                        Else
                                            myDT.Rows.Add(dRow)
                                        End If

                                        ' Column 6 is added to SveSvrhe for every item line
                                        ' that reaches this point, including zero-amount lines
                                        ' that were left out of the grid. A value that does
                                        ' not convert is skipped without touching the row.
                                        Try
                                            SveSvrhe += FMDec(CDec(ItemsArray(6).ToString.Replace(".", ",")), 2)
                                        Catch
                                        End Try

                                        ' The statement date is taken only at line count 14. If
                                        ' that line fails ValidLinija or throws earlier in this
                                        ' block, deDatumNaloga keeps its previous value.
                                        If i1 = 14 Then
                                            deDatumNaloga.EditValue = CDate(ItemsArray(1).ToString)
                                        End If

                                        i += 1
                                    Catch
                                    End Try
                                End If
                            End If
                        End If
                        i1 += 1
                    End While

                    ' The summed column 6 becomes one extra debit row labelled PROVIZIJA. It
                    ' is numbered after the last item and dated with the statement date.
                    ' Example: fees of 1.50 and 2.00 on two lines give a single debit row of
                    ' 3.50.
                    If SveSvrhe <> 0 Then
                        dRow = myDT.NewRow
                        dRow.Item("Konto") = String.Empty
                        dRow.Item("Partner") = String.Empty
                        dRow.Item("Nauceno") = String.Empty
                        ' i already points one past the last added item, so the PROVIZIJA row
                        ' follows it without a gap.
                        dRow.Item("RED_BR") = i
                        dRow.Item("NALOGOPRIMAC_1") = "PROVIZIJA"
                        dRow.Item("NALOGOPRIMAC_2") = "PROVIZIJA"
                        dRow.Item("NALOGOPRIMAC_3") = "PROVIZIJA"
                        dRow.Item("SVRHA") = "PROVIZIJA"
                        dRow.Item("IZNOS") = SveSvrhe
                        dRow.Item("KNJIZENJE") = "D"
                        dRow.Item("DATUM_VALUTE") = deDatumNaloga.EditValue
                        myDT.Rows.Add(dRow)
                    End If

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                    strReader.Close()
                    strReader.Dispose()
                Catch ex As Exception
                    ' The message starts with the line counter and the current line, so the
                    ' failing place in the file can be found.
                    MsgBox(CStr(i1) & linija & ex.ToString)
                    Exit Sub
                End Try

            ' Indexes 13, 18 and 21 read a tab-separated file whose first line is a header. Any
            ' failure restarts the reading as the fixed-width Z layout in the Catch.
            Case 13, 18, 21
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text)
                Try
                    Dim iznos As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0
                    Dim uKorist As Decimal = 0.0

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    Dim ItemsArray() As String
                    Dim linija As String
                    Dim i As Short = 1
                    Dim dRow As DataRow
                    Dim sIznos As String = ""
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        linija = NullToPrazno(linija)
                        If i = 1 Then
                            ' The header line is split on tabs. Field 0 is the statement number,
                            ' and field 1 or field 2 the date.
                            ItemsArray = linija.Split(ControlChars.Tab)
                            lbnUKorist.Text = FMDec(0, 2)
                            lbnNaTeret.Text = FMDec(0, 2)
                            lbnSaldo.Text = FMDec(0, 2)
                            ' The account is replaced by a fixed name per index, so rules for
                            ' these files are keyed by that name in Uslov1.
                            If cboBanke.SelectedIndex = 13 Then
                                txtRacun.Text = "Sparkasse"
                            ElseIf cboBanke.SelectedIndex = 18 Then
                                txtRacun.Text = "SBER"
                            Else
                                txtRacun.Text = "Privredna"
                            End If
                            ' Within this case, field 2 is the date for index 18, and field 1 for
                            ' indexes 13 and 21.
                            If cboBanke.SelectedIndex = 18 Or cboBanke.SelectedIndex = 24 Then
                                deDatumNaloga.EditValue = ItemsArray(2).ToString.Trim
                            Else
                                deDatumNaloga.EditValue = ItemsArray(1).ToString.Trim
                            End If
                            txtBrojIzvoda.Text = ItemsArray(0).ToString.Trim

                            Dim dv As New DataView(pravilaDT)
                            Dim uslov As String = String.Empty

                            uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                            dv.RowFilter = uslov
                            If dv.Count > 0 Then
                                For ip = 0 To dv.Count - 1
                                    lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                    lblVN.Text = dv(ip).Item("Partner")
                                    lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                    lblKonto.Text = dv(ip).Item("Konto")
                                    IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                                Next
                            End If
                            dv.Dispose()
                        ElseIf linija <> "" Then
                            ' Each non-blank item line is split on tabs and needs at least twelve
                            ' fields, because field 11 holds the amount.
                            ItemsArray = linija.Split(ControlChars.Tab)
                            dRow = myDT.NewRow
                            dRow.Item("Konto") = String.Empty
                            dRow.Item("Partner") = String.Empty
                            dRow.Item("Nauceno") = String.Empty
                            ' i counts lines including the header, so the first item gets 1.
                            ' Blank lines are skipped but still advance i, which leaves a gap
                            ' in RED_BR.
                            dRow.Item("RED_BR") = i - 1
                            ' "+" in field 0 marks a credit; anything else is a debit.
                            If ItemsArray(0).ToString.Trim = "+" Then
                                dRow.Item("KNJIZENJE") = "C"
                            Else
                                dRow.Item("KNJIZENJE") = "D"
                            End If
                            dRow.Item("DATUM_VALUTE") = deDatumNaloga.EditValue
                            ' Field 11 is decimal text converted with the "." to "," swap, so
                            ' the current culture must use "," as the decimal separator. For
                            ' example, "99.90" then reads as 99.90.
                            sIznos = ItemsArray(11).ToString.Replace(".", ",")
                            iznos = CDec(sIznos)
                            dRow.Item("IZNOS") = iznos
                            ' Fields 7 and 8 fill the first two partner columns and field 2 the
                            ' third.
                            dRow.Item("NALOGOPRIMAC_1") = ItemsArray(7).ToString
                            dRow.Item("NALOGOPRIMAC_2") = ItemsArray(8).ToString
                            dRow.Item("NALOGOPRIMAC_3") = ItemsArray(2).ToString
                            If cboBanke.SelectedIndex = 13 Then
                                ' Index 13 passes field 9 through a separate routine before
                                ' storing it as the purpose.
                                dRow.Item("SVRHA") = SparKasse_Ispravka_Provizija_BezUpper(ItemsArray(9).ToString)
                            ElseIf cboBanke.SelectedIndex = 18 Then
                                ' For index 18, an empty field 9 falls back to field 3 as the
                                ' purpose.
                                sIznos = NullToPrazno(ItemsArray(9).ToString).Trim
                                If sIznos = "" Then
                                    dRow.Item("SVRHA") = ItemsArray(3).ToString
                                Else
                                    dRow.Item("SVRHA") = sIznos
                                End If
                            Else
                                dRow.Item("SVRHA") = ItemsArray(9).ToString
                            End If
                            ' Totals are summed from the parsed amounts by the side set above, so
                            ' they match the grid rows.
                            If dRow.Item("KNJIZENJE") = "D" Then
                                naTeret += iznos
                            Else
                                uKorist += iznos
                            End If
                            myDT.Rows.Add(dRow)
                        End If
                        i += 1
                    End While

                    ' The balance is credits minus debits of the items read: 400.00 credit and
                    ' 150.00 debit give 250.00.
                    lbnUKorist.Text = FMDec(uKorist, 2)
                    lbnNaTeret.Text = FMDec(naTeret, 2)
                    lbnSaldo.Text = FMDec(uKorist - naTeret, 2)

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                Catch
                    ' Any failure in the tab-separated reading restarts from the top as the
                    ' fixed-width "Z" layout. The first attempt's table and reader are
                    ' disposed, and the file is opened again.
                    Try
                        If myDT IsNot Nothing Then
                            myDT.Dispose()
                        End If
                        If sr IsNot Nothing Then
                            sr.Dispose()
                        End If
                        myDT = New DataTable("UniCredit")
                        ' The file is opened again from its start, since the first reader was
                        ' disposed.
                        sr = New StreamReader(txtDatoteka.Text)
                        Dim linija As String = sr.ReadLine()
                        Dim uKorist As Decimal = 0.0
                        Dim naTeret As Decimal = 0.0

                        If linija.StartsWith("Z") Then
                            ' The Z header uses the same positions as the Z fallback of the
                            ' three-attempt case: debit 123, credit 101, account 2, date 74 and
                            ' number 69.
                            naTeret = CDec(CitajDioLinije(linija, 123, 15)) / 100
                            uKorist = CDec(CitajDioLinije(linija, 101, 15)) / 100

                            lbnUKorist.Text = FMDec(uKorist, 2)
                            lbnNaTeret.Text = FMDec(naTeret, 2)
                            lbnSaldo.Text = FMDec(uKorist - naTeret, 2)

                            txtRacun.Text = CitajDioLinije(linija, 2, 16)
                            deDatumNaloga.EditValue = PretvoriUDatum2(CitajDioLinije(linija, 74, 8))
                            txtBrojIzvoda.Text = CInt(CitajDioLinije(linija, 69, 5)).ToString

                            Dim dv As New DataView(pravilaDT)
                            Dim uslov As String = String.Empty

                            uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                            dv.RowFilter = uslov
                            If dv.Count > 0 Then
                                For ip = 0 To dv.Count - 1
                                    lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                    lblVN.Text = dv(ip).Item("Partner")
                                    lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                    lblKonto.Text = dv(ip).Item("Konto")
                                    IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                                Next
                            End If
                            dv.Dispose()
                        Else
                            MsgBox("NEISPRAVAN FORMAT DATOTEKE. Prva linija u datoteci mora biti Z linija.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                            Exit Sub
                        End If

                        myDT.Columns.Clear()
                        myDT.Columns.Add("Konto", GetType(System.String))
                        myDT.Columns.Add("Partner", GetType(System.String))
                        myDT.Columns.Add("Nauceno", GetType(System.String))
                        myDT.Columns.Add("RED_BR", GetType(Short))
                        myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                        myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                        myDT.Columns.Add("SVRHA", GetType(System.String))
                        myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                        myDT.Columns.Add("IZNOS", GetType(System.String))
                        myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                        Dim iLinije As Short = 1
                        While Not sr.EndOfStream()
                            linija = sr.ReadLine()
                            ' Blank and whitespace-only lines are skipped and take no number.
                            If NullToPrazno(linija).Trim <> "" Then
                                Dim dr As DataRow = myDT.NewRow
                                dr.Item("Konto") = String.Empty
                                dr.Item("Partner") = String.Empty
                                dr.Item("Nauceno") = String.Empty
                                dr.Item("RED_BR") = iLinije
                                naTeret = CDec(CitajDioLinije(linija, 194, 17).Trim.Replace(".", ","))
                                uKorist = CDec(CitajDioLinije(linija, 211, 17).Trim.Replace(".", ","))

                                dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 78, 16).Trim
                                dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 78, 16).Trim
                                dr.Item("NALOGOPRIMAC_3") = CitajDioLinije(linija, 94, 100).Trim
                                dr.Item("SVRHA") = CitajDioLinije(linija, 228, 100)

                                If naTeret <> 0 Then
                                    dr.Item("KNJIZENJE") = "D"
                                Else
                                    dr.Item("KNJIZENJE") = "C"
                                End If
                                dr.Item("IZNOS") = naTeret + uKorist
                                dr.Item("DATUM_VALUTE") = deDatumNaloga.EditValue
                                myDT.Rows.Add(dr)
                                iLinije += 1
                            End If
                        End While

                        IZODV_DS.Tables.Add(myDT)

                        GCC.DataSource = Nothing
                        GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                        GCC.RefreshDataSource()
                        IZODV_DS.Dispose()
                        sr.Close()
                        sr.Dispose()
                    Catch ex As Exception
                        MsgBox("Error Unicredit txt/dat:" & vbCrLf & ex.ToString)
                    Finally
                        ' This Finally also runs when the Exit Sub after the Z-header message
                        ' leaves the Try, so the reopened reader is closed on every path of the
                        ' fallback.
                        sr.Close()
                        sr.Dispose()
                    End Try
                End Try

            ' Indexes 14 to 17 use the paired item and _cov files with the "01" header.
            Case 14, 15, 16, 17
                Dim myDT As New DataTable("Halcom")
                Dim datoteka As String = ""
                Dim datotekaCov As String = ""
                ' Item and _cov files are paired as in case 7, but only the "_cov" form
                ' without a space is derived, and a 145-character header is not padded.
                If txtDatoteka.Text.Contains("_cov") Then
                    datotekaCov = txtDatoteka.Text
                    datoteka = txtDatoteka.Text.Replace("_cov", "")
                Else
                    datoteka = txtDatoteka.Text
                    datotekaCov = txtDatoteka.Text.Substring(0, txtDatoteka.Text.LastIndexOf(".")) & "_cov.txt"
                End If
                Dim sr As StreamReader
                ' The item reader opens before any Try, so a missing item file throws out of the
                ' method.
                sr = New StreamReader(datoteka)
                Dim srCov As StreamReader
                Try
                    ' Unlike case 7, a missing _cov file is reported here and loading stops.
                    srCov = New StreamReader(datotekaCov)
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    sr.Close()
                    sr.Dispose()
                    Exit Sub
                End Try
                Try
                    Dim linija As String = srCov.ReadLine()
                    Dim uKorist As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0

                    ' A 145-character header is not padded here, so only headers that already
                    ' start with "01" pass.
                    If linija.StartsWith("01") Then
                        naTeret = PretvoriUBroj_SBER(CitajDioLinije(linija, 61, 18))
                        uKorist = PretvoriUBroj_SBER(CitajDioLinije(linija, 85, 18))

                        lbnUKorist.Text = FMDec(uKorist, 2)
                        lbnNaTeret.Text = FMDec(naTeret, 2)
                        lbnSaldo.Text = PretvoriUBroj_SBER(CitajDioLinije(linija, 103, 18))

                        txtRacun.Text = CitajDioLinije(linija, 3, 16)
                        deDatumNaloga.EditValue = PretvoriUDatum_SBER(CitajDioLinije(linija, 21, 8))
                        txtBrojIzvoda.Text = CitajDioLinije(linija, 145, 3)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                    Else
                        MsgBox("NEISPRAVAN FORMAT DATOTEKE. Ne postoji ili neipravan _cov.txt datoteka.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                        Exit Sub
                    End If

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    Dim iLinije As Short = 1
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        Dim dr As DataRow = myDT.NewRow
                        dr.Item("Konto") = String.Empty
                        dr.Item("Partner") = String.Empty
                        dr.Item("Nauceno") = String.Empty
                        dr.Item("RED_BR") = iLinije

                        Dim vrstaPrometa As String = CitajDioLinije(linija, 19, 2)
                        naTeret = PretvoriUBroj_SBER(CitajDioLinije(linija, 91, 15))

                        dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 1, 16)
                        dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 31, 35)
                        ' The third partner column stays empty here, whereas index 7 fills it from
                        ' the 19/4 slice.
                        dr.Item("NALOGOPRIMAC_3") = ""
                        dr.Item("SVRHA") = CitajDioLinije(linija, 160, 140)

                        If vrstaPrometa = "10" Then
                            dr.Item("KNJIZENJE") = "D"
                        Else
                            dr.Item("KNJIZENJE") = "C"
                        End If
                        dr.Item("IZNOS") = naTeret
                        dr.Item("DATUM_VALUTE") = PretvoriUDatum_SBER2(CitajDioLinije(linija, 67, 6))
                        myDT.Rows.Add(dr)
                        iLinije += 1
                    End While

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                    srCov.Close()
                    srCov.Dispose()
                Catch ex As Exception
                    ' Errors after the header check are shown here, and the method then goes on to
                    ' the rule step at the end.
                    MsgBox(ex.ToString)
                End Try

            ' Index 22 reads a tab-separated file with a header line, like indexes 13, 18 and 21,
            ' but has no fixed-width fallback.
            Case 22
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text)
                Try
                    Dim iznos As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0
                    Dim uKorist As Decimal = 0.0

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    Dim ItemsArray() As String
                    Dim linija As String
                    Dim i As Short = 1
                    Dim dRow As DataRow
                    Dim sIznos As String = ""
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        linija = NullToPrazno(linija)
                        If i = 1 Then
                            ItemsArray = linija.Split(ControlChars.Tab)
                            Try
                                lbnUKorist.Text = FMDec(0, 2)
                                lbnNaTeret.Text = FMDec(0, 2)
                                lbnSaldo.Text = FMDec(0, 2)
                                ' The account is a fixed name rather than a value from the file,
                                ' so its rules are stored under that name in Uslov1.
                                txtRacun.Text = "Intesa Elba"
                                ' The date is converted with CDate under the current culture.
                                ' A failure anywhere in the header stops the load with a
                                ' message.
                                deDatumNaloga.EditValue = FormatDateTime(CDate(ItemsArray(1).ToString.Trim), DateFormat.ShortDate)
                                txtBrojIzvoda.Text = ItemsArray(0).ToString.Trim

                                Dim dv As New DataView(pravilaDT)
                                Dim uslov As String = String.Empty

                                uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                                dv.RowFilter = uslov
                                If dv.Count > 0 Then
                                    For ip = 0 To dv.Count - 1
                                        lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                        lblVN.Text = dv(ip).Item("Partner")
                                        lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                        lblKonto.Text = dv(ip).Item("Konto")
                                        IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                                    Next
                                End If
                                dv.Dispose()
                            Catch ex As Exception
                                MsgBox(ex.ToString)
                                Exit Sub
                            End Try
                        ElseIf linija <> "" Then
                            ItemsArray = linija.Split(ControlChars.Tab)
                            dRow = myDT.NewRow
                            dRow.Item("Konto") = String.Empty
                            dRow.Item("Partner") = String.Empty
                            dRow.Item("Nauceno") = String.Empty
                            ' As in the other tab layout, RED_BR is the line counter minus the
                            ' header, with gaps for blank lines.
                            dRow.Item("RED_BR") = i - 1
                            If ItemsArray(0).ToString.Trim = "+" Then
                                dRow.Item("KNJIZENJE") = "C"
                            Else
                                dRow.Item("KNJIZENJE") = "D"
                            End If
                            dRow.Item("DATUM_VALUTE") = deDatumNaloga.EditValue
                            ' Field 11 is the amount, with "." swapped for "," before CDec.
                            sIznos = ItemsArray(11).ToString.Replace(".", ",")
                            iznos = CDec(sIznos)
                            dRow.Item("IZNOS") = iznos
                            dRow.Item("NALOGOPRIMAC_1") = ItemsArray(7).ToString
                            dRow.Item("NALOGOPRIMAC_2") = ItemsArray(8).ToString
                            Try
                                ' NALOGOPRIMAC_3 joins fields 3, 4 and 10 with spaces. If the
                                ' join fails, the field is left empty.
                                sIznos = ItemsArray(3).ToString & " " & ItemsArray(4).ToString & " " & ItemsArray(10).ToString
                            Catch
                                sIznos = ""
                            End Try
                            dRow.Item("NALOGOPRIMAC_3") = sIznos
                            ' Field 9 is the purpose and is stored as it was read.
                            dRow.Item("SVRHA") = ItemsArray(9).ToString
                            If dRow.Item("KNJIZENJE") = "D" Then
                                naTeret += iznos
                            Else
                                uKorist += iznos
                            End If
                            myDT.Rows.Add(dRow)
                        End If
                        i += 1
                    End While

                    lbnUKorist.Text = FMDec(uKorist, 2)
                    lbnNaTeret.Text = FMDec(naTeret, 2)
                    ' The balance is credits minus debits of the items, as in indexes 13, 18 and
                    ' 21.
                    lbnSaldo.Text = FMDec(uKorist - naTeret, 2)

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                End Try

            ' Index 24 reads fixed-width text with a Z header and item lines, with a Finally that
            ' closes the reader on every exit.
            Case 24
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text)
                Try
                    Dim linija As String = sr.ReadLine()
                    Dim uKorist As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0

                    If linija.StartsWith("Z") Then
                        ' The header debit is at 132, the credit at 151 and the balance at 170,
                        ' all 15 wide and converted by PretvoriUBroj; the account is 2/16, the
                        ' date 106/8 and the number 114/3.
                        naTeret = PretvoriUBroj(CitajDioLinije(linija, 132, 15))
                        uKorist = PretvoriUBroj(CitajDioLinije(linija, 151, 15))

                        lbnUKorist.Text = FMDec(uKorist, 2)
                        lbnNaTeret.Text = FMDec(naTeret, 2)
                        lbnSaldo.Text = PretvoriUBroj(CitajDioLinije(linija, 170, 15))

                        txtRacun.Text = CitajDioLinije(linija, 2, 16)
                        deDatumNaloga.EditValue = PretvoriUDatum(CitajDioLinije(linija, 106, 8))
                        txtBrojIzvoda.Text = CitajDioLinije(linija, 114, 3)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                    Else
                        MsgBox("NEISPRAVAN FORMAT DATOTEKE. Prva linija u datoteci mora biti Z linija.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                        Exit Sub
                    End If

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    Dim iLinije As Short = 1
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        Dim dr As DataRow = myDT.NewRow
                        dr.Item("Konto") = String.Empty
                        dr.Item("Partner") = String.Empty
                        dr.Item("Nauceno") = String.Empty
                        dr.Item("RED_BR") = iLinije
                        ' The item debit is at 227 and the credit at 242, both 15 wide. The debit
                        ' slice decides the side and is converted again for IZNOS.
                        naTeret = PretvoriUBroj(CitajDioLinije(linija, 227, 15))

                        ' The partner fields are 16/16, 31/80 and 111/16, the purpose is 272/200
                        ' and the value date 7/8.
                        dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 16, 16)
                        dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 31, 80)
                        dr.Item("NALOGOPRIMAC_3") = CitajDioLinije(linija, 111, 16)
                        dr.Item("SVRHA") = CitajDioLinije(linija, 272, 200)

                        If naTeret <> 0 Then
                            dr.Item("KNJIZENJE") = "D"
                            dr.Item("IZNOS") = PretvoriUBroj(CitajDioLinije(linija, 227, 15))
                        Else
                            dr.Item("KNJIZENJE") = "C"
                            dr.Item("IZNOS") = PretvoriUBroj(CitajDioLinije(linija, 242, 15))
                        End If
                        dr.Item("DATUM_VALUTE") = PretvoriUDatum(CitajDioLinije(linija, 7, 8))
                        myDT.Rows.Add(dr)
                        iLinije += 1
                    End While

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                Finally
                    sr.Close()
                    sr.Dispose()
                End Try
                ' The Catch above reports parse errors, and the controls keep what was filled
                ' before the failure. The reader is closed in the Finally, also on the early exit.

            Case 25
                ' Index 25 uses an ASCII IZ layout whose header is shifted against the earlier
                ' ASCII IZ case, while the item positions are the same.
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text, System.Text.Encoding.ASCII)

                Try
                    Dim linija As String = sr.ReadLine()
                    Dim uKorist As Decimal = 0.0
                    Dim naTeret As Decimal = 0.0

                    If linija.StartsWith("IZ") Then
                        Dim saldo As String = CitajDioLinije(linija, 55, 17)
                        ' Same header layout as the case above, with the fields shifted and a
                        ' 25-character account.
                        naTeret = Math.Abs(CDec(CitajDioLinije(linija, 48, 17))) / 100
                        uKorist = Math.Abs(CDec(CitajDioLinije(linija, 65, 17))) / 100

                        lbnUKorist.Text = FMDec(uKorist, 2)
                        lbnNaTeret.Text = FMDec(naTeret, 2)

                        ' The balance is 82/17 in hundredths, the date 99/8 and the number 117/5.
                        lbnSaldo.Text = FMDec(CDec(CitajDioLinije(linija, 82, 17)) / 100, 2)

                        txtRacun.Text = CitajDioLinije(linija, 3, 25)
                        deDatumNaloga.EditValue = PretvoriUDatum(CitajDioLinije(linija, 99, 8))
                        txtBrojIzvoda.Text = CitajDioLinije(linija, 117, 5)

                        Dim dv As New DataView(pravilaDT)
                        Dim uslov As String = String.Empty

                        uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"

                        dv.RowFilter = uslov
                        If dv.Count > 0 Then
                            For ip = 0 To dv.Count - 1
                                lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                                lblVN.Text = dv(ip).Item("Partner")
                                lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                                lblKonto.Text = dv(ip).Item("Konto")
                                IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                            Next
                        End If
                        dv.Dispose()
                    Else
                        MsgBox("NEISPRAVAN FORMAT DATOTEKE. Prva linija u datoteci mora biti IZ linija.", MsgBoxStyle.OkOnly, "NEISPRAVAN FORMAT")
                        Exit Sub
                    End If

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))
                    Dim i As Short = 1
                    Dim tipTransakcije As String = ""
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        Dim dr As DataRow = myDT.NewRow

                        dr.Item("Konto") = String.Empty
                        dr.Item("Partner") = String.Empty
                        dr.Item("Nauceno") = String.Empty
                        dr.Item("RED_BR") = i
                        ' The item positions match the earlier ASCII IZ case: type 301, amount
                        ' 302, partners 126 and 56, purpose 161 and date 330.
                        tipTransakcije = CitajDioLinije(linija, 301, 1)
                        naTeret = FMDec(CDec(CitajDioLinije(linija, 302, 17)) / 100, 2)

                        dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 126, 35)
                        dr.Item("NALOGOPRIMAC_2") = CitajDioLinije(linija, 56, 35)
                        dr.Item("NALOGOPRIMAC_3") = ""
                        dr.Item("SVRHA") = CitajDioLinije(linija, 161, 140)
                        dr.Item("KNJIZENJE") = tipTransakcije
                        dr.Item("IZNOS") = naTeret
                        dr.Item("DATUM_VALUTE") = PretvoriUDatum(CitajDioLinije(linija, 330, 8))
                        myDT.Rows.Add(dr)
                        i += 1
                    End While

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try

            ' Index 26 reads an ASCII fixed-width file whose first line is the header, with no
            ' check of its first characters.
            Case 26
                Dim myDT As New DataTable("Halcom")
                Dim sr As StreamReader
                sr = New StreamReader(txtDatoteka.Text, System.Text.Encoding.ASCII)
                Dim sIznos As String = ""

                Try
                    Dim linija As String = sr.ReadLine()
                    Dim naTeret As Decimal = 0.0
                    Dim uKorist As Decimal = 0.0
                    Dim saldo As Decimal = 0.0
                    Dim pos As Integer = 0

                    ' A "-" anywhere in the trimmed field cuts off everything before it, so
                    ' padding in front of the sign is dropped. "000-12345" becomes "-12345",
                    ' which is 123.45 after Math.Abs and the division by 100.
                    sIznos = CitajDioLinije(linija, 52, 17).Trim
                    If sIznos.Contains("-") Then
                        pos = sIznos.IndexOf("-")
                        sIznos = sIznos.Substring(pos)
                    End If
                    ' For example a debit slice of "000-5000" becomes "-5000", and then 50.00
                    ' after Math.Abs and the division by 100.
                    naTeret = Math.Abs(CDec(sIznos)) / 100

                    sIznos = CitajDioLinije(linija, 70, 17).Trim
                    If sIznos.Contains("-") Then
                        pos = sIznos.IndexOf("-")
                        sIznos = sIznos.Substring(pos)
                    End If
                    uKorist = Math.Abs(CDec(sIznos)) / 100

                    sIznos = CitajDioLinije(linija, 88, 17).Trim
                    If sIznos.Contains("-") Then
                        pos = sIznos.IndexOf("-")
                        sIznos = sIznos.Substring(pos)
                    End If
                    ' The balance keeps its sign, unlike the two totals above.
                    saldo = CDec(sIznos) / 100

                    lbnUKorist.Text = FMDec(uKorist, 2)
                    lbnNaTeret.Text = FMDec(naTeret, 2)
                    lbnSaldo.Text = FMDec(saldo, 2)

                    ' The account is 13/18, the date 1/8 through PretvoriUDatum2, and the number
                    ' 148/3.
                    txtRacun.Text = CitajDioLinije(linija, 13, 18)
                    sIznos = CitajDioLinije(linija, 1, 8).Trim
                    deDatumNaloga.EditValue = PretvoriUDatum2(CitajDioLinije(linija, 1, 8))
                    txtBrojIzvoda.Text = CitajDioLinije(linija, 148, 3)

                    Dim dv As New DataView(pravilaDT)
                    Dim uslov As String = String.Empty

                    uslov = "Tip=" & cboBanke.SelectedIndex & " AND DugPot=2 AND Uslov1='" & txtRacun.Text & "'"
                    dv.RowFilter = uslov
                    If dv.Count > 0 Then
                        For ip = 0 To dv.Count - 1
                            lblPrijedlogVN.Text = LR(450, -1) & ":" & dv(ip).Item("Partner")
                            lblVN.Text = dv(ip).Item("Partner")
                            lblPrijedlogKontaIzvoda.Text = LR(145, -1) & ":" & dv(ip).Item("Konto")
                            lblKonto.Text = dv(ip).Item("Konto")
                            IDPrivilaKnjizenja = CInt(dv(ip).Item("iID"))
                        Next
                    End If
                    dv.Dispose()

                    myDT.Columns.Clear()
                    myDT.Columns.Add("Konto", GetType(System.String))
                    myDT.Columns.Add("Partner", GetType(System.String))
                    myDT.Columns.Add("Nauceno", GetType(System.String))
                    myDT.Columns.Add("RED_BR", GetType(Short))
                    myDT.Columns.Add("NALOGOPRIMAC_1", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_2", GetType(System.String))
                    myDT.Columns.Add("NALOGOPRIMAC_3", GetType(System.String))
                    myDT.Columns.Add("SVRHA", GetType(System.String))
                    myDT.Columns.Add("KNJIZENJE", GetType(System.String))
                    myDT.Columns.Add("IZNOS", GetType(System.String))
                    myDT.Columns.Add("DATUM_VALUTE", GetType(System.DateTime))

                    Dim iLinije As Short = 1
                    Dim tipTransakcije As String = ""
                    While Not sr.EndOfStream()
                        linija = sr.ReadLine()
                        Dim dr As DataRow = myDT.NewRow
                        dr.Item("Konto") = String.Empty
                        dr.Item("Partner") = String.Empty
                        dr.Item("Nauceno") = String.Empty
                        dr.Item("RED_BR") = iLinije

                        ' The item side is the character at 148: "D" for debit, anything else
                        ' credit.
                        sIznos = CitajDioLinije(linija, 148, 1)
                        If sIznos = "D" Then
                            tipTransakcije = "D"
                        Else
                            tipTransakcije = "C"
                        End If

                        sIznos = CitajDioLinije(linija, 135, 13)
                        ' Item amounts use the same handling of "-" and keep their sign.
                        If sIznos.Contains("-") Then
                            pos = sIznos.IndexOf("-")
                            sIznos = sIznos.Substring(pos)
                        End If
                        ' For example "0000000-25000" becomes "-25000" and then -250.00.
                        naTeret = FMDec(CDec(sIznos) / 100, 2)

                        ' The partner name is 19/35 and the second partner field 54/20, the
                        ' purpose is 100/35 and the value date 189/8.
                        dr.Item("NALOGOPRIMAC_1") = CitajDioLinije(linija, 19, 35)
                        sIznos = CitajDioLinije(linija, 54, 20)
                        dr.Item("NALOGOPRIMAC_2") = sIznos
                        dr.Item("NALOGOPRIMAC_3") = ""
                        dr.Item("SVRHA") = CitajDioLinije(linija, 100, 35)
                        dr.Item("KNJIZENJE") = tipTransakcije
                        dr.Item("IZNOS") = naTeret
                        dr.Item("DATUM_VALUTE") = PretvoriUDatum2(CitajDioLinije(linija, 189, 8))
                        myDT.Rows.Add(dr)
                        iLinije += 1
                    End While

                    IZODV_DS.Tables.Add(myDT)

                    GCC.DataSource = Nothing
                    GCC.DataSource = IZODV_DS.Tables(0).DefaultView
                    GCC.RefreshDataSource()
                    IZODV_DS.Dispose()
                    sr.Close()
                    sr.Dispose()
                Catch ex As Exception
                    MsgBox(ex.ToString)
                    Exit Sub
                End Try
        End Select

        ' Runs after every branch that does not leave through Exit Sub, including the one that
        ' only reports an unknown header, and only when the rules table was loaded.
        If pravilaDT IsNot Nothing Then
            ' Pridruzivanje runs with the grid bound to the new items on success, and with
            ' whatever the grid held before when a branch reported an error without Exit Sub.
            Pridruzivanje()
        End If

    End Sub

End Class
