' Previews mail-merge document templates in the rich edit control REC, in one of two modes chosen
' by myPrint. In template mode, LoadBluePrint builds a one-row table of sample string values. Its
' column names are the merge fields for the document type picked in cboTip. In print mode,
' UcitajKaoPrint loads the stored template and the real merge rows from the CloudAlati web
' service. Both modes keep the full row set in DT, bind only the row at myPageIndex, and show the
' position in lblPage. Paging calls them with OnlyFilter True, which reuses DT without rebuilding
' or refetching it, so a call with OnlyFilter False must run first.
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit
Partial Public Class UgovoriTemplateSingle
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Passed as the third argument of UT_Print to select which records the service returns. It is
    ''' Friend, so other code in the assembly can set it before print mode loads.
    ''' </summary>
    Friend myPrint_Zags As String

    ''' <summary>
    ''' Holds every merge row for the current mode. It survives between calls so that paging with
    ''' OnlyFilter True can rebind a different row without rebuilding it. It stays Nothing until the
    ''' first full load.
    ''' </summary>
    Dim DT As DataTable

    ''' <summary>
    ''' Displays the template and receives the one-row mail-merge data source that both loaders
    ''' bind.
    ''' </summary>
    Friend WithEvents REC As DevExpress.XtraRichEdit.RichEditControl

    ''' <summary>
    ''' Steps back one record and clamps at zero. For example, at index 0 the value goes to -1 and
    ''' is reset to 0, so the same row is simply rebound. The flag myPrint decides which loader
    ''' redraws. Both are called with OnlyFilter True, so DT is reused as it stands.
    ''' </summary>
    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        myPageIndex -= 1
        If myPageIndex < 0 Then myPageIndex = 0
        If myPrint = False Then
            LoadBluePrint(True)
        Else
            UcitajKaoPrint(True)
        End If
    End Sub
    ''' <summary>
    ''' With OnlyFilter False, builds a fresh sample table for the cboTip type. With True, keeps the
    ''' existing DT. In both cases it then binds only the row at myPageIndex. An EditValue outside 0
    ''' to 6 matches no Case, so DT keeps whatever it held before, or Nothing.
    ''' </summary>
    Private Sub LoadBluePrint(Optional ByVal OnlyFilter As Boolean = False)

        Dim rowDT As DataRow

        Select Case cboTip.EditValue
            ' Each Case follows the same pattern. It creates a new table named DT, adds string
            ' columns, fills one sample row and accepts the changes.
            Case 0
                'Ugovor o radu 
                'FILTER U RICHEDIT MAILMERGE SMARTFIELDS
                If OnlyFilter = False Then
                    ' Every column is String, so sample amounts and dates appear exactly as typed,
                    ' with a decimal comma such as 117,00, and no number formatting is applied.
                    ' Merge fields in the template are matched to these column names, so renaming
                    ' a column breaks the field that uses it.
                    DT = New DataTable("DT")
                    DT.Columns.Add("BROJ", GetType(String))
                    DT.Columns.Add("DATUM", GetType(String))
                    DT.Columns.Add("PARTNER_NAZIV", GetType(String))
                    DT.Columns.Add("PARTNER_ADRESA", GetType(String))
                    DT.Columns.Add("PARTNER_ZIP", GetType(String))
                    DT.Columns.Add("PARTNER_GRAD", GetType(String))
                    DT.Columns.Add("PARTNER_DRZAVA", GetType(String))
                    DT.Columns.Add("PARTNER_TEL", GetType(String))
                    DT.Columns.Add("PARTNER_EMAIL", GetType(String))
                    DT.Columns.Add("PARTNER_BANKA", GetType(String))
                    DT.Columns.Add("PARTNER_RACUN", GetType(String))
                    DT.Columns.Add("PARTNER_JIB", GetType(String))
                    DT.Columns.Add("PARTNER_PIB", GetType(String))
                    DT.Columns.Add("PRIMALAC", GetType(String))
                    DT.Columns.Add("IZNOS_SA_PDV", GetType(String))
                    DT.Columns.Add("IZNOS_BEZ_PDV", GetType(String))
                    DT.Columns.Add("NAPOMENA", GetType(String))


                    rowDT = DT.NewRow()

                    rowDT.Item("BROJ") = "000546"
                    rowDT.Item("DATUM") = "01.01.2018."
                    rowDT.Item("PARTNER_NAZIV") = "Firma d.o.o."
                    rowDT.Item("PARTNER_ADRESA") = "Ulica b.b."
                    rowDT.Item("PARTNER_ZIP") = "71000"
                    rowDT.Item("PARTNER_GRAD") = "Sarajevo"
                    rowDT.Item("PARTNER_DRZAVA") = "BiH"
                    rowDT.Item("PARTNER_TEL") = "033 111 222"
                    rowDT.Item("PARTNER_EMAIL") = "email@email.com"
                    rowDT.Item("PARTNER_BANKA") = "Unicredit Banka"
                    rowDT.Item("PARTNER_RACUN") = "1234567890123456"
                    rowDT.Item("PARTNER_JIB") = "4234567890123"
                    rowDT.Item("PARTNER_PIB") = "223456789012"
                    rowDT.Item("PRIMALAC") = "Primalac"
                    rowDT.Item("IZNOS_SA_PDV") = "117,00"
                    rowDT.Item("IZNOS_BEZ_PDV") = "110,00"
                    rowDT.Item("NAPOMENA") = "Ovo je Napomena"
                    ' Only one row is added, so the sample table always has exactly one record and
                    ' the page label reads 1/1 when the index is 0.
                    DT.Rows.Add(rowDT)
                    DT.AcceptChanges()
                End If

            ' Unlike the other types, this one uses person-level column names with no PARTNER_
            ' prefix, so templates for this type need their own field set.
            Case 1
                'Ugovor o obavljanju privremenih poslova 
                'FILTER U RICHEDIT MAILMERGE SMARTFIELDS
                If OnlyFilter = False Then
                    DT = New DataTable("DT")
                    DT.Columns.Add("IMEPREZIME", GetType(String))
                    DT.Columns.Add("ADRESA", GetType(String))
                    DT.Columns.Add("ZIP", GetType(String))
                    DT.Columns.Add("GRAD", GetType(String))
                    DT.Columns.Add("DRZAVA", GetType(String))
                    DT.Columns.Add("TEL", GetType(String))
                    DT.Columns.Add("EMAIL", GetType(String))
                    DT.Columns.Add("JMB", GetType(String))
                    DT.Columns.Add("LK", GetType(String))
                    DT.Columns.Add("OTAC", GetType(String))
                    DT.Columns.Add("DATUM_RODJENJA", GetType(String))
                    DT.Columns.Add("BANKA", GetType(String))
                    DT.Columns.Add("RACUN", GetType(String))
                    DT.Columns.Add("OBRJED", GetType(String))
                    DT.Columns.Add("KOEFICIJENT", GetType(String))
                    DT.Columns.Add("LICNI_ODBITAK", GetType(String))
                    DT.Columns.Add("GODINE_STAZA", GetType(String))
                    DT.Columns.Add("ODJEL", GetType(String))
                    DT.Columns.Add("RADNO_MJESTO", GetType(String))
                    DT.Columns.Add("ZANIMANJE", GetType(String))
                    DT.Columns.Add("STRUCNA_SPREMA", GetType(String))
                    DT.Columns.Add("BROJ_I_DATUM_UGOVORA", GetType(String))
                    DT.Columns.Add("DATUM_ZAPOSLENJA", GetType(String))

                    rowDT = DT.NewRow()

                    rowDT.Item("IMEPREZIME") = "Mario Marić"
                    rowDT.Item("ADRESA") = "Ulica bb.b"
                    rowDT.Item("ZIP") = "71000"
                    rowDT.Item("GRAD") = "Sarajevo"
                    rowDT.Item("DRZAVA") = "BiH"
                    rowDT.Item("TEL") = "033 222 333"
                    rowDT.Item("EMAIL") = "email@info.com"
                    rowDT.Item("JMB") = "1234567890123"
                    rowDT.Item("LK") = "01326BRD"
                    rowDT.Item("OTAC") = "Sandi"
                    rowDT.Item("DATUM_RODJENJA") = "28.02.2018."
                    rowDT.Item("BANKA") = "UniCredit Banka"
                    rowDT.Item("RACUN") = "1234567890123456"
                    rowDT.Item("OBRJED") = "Mostar"
                    rowDT.Item("KOEFICIJENT") = "1.850,00"
                    rowDT.Item("LICNI_ODBITAK") = "1,20"
                    rowDT.Item("GODINE_STAZA") = "10"
                    rowDT.Item("ODJEL") = "Administacija"
                    rowDT.Item("RADNO_MJESTO") = "Blagajnik"
                    rowDT.Item("ZANIMANJE") = "Računovodstvo"
                    rowDT.Item("STRUCNA_SPREMA") = "VSS"
                    rowDT.Item("BROJ_I_DATUM_UGOVORA") = "032/98 od 05.05.2018."
                    rowDT.Item("DATUM_ZAPOSLENJA") = "31.12.2018."
                    DT.Rows.Add(rowDT)
                    DT.AcceptChanges()
                End If

            ' Uses BRUTO and NETO amount fields together with personal identifiers for the partner
            ' (PARTNER_JMB, PARTNER_LK) instead of the company identifiers used by types 0, 3, 4,
            ' 5 and 6.
            Case 2
                'Obrazac pristupnice 
                'FILTER U RICHEDIT MAILMERGE SMARTFIELDS
                If OnlyFilter = False Then
                    DT = New DataTable("DT")

                    DT.Columns.Add("BROJ", GetType(String))
                    DT.Columns.Add("DATUM", GetType(String))
                    DT.Columns.Add("BRUTO", GetType(String))
                    DT.Columns.Add("NETO", GetType(String))
                    DT.Columns.Add("NAPOMENA", GetType(String))
                    DT.Columns.Add("PARTNER_NAZIV", GetType(String))
                    DT.Columns.Add("PARTNER_ADRESA", GetType(String))
                    DT.Columns.Add("PARTNER_ZIP", GetType(String))
                    DT.Columns.Add("PARTNER_GRAD", GetType(String))
                    DT.Columns.Add("PARTNER_DRZAVA", GetType(String))
                    DT.Columns.Add("PARTNER_TEL", GetType(String))
                    DT.Columns.Add("PARTNER_EMAIL", GetType(String))
                    DT.Columns.Add("PARTNER_BANKA", GetType(String))
                    DT.Columns.Add("PARTNER_RACUN", GetType(String))
                    DT.Columns.Add("PARTNER_JMB", GetType(String))
                    DT.Columns.Add("PARTNER_LK", GetType(String))


                    rowDT = DT.NewRow()

                    rowDT.Item("BROJ") = "001/92"
                    rowDT.Item("DATUM") = "15.01.2018."
                    rowDT.Item("BRUTO") = "2.000,00"
                    rowDT.Item("NETO") = "1.850,00"
                    rowDT.Item("NAPOMENA") = "Ovo je napomena"
                    rowDT.Item("PARTNER_NAZIV") = "Suljo Suljić"
                    rowDT.Item("PARTNER_ADRESA") = "Ulica b.b."
                    rowDT.Item("PARTNER_ZIP") = "71000"
                    rowDT.Item("PARTNER_GRAD") = "Sarajevo"
                    rowDT.Item("PARTNER_DRZAVA") = "BiH"
                    rowDT.Item("PARTNER_TEL") = "033 111 222"
                    rowDT.Item("PARTNER_EMAIL") = "email@email.com"
                    rowDT.Item("PARTNER_BANKA") = "Unicredit Banka"
                    rowDT.Item("PARTNER_RACUN") = "1234567890123456"
                    rowDT.Item("PARTNER_JMB") = "1234567890123"
                    rowDT.Item("PARTNER_LK") = "1234BRD"

                    DT.Rows.Add(rowDT)
                    DT.AcceptChanges()
                End If

            ' Cases 3 and 4 build the same columns with the same sample values, so a template
            ' written for one previews identically under the other.
            Case 3
                'Ostale isprave 
                'FILTER U RICHEDIT MAILMERGE SMARTFIELDS
                If OnlyFilter = False Then
                    DT = New DataTable("DT")
                    DT.Columns.Add("BROJ", GetType(String))
                    DT.Columns.Add("DATUM", GetType(String))
                    DT.Columns.Add("OPIS", GetType(String))
                    DT.Columns.Add("VRIJEDNOST", GetType(String))
                    DT.Columns.Add("NAPOMENA", GetType(String))
                    DT.Columns.Add("DATUM_ZAVRSETKA", GetType(String))
                    DT.Columns.Add("PARTNER_NAZIV", GetType(String))
                    DT.Columns.Add("PARTNER_ADRESA", GetType(String))
                    DT.Columns.Add("PARTNER_ZIP", GetType(String))
                    DT.Columns.Add("PARTNER_GRAD", GetType(String))
                    DT.Columns.Add("PARTNER_DRZAVA", GetType(String))
                    DT.Columns.Add("PARTNER_TEL", GetType(String))
                    DT.Columns.Add("PARTNER_EMAIL", GetType(String))
                    DT.Columns.Add("PARTNER_BANKA", GetType(String))
                    DT.Columns.Add("PARTNER_RACUN", GetType(String))
                    DT.Columns.Add("PARTNER_JIB", GetType(String))
                    DT.Columns.Add("PARTNER_PIB", GetType(String))

                    rowDT = DT.NewRow()

                    rowDT.Item("BROJ") = "001/92"
                    rowDT.Item("DATUM") = "01.01.2018."
                    rowDT.Item("OPIS") = "Test ugovor"
                    rowDT.Item("VRIJEDNOST") = "200,00"
                    rowDT.Item("NAPOMENA") = "Ovo je napomena"
                    rowDT.Item("DATUM_ZAVRSETKA") = "31.12.2018."
                    rowDT.Item("PARTNER_NAZIV") = "Suljo Suljić"
                    rowDT.Item("PARTNER_ADRESA") = "Ulica b.b."
                    rowDT.Item("PARTNER_ZIP") = "71000"
                    rowDT.Item("PARTNER_GRAD") = "Sarajevo"
                    rowDT.Item("PARTNER_DRZAVA") = "BiH"
                    rowDT.Item("PARTNER_TEL") = "033 111 222"
                    rowDT.Item("PARTNER_EMAIL") = "email@email.com"
                    rowDT.Item("PARTNER_BANKA") = "Unicredit Banka"
                    rowDT.Item("PARTNER_RACUN") = "1234567890123456"
                    rowDT.Item("PARTNER_JIB") = "4234567890123"
                    rowDT.Item("PARTNER_PIB") = "223456789012"

                    DT.Rows.Add(rowDT)
                    DT.AcceptChanges()
                End If

            ' Same schema and data as case 3. A change to the fields of one of the two cases has
            ' to be made in the other as well to keep them aligned.
            Case 4
                'Razni dopisi 
                'FILTER U RICHEDIT MAILMERGE SMARTFIELDS

                If OnlyFilter = False Then
                    DT = New DataTable("DT")
                    DT.Columns.Add("BROJ", GetType(String))
                    DT.Columns.Add("DATUM", GetType(String))
                    DT.Columns.Add("OPIS", GetType(String))
                    DT.Columns.Add("VRIJEDNOST", GetType(String))
                    DT.Columns.Add("NAPOMENA", GetType(String))
                    DT.Columns.Add("DATUM_ZAVRSETKA", GetType(String))
                    DT.Columns.Add("PARTNER_NAZIV", GetType(String))
                    DT.Columns.Add("PARTNER_ADRESA", GetType(String))
                    DT.Columns.Add("PARTNER_ZIP", GetType(String))
                    DT.Columns.Add("PARTNER_GRAD", GetType(String))
                    DT.Columns.Add("PARTNER_DRZAVA", GetType(String))
                    DT.Columns.Add("PARTNER_TEL", GetType(String))
                    DT.Columns.Add("PARTNER_EMAIL", GetType(String))
                    DT.Columns.Add("PARTNER_BANKA", GetType(String))
                    DT.Columns.Add("PARTNER_RACUN", GetType(String))
                    DT.Columns.Add("PARTNER_JIB", GetType(String))
                    DT.Columns.Add("PARTNER_PIB", GetType(String))

                    rowDT = DT.NewRow()

                    rowDT.Item("BROJ") = "001/92"
                    rowDT.Item("DATUM") = "01.01.2018."
                    rowDT.Item("OPIS") = "Test ugovor"
                    rowDT.Item("VRIJEDNOST") = "200,00"
                    rowDT.Item("NAPOMENA") = "Ovo je napomena"
                    rowDT.Item("DATUM_ZAVRSETKA") = "31.12.2018."
                    rowDT.Item("PARTNER_NAZIV") = "Suljo Suljić"
                    rowDT.Item("PARTNER_ADRESA") = "Ulica b.b."
                    rowDT.Item("PARTNER_ZIP") = "71000"
                    rowDT.Item("PARTNER_GRAD") = "Sarajevo"
                    rowDT.Item("PARTNER_DRZAVA") = "BiH"
                    rowDT.Item("PARTNER_TEL") = "033 111 222"
                    rowDT.Item("PARTNER_EMAIL") = "email@email.com"
                    rowDT.Item("PARTNER_BANKA") = "Unicredit Banka"
                    rowDT.Item("PARTNER_RACUN") = "1234567890123456"
                    rowDT.Item("PARTNER_JIB") = "4234567890123"
                    rowDT.Item("PARTNER_PIB") = "223456789012"

                    DT.Rows.Add(rowDT)
                    DT.AcceptChanges()
                End If
            ' Holds the same columns as case 0 in a different order. The merge looks fields up by
            ' name, so the order does not change the preview.
            Case 5
                'Faktura
                'MAILMERGE SMARTFIELDS
                If OnlyFilter = False Then
                    DT = New DataTable("DT")
                    DT.Columns.Add("BROJ", GetType(String))
                    DT.Columns.Add("DATUM", GetType(String))
                    DT.Columns.Add("PARTNER_NAZIV", GetType(String))
                    DT.Columns.Add("PARTNER_ADRESA", GetType(String))
                    DT.Columns.Add("PARTNER_ZIP", GetType(String))
                    DT.Columns.Add("PARTNER_GRAD", GetType(String))
                    DT.Columns.Add("PARTNER_DRZAVA", GetType(String))
                    DT.Columns.Add("PARTNER_TEL", GetType(String))
                    DT.Columns.Add("PARTNER_EMAIL", GetType(String))
                    DT.Columns.Add("PARTNER_BANKA", GetType(String))
                    DT.Columns.Add("PARTNER_RACUN", GetType(String))
                    DT.Columns.Add("PARTNER_JIB", GetType(String))
                    DT.Columns.Add("PARTNER_PIB", GetType(String))
                    DT.Columns.Add("PRIMALAC", GetType(String))
                    DT.Columns.Add("NAPOMENA", GetType(String))
                    DT.Columns.Add("IZNOS_SA_PDV", GetType(String))
                    DT.Columns.Add("IZNOS_BEZ_PDV", GetType(String))


                    rowDT = DT.NewRow()

                    rowDT.Item("BROJ") = "000546"
                    rowDT.Item("DATUM") = "01.01.2018."
                    rowDT.Item("PARTNER_NAZIV") = "Firma d.o.o."
                    rowDT.Item("PARTNER_ADRESA") = "Ulica b.b."
                    rowDT.Item("PARTNER_ZIP") = "71000"
                    rowDT.Item("PARTNER_GRAD") = "Sarajevo"
                    rowDT.Item("PARTNER_DRZAVA") = "BiH"
                    rowDT.Item("PARTNER_TEL") = "033 111 222"
                    rowDT.Item("PARTNER_EMAIL") = "email@email.com"
                    rowDT.Item("PARTNER_BANKA") = "Unicredit Banka"
                    rowDT.Item("PARTNER_RACUN") = "1234567890123456"
                    rowDT.Item("PARTNER_JIB") = "4234567890123"
                    rowDT.Item("PARTNER_PIB") = "223456789012"
                    rowDT.Item("PRIMALAC") = "Primalac"
                    rowDT.Item("NAPOMENA") = "Ovo je Napomena"
                    rowDT.Item("IZNOS_SA_PDV") = "117,00"
                    rowDT.Item("IZNOS_BEZ_PDV") = "110,00"

                    DT.Rows.Add(rowDT)
                    DT.AcceptChanges()
                End If
            ' Matches case 5 except that the two amounts with and without tax are replaced by a
            ' single IZNOS column.
            Case 6
                'Avans
                'MAILMERGE SMARTFIELDS
                If OnlyFilter = False Then
                    DT = New DataTable("DT")
                    DT.Columns.Add("BROJ", GetType(String))
                    DT.Columns.Add("DATUM", GetType(String))
                    DT.Columns.Add("PARTNER_NAZIV", GetType(String))
                    DT.Columns.Add("PARTNER_ADRESA", GetType(String))
                    DT.Columns.Add("PARTNER_ZIP", GetType(String))
                    DT.Columns.Add("PARTNER_GRAD", GetType(String))
                    DT.Columns.Add("PARTNER_DRZAVA", GetType(String))
                    DT.Columns.Add("PARTNER_TEL", GetType(String))
                    DT.Columns.Add("PARTNER_EMAIL", GetType(String))
                    DT.Columns.Add("PARTNER_BANKA", GetType(String))
                    DT.Columns.Add("PARTNER_RACUN", GetType(String))
                    DT.Columns.Add("PARTNER_JIB", GetType(String))
                    DT.Columns.Add("PARTNER_PIB", GetType(String))
                    DT.Columns.Add("PRIMALAC", GetType(String))
                    DT.Columns.Add("NAPOMENA", GetType(String))
                    DT.Columns.Add("IZNOS", GetType(String))

                    rowDT = DT.NewRow()

                    rowDT.Item("BROJ") = "000546"
                    rowDT.Item("DATUM") = "01.01.2018."
                    rowDT.Item("PARTNER_NAZIV") = "Firma d.o.o."
                    rowDT.Item("PARTNER_ADRESA") = "Ulica b.b."
                    rowDT.Item("PARTNER_ZIP") = "71000"
                    rowDT.Item("PARTNER_GRAD") = "Sarajevo"
                    rowDT.Item("PARTNER_DRZAVA") = "BiH"
                    rowDT.Item("PARTNER_TEL") = "033 111 222"
                    rowDT.Item("PARTNER_EMAIL") = "email@email.com"
                    rowDT.Item("PARTNER_BANKA") = "Unicredit Banka"
                    rowDT.Item("PARTNER_RACUN") = "1234567890123456"
                    rowDT.Item("PARTNER_JIB") = "4234567890123"
                    rowDT.Item("PARTNER_PIB") = "223456789012"
                    rowDT.Item("PRIMALAC") = "Primalac"
                    rowDT.Item("NAPOMENA") = "Ovo je Napomena"
                    rowDT.Item("IZNOS") = "117,00"

                    DT.Rows.Add(rowDT)
                    DT.AcceptChanges()
                End If
        End Select
        ' DT is Nothing only when no full load has run yet and no Case matched. In that situation
        ' nothing is bound and the label is left as it was.
        If DT IsNot Nothing Then
            Dim DT2 As New DataTable
            DT2 = DT.Copy
            ' Loops backwards so that RemoveAt does not shift the rows still to be visited. With 3
            ' rows and index 1, i=2 is removed, i=1 is kept and i=0 is removed, leaving the
            ' original second row. If the index is at or past the row count, every row is removed
            ' and an empty table is bound.
            For i = DT2.Rows.Count - 1 To 0 Step -1
                If i <> myPageIndex Then DT2.Rows.RemoveAt(i)
            Next
            DT2.AcceptChanges()

            ' Binds the filtered copy rather than DT itself, so DT keeps all its rows for later
            ' paging.
            REC.Options.MailMerge.DataSource = DT2

            ' Shows the position one-based against the total row count. For example, index 0 with
            ' 1 row gives "1/1".
            lblPage.Text = myPageIndex + 1 & "/" & DT.Rows.Count
        End If

    End Sub
    ''' <summary>
    ''' The isLoading guard stops the rebuild while the form is still being set up. Each real change
    ''' of type runs a full rebuild, but it does not reset myPageIndex.
    ''' </summary>
    Private Sub cboTip_EditValueChanged(sender As Object, e As EventArgs) Handles cboTip.EditValueChanged
        If isLoading = False Then LoadBluePrint()
    End Sub

    ''' <summary>
    ''' Print-mode loader. With OnlyFilter False, it downloads the template and the merge rows and
    ''' replaces DT. With True, it only rebinds the row at myPageIndex from the DT already loaded.
    ''' </summary>
    Private Sub UcitajKaoPrint(Optional ByVal OnlyFilter As Boolean = False)
        Dim ds As New DataSet
        Dim ds_P As New DataSet
        ' Suspends repainting and hides the control while the template and data are swapped in.
        ' Every exit from this branch, including each error path below, calls EndUpdate and shows
        ' the control again to keep the pair balanced.
        If OnlyFilter = False Then
            REC.BeginUpdate()
            REC.Visible = False
        End If
        If OnlyFilter = False Then
            ' A new client is created for each call, authenticated with the global auto-login user
            ' and password. Its endpoint address comes from Get_BL_Service_URI for the CloudAlati
            ' service.
            Dim bcs As New CloudAlati.CloudAlatiClient
            bcs.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            bcs.ClientCredentials.UserName.Password = gAutoLoginPassword
            bcs.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
            Dim myError As String = ""
            Try
                ' Fetches the stored template for the current firm and myID. On an exception the
                ' message is shown, the control is restored, and the method returns before any
                ' print data is requested.
                ds = bcs.UT_LoadFields(gFirmaGUID, myID)
            Catch ex As Exception
                WarningMessage(ex.ToString)
                REC.EndUpdate()
                REC.Visible = True
                Exit Sub
            Finally
                ' Finally also runs on the Exit Sub in Catch, so the client is released on both the
                ' success and the error path. A faulted client is aborted instead of closed.
                If bcs.State = System.ServiceModel.CommunicationState.Faulted Then bcs.Abort() Else bcs.Close()
            End Try
            ' Reads only the first row of the first table. If there is no row, or the UT_TEMPLATE
            ' value converts to an empty string, the text already in REC stays as the template.
            If ds.Tables(0).Rows.Count > 0 Then
                If NullToPrazno(ds.Tables(0).Rows(0).Item("UT_TEMPLATE")) <> "" Then
                    Dim mline1 As String = ""
                    ' The stored bytes are decoded with Encoding.Unicode (UTF-16 little-endian)
                    ' and assigned as RTF. The template therefore has to be saved in that same
                    ' encoding, or the control receives unreadable text.
                    mline1 = (System.Text.Encoding.Unicode.GetString(CType(ds.Tables(0).Rows(0).Item("UT_TEMPLATE"), Byte())))
                    REC.RtfText = mline1
                End If
            End If
            ds.Dispose()

            ' A second, independent client is used for the print data because the first one has
            ' already been closed in its Finally block.
            Dim bcs_P As New CloudAlati.CloudAlatiClient
            bcs_P.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            bcs_P.ClientCredentials.UserName.Password = gAutoLoginPassword
            bcs_P.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
            Dim myError_P As String = ""
            Try
                ' The service reports its own errors through myError_P, which is passed by
                ' reference. A non-empty string is handled like an exception: the message is
                ' shown, the control is restored, and the method exits with DT unchanged.
                ds_P = bcs_P.UT_Print(gFirmaGUID, myPrint_Tip, myPrint_Zags, myError_P)
                If myError_P <> "" Then
                    WarningMessage(myError_P)
                    REC.EndUpdate()
                    REC.Visible = True
                    Exit Sub
                End If
            Catch ex As Exception
                WarningMessage(ex.ToString)
                REC.EndUpdate()
                REC.Visible = True
                Exit Sub
            Finally
                ' Also runs on the Exit Sub taken when myError_P is non-empty, so the client is
                ' closed or aborted on every path.
                If bcs_P.State = System.ServiceModel.CommunicationState.Faulted Then bcs_P.Abort() Else bcs_P.Close()
            End Try
            REC.Options.MailMerge.ViewMergedData = True '-> TO PRIKAZUJE KAO MAILMERGE / Ovaj disable editing za ovaj neki prikaz

            'UDATE THEME TABS
            HomeRibbonPage1.Visible = False
            ' Together with the Home page hidden on the line above, hiding the Mailings and Insert
            ' pages removes the editing tools while merged print data is shown.
            MailingsRibbonPage1.Visible = False
            InsertRibbonPage1.Visible = False
            DT = New DataTable("DT")
            ' Copies the first returned table so DT stays valid after ds_P is disposed. This DT is
            ' what later calls with OnlyFilter True page through.
            DT = ds_P.Tables(0).Copy
            ds_P.Dispose()
        End If
        ' Both paths, the fresh download and the paging call, reach this point and use whatever DT
        ' currently holds.
        Dim DT2 As New DataTable("DT2")
        ' Clone copies only the schema. ImportRow then adds the single selected row, so the bound
        ' table has the same columns as DT but holds one record.
        DT2 = DT.Clone
        If DT.Rows.Count > 0 Then
            ' Takes the row at myPageIndex. For example, with 5 rows and index 2, the third row is
            ' bound and the label reads "3/5".
            DT2.ImportRow(DT.Rows(myPageIndex))
            DT2.AcceptChanges()
            REC.Options.MailMerge.DataSource = DT2

            lblPage.Text = myPageIndex + 1 & "/" & DT.Rows.Count
            ' On the first display of row 0, the data source is cleared and set again so the
            ' control binds the new table afresh. The bProcesiraoPrvog flag limits this to once,
            ' so later visits to row 0 skip it.
            If myPageIndex = 0 And bProcesiraoPrvog = False Then
                REC.Options.MailMerge.DataSource = Nothing
                REC.Options.MailMerge.DataSource = DT2
                bProcesiraoPrvog = True
            End If
        Else
            ' With no rows, only this message appears. The previous data source and page label
            ' stay as they were.
            MsgBox("Nema podataka")
        End If
        ' The repaint is restored only when this call suspended it. A call with OnlyFilter True
        ' never called BeginUpdate, so it must not call EndUpdate.
        If OnlyFilter = False Then
            REC.EndUpdate()
            REC.Visible = True
        End If
    End Sub

End Class
