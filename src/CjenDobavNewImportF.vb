' Loads a supplier's price-list workbook into a DataTable and matches its rows by catalogue number
' against the supplier's existing price list. On load, ImportExcel fills dtExcel from the sheet.
' PostaviCjenovnikMapirani then reads the column mapping stored in the firm settings under "CD_"
' plus the supplier code, updates matched rows, adds unmatched ones, marks the rest EOL and
' renames the columns to display captions. The mapping dialog reruns the same pass through
' MapiranjeCallback. The import button copies the captioned table back into importDT's CD_ columns
' and hands it to classCjenovnik.CD_Import; on success it closes the form and notifies one
' registered callback.
Imports LineWin
#Region " Imports "

Imports System.Data.SqlClient
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet.Export
Imports DevExpress.Spreadsheet
Imports System.Drawing.Drawing2D
Imports DevExpress.Spreadsheet.Internal

Imports DevExpress.XtraBars.Localization
Imports DevExpress.XtraReports.Localization
Imports DevExpress.XtraPrinting.Localization

Imports DevExpress.XtraEditors.Repository
Imports System.Data.OleDb
Imports System.Text

#End Region ' Imports


Public Class CjenDobavNewImportF

    Dim imaMapiranje As Boolean
    Dim putDoXML As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Line_CjenDobav_Import.xml"
    ''' <summary>
    ''' Full path of the workbook that ImportExcel loads; it must be set before the form loads.
    ''' </summary>
    Friend imeFajla As String
    ''' <summary>
    ''' Supplier code. It is appended to "CD_" to form the settings key that holds the column
    ''' mapping, and it is written into CD_DOBAVLJAC of new rows.
    ''' </summary>
    Friend DobavljacSifra As String

    ''' <summary>
    ''' Warehouse passed to the discount lookup. When it differs from Datamodul.Nula, its warehouse
    ''' type replaces the default type 1.
    ''' </summary>
    Dim SkladisteCijena As Short = 1

    ''' <summary>
    ''' Supplier's existing price list, assigned by PopulatePostojeciCjenovnikCallback.
    ''' PostaviCjenovnikMapirani updates it and renames its columns, and the import button reads it
    ''' by those new names.
    ''' </summary>
    Dim postojeciCjenDobavDT As DataTable
    Private indexDV As DataView
    Private isLoading As Boolean

    ''' <summary>
    ''' Target table whose CD_ column names and types are what CD_Import receives; it is refilled on
    ''' each import click.
    ''' </summary>
    Private importDT As New DataTable("Import")

    Private colorBlend As ColorBlend = Nothing

    ''' <summary>
    ''' Rows read from the workbook, with the sheet's header row as column names; the mapping's
    ''' right-hand sides refer to these names.
    ''' </summary>
    Private dtExcel As DataTable

    ''' <summary>
    ''' Invoked with 0 after a successful import, but only when no supplier callback is set.
    ''' </summary>
    Private _CallBack As PopulateRMDelegat
    Public WriteOnly Property SetCallBackDelegat() As PopulateRMDelegat
        Set(ByVal value As PopulateRMDelegat)
            _CallBack = value
        End Set
    End Property

    ''' <summary>
    ''' Invoked with the supplier code after a successful import; it takes precedence over
    ''' _CallBack.
    ''' </summary>
    Private _CallbackSaDobavljacem As SetNapomeneDelegat
    Public WriteOnly Property SetCallBackSaDobavljacem() As SetNapomeneDelegat
        Set(ByVal value As SetNapomeneDelegat)
            _CallbackSaDobavljacem = value
        End Set
    End Property

    ''' <summary>
    ''' The order matters: the sheet must be in dtExcel before PostaviCjenovnikMapirani reads it,
    ''' and the button state below depends on the same settings entry that pass uses.
    ''' </summary>
    Private Sub CjenDobavNewImportF_Load(sender As Object, e As EventArgs) Handles Me.Load

        isLoading = True

        Resursi()

        ImportExcel()

        PostaviCjenovnikMapirani()

        ' The import button is enabled only when a mapping setting exists for this supplier and
        ' its Value2 is non-empty. MapiranjeCallback enables it later, when the mapping dialog
        ' reports back.
        If modMain.FirmaSettings().Contains(FirmaSettingsEnum.CD_.ToString & DobavljacSifra) = True Then
            If String.IsNullOrEmpty(modMain.FirmaSettings()(FirmaSettingsEnum.CD_.ToString & DobavljacSifra).Value2) = True Then
                btnImportCjenovnika.Enabled = False
            Else
                btnImportCjenovnika.Enabled = True
            End If
        Else
            btnImportCjenovnika.Enabled = False
        End If

        Call SetHourGlass(False)

        isLoading = False

    End Sub

#Region "KOLONE ZA IMPORT"

    ''' <summary>
    ''' Builds importDT's schema. These names must match the ones btnImportCjenovnika_Click writes,
    ''' column for column.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        importDT.Columns.Add("CD_DOBAVLJAC", GetType(String))
        importDT.Columns.Add("CD_KATBR", GetType(String))
        importDT.Columns.Add("CD_FC", GetType(Decimal))
        importDT.Columns.Add("CD_ZT", GetType(Decimal))
        importDT.Columns.Add("CD_NC", GetType(Decimal))
        importDT.Columns.Add("CD_MARZAPOS", GetType(Decimal))
        importDT.Columns.Add("CD_CIJENABEZ", GetType(Decimal))
        importDT.Columns.Add("CD_CIJENASA", GetType(Decimal))
        importDT.Columns.Add("CD_TARIFA", GetType(String))
        importDT.Columns.Add("CD_DATUM", GetType(Date))
        importDT.Columns.Add("CD_EAN13", GetType(String))
        importDT.Columns.Add("CD_MASABRUTO", GetType(Decimal))
        importDT.Columns.Add("CD_MASANETO", GetType(Decimal))
        importDT.Columns.Add("CD_ZAPREMINA", GetType(Decimal))
        importDT.Columns.Add("CD_PAKOVANJE", GetType(Short))
        importDT.Columns.Add("CD_SIFRA", GetType(String))
        importDT.Columns.Add("CD_NAZIV", GetType(String))
        importDT.Columns.Add("CD_MARKA", GetType(String))
        importDT.Columns.Add("CD_BREND", GetType(String))
        importDT.Columns.Add("CD_ORGBROJ", GetType(String))
        importDT.Columns.Add("CD_DOBAVGRUPA", GetType(String))
        importDT.Columns.Add("CD_NCNETO", GetType(Decimal))
        importDT.Columns.Add("CD_POPUSTPOS", GetType(Decimal))
        importDT.Columns.Add("CD_FIKSNANC", GetType(Byte))
        importDT.Columns.Add("CD_OPISARTIKLA", GetType(String))
        importDT.Columns.Add("CD_DOSTUPNOST", GetType(String))
        importDT.Columns.Add("CD_STARANC", GetType(Decimal))
        importDT.Columns.Add("CD_PROMJENANC", GetType(Decimal))
        importDT.Columns.Add("CD_GARANCIJA", GetType(String))

        ' Three-stop gradient running from orange, through white at the midpoint, to orange-red.
        colorBlend = New ColorBlend()
        colorBlend.Colors = New Color() {Color.Orange, Color.White, Color.OrangeRed}
        colorBlend.Positions = New Single() {0.0F, 0.5F, 1.0F}

    End Sub

#End Region ' KOLONE ZA IMPORT

#Region "IMPORT"

    ''' <summary>
    ''' Loads the workbook into the spreadsheet control and exports the used range of the active
    ''' sheet into dtExcel, treating the first row as headers.
    ''' </summary>
    Private Sub ImportExcel()

        ExcKontrola.LoadDocument(imeFajla)

        Dim ws As Worksheet = ExcKontrola.Document.Worksheets.ActiveWorksheet
        Dim dataRange As CellRange = ws.GetDataRange()
        ExcKontrola.Document.Worksheets.ActiveWorksheet.Selection = dataRange

        dtExcel = New DataTable("CjenovnikDobav")
        ' Passing True treats the range's first row as headers, so dataRange row 0 is the header
        ' and row 1 is the first data row.
        dtExcel = ws.CreateDataTable(dataRange, True)

        Dim columnCount As Integer = dataRange.ColumnCount
        Dim rowCount As Integer = dataRange.RowCount

        ' A column whose data cells do not all share the type of its first data cell becomes String,
        ' so mixed columns export as text instead of failing conversion.
        For i As Integer = 0 To columnCount - 1
            Dim CellType As CellValueType = dataRange(1, i).Value.Type

            ' Rows 2 onward are compared against row 1. With only a header and one data row, the
            ' inner loop does not run and the column keeps its detected type.
            For k As Integer = 2 To rowCount - 1
                If CellType <> dataRange(k, i).Value.Type Then
                    dtExcel.Columns(i).DataType = GetType(String)
                    Exit For
                End If
            Next
        Next

        ' True again skips the header row. The exporter fills dtExcel using the column types fixed
        ' above.
        Dim exporter As DataTableExporter = ws.CreateDataTableExporter(dataRange, dtExcel, True)
        AddHandler exporter.CellValueConversionError, AddressOf exporter_CellValueConversionError
        exporter.Export()
        dtExcel.TableName = "CjenovnikDobav"

        ' Shows the raw sheet row count. PostaviCjenovnikMapirani replaces it with the merged
        ' table's count when a mapping exists.
        lblCount.Text = dtExcel.Rows.Count

    End Sub

    ''' <summary>
    ''' Each value that cannot be converted to its column type becomes null, and the export
    ''' continues with the next cell. Bad cells therefore reach the mapping pass as null values.
    ''' </summary>
    Private Sub exporter_CellValueConversionError(ByVal sender As Object, ByVal e As CellValueConversionErrorEventArgs)

        e.DataTableValue = Nothing
        e.Action = DataTableExporterAction.Continue

    End Sub

#End Region ' IMPORT

#Region "EXECUTED ON POSTOJECI CJENOVNIK CALLBACK"

    ''' <summary>
    ''' Merges the sheet into the existing price list using the saved mapping. It then renames the
    ''' columns to captions and shows a summary of new, refreshed, unlinked and lowered-price
    ''' articles.
    ''' </summary>
    Private Sub PostaviCjenovnikMapirani()


        ' Without a saved mapping nothing can be matched, so only the sheet count is shown and the
        ' existing list is not loaded.
        If modMain.FirmaSettings().Contains(FirmaSettingsEnum.CD_.ToString & DobavljacSifra) = False Then
            lblCount.Text = dtExcel.Rows.Count
            Exit Sub
        End If

        ' postojeciCjenDobavDT is read right after this call, so it must be assigned by then;
        ' PopulatePostojeciCjenovnikCallback is the member that assigns it.
        Dim classcd As New classCjenovnik(Me, "CjenovnikDobavljaca", MyBase.Name, 0)
        classcd.PopulateGridCjenDobav(DobavljacSifra)
        classcd.Dispose()

        Dim vrsta As Short = 1

        ' vrsta defaults to 1. For any warehouse other than Datamodul.Nula, that warehouse's own
        ' type is used and passed to the discount lookup.
        If Not SkladisteCijena = Datamodul.Nula Then
            Dim OrgJed As New classSklad(SkladisteCijena)
            vrsta = OrgJed.VrstaSkladista
            OrgJed.Dispose()
        End If

        indexDV = New DataView(postojeciCjenDobavDT, Nothing, "CD_KATBR", DataViewRowState.CurrentRows)
        Dim i As Integer

        Dim mjestoJojNemapirani As Boolean
        Dim red As DataRow

        Dim pds As classPolitike.classPopust
        Dim artikal As classArtikal
        Dim sifraArtikla As String = ""

        Dim mpcBezPdv As Decimal
        Dim red2 As DataRow
        Dim grpArtikla As String
        Dim iznosMarzeDec As Decimal
        Dim mpc As Decimal
        Dim marzaPos As Decimal
        Dim pocetnaMarza As Decimal

        Dim blogresult As StringBuilder = New StringBuilder
        Dim BrojNovihArtikala As Integer = 0
        Dim BrojOsvjezenihArtikala As Integer = 0
        Dim BrojArtikalaAC As Integer = 0
        Dim sbDodaniArtikli As StringBuilder = New StringBuilder
        Dim BrojArtikalaKojimaJeSMojomNCManjaOdDogovorene As Integer = 0
        ' VAT rate used by the tariff "E" branches; it is set to 0 for the other tariffs.
        Dim pdvStopa As Decimal = 17
        Dim cjena As Decimal = 0@
        ' Maps each field label, such as "Nabavna cijena", to the workbook column name it is read
        ' from.
        Dim hs As System.Collections.Hashtable = New Hashtable()
        Dim index As Integer
        Dim value1 As String = String.Empty
        Dim value2 As String = String.Empty

        ' Value1 holds pairs separated by "|", each written as "label -> column". Example:
        ' "Kataloški br. -> Sifra|Nabavna cijena -> Cijena" gives hs("Kataloški br.") = "Sifra"
        ' and hs("Nabavna cijena") = "Cijena".
        Dim stingCjen() As String = modMain.FirmaSettings()(FirmaSettingsEnum.CD_.ToString & DobavljacSifra).Value1.ToString().Split("|"c)
        For i = 0 To stingCjen.GetLength(0) - 1

            '--- RAZDVAJAMO VALUE1->value2 u VALUE1 I VALUE2 -----------

            index = -1
            value1 = String.Empty
            value2 = String.Empty
            index = stingCjen(i).ToString().IndexOf("->")

            If Not index = -1 Then
                ' The left part stops one character before the arrow, which drops the space in
                ' "label -> column"; Trim then removes any further padding.
                value1 = stingCjen(i).ToString().Substring(0, index - 1)
                value1 = value1.Trim()
                value2 = stingCjen(i).ToString().Substring(index + 2)
                value2 = value2.Trim()
            End If

            ' Hashtable.Add throws on a repeated key. Each label may therefore appear only once,
            ' and the setting may hold at most one entry without an arrow, which is stored under
            ' an empty key.
            hs.Add(value1, value2)

        Next

        ' Each sheet row either refreshes every existing row with the same catalogue number or,
        ' when none matches, adds one new row.
        For i = 0 To dtExcel.Rows.Count - 1
            '-- Radimo update ------------------------------------------------------
            mjestoJojNemapirani = True

            ' Per-row values are reset here. Only the matched-row branch sets grpArtikla and
            ' mpcBezPdv, so new rows see these zero values.
            mpcBezPdv = 0@
            grpArtikla = String.Empty
            iznosMarzeDec = 0@
            mpc = 0@
            marzaPos = 0@
            pocetnaMarza = 0@
            cjena = 0@

            With dtExcel

                ' Rows are processed only when a catalogue-number column is mapped; otherwise no
                ' row is matched or added.
                If (hs.Contains("Kataloški br.")) Then

                    ' The catalogue number is cut to 30 characters, the same width the import
                    ' button passes to YXKrati for CD_KATBR.
                    Dim kataloskiBroj As String = Strings.Left(NullToPrazno(.Rows(i).Item(hs("Kataloški br.").ToString())), 30)

                    ' Single quotes are doubled so a catalogue number containing an apostrophe
                    ' stays a valid Select literal. Select also sees rows added earlier in this
                    ' loop, so a catalogue number repeated in the sheet updates the row its first
                    ' occurrence created instead of adding another.
                    Dim filteri = postojeciCjenDobavDT.Select("CD_KATBR='" & kataloskiBroj.Replace("'", "''") & "'")
                    For Each red In filteri

                        ' Marks the row as present in the sheet; rows left unmarked become EOL
                        ' after the loop.
                        red("ChekiranRow") = 1
                        BrojOsvjezenihArtikala += 1
                        mjestoJojNemapirani = False

                        ' An unmapped quantity column sets availability to "0" on every matched
                        ' row.
                        If (hs.Contains("Količina")) Then
                            red("CD_DOSTUPNOST") = NullToPrazno(.Rows(i).Item(hs("Količina").ToString()))
                        Else
                            red("CD_DOSTUPNOST") = "0"
                        End If

                        If (hs.Contains("Originalni broj")) Then
                            red("CD_ORGBROJ") = NullToPrazno(.Rows(i).Item(hs("Originalni broj").ToString()))
                        Else
                            red("CD_ORGBROJ") = ""
                        End If

                        sifraArtikla = CStr(red("CD_SIFRA"))

                        ' Rows linked to an article get discount-adjusted and recalculated prices;
                        ' rows with an empty CD_SIFRA only take the raw sheet price.
                        If Not String.IsNullOrEmpty(sifraArtikla) Then

                            artikal = New classArtikal(sifraArtikla)
                            grpArtikla = artikal.Grupa

                            ' Looks up the total discount for this supplier, article, warehouse
                            ' and the current time.
                            pds = New classPolitike.classPopust(DobavljacSifra,
                                                     sifraArtikla,
                                                     Now,
                                                     "",
                                                     artikal.ProizvId, artikal.Marka, artikal.Grupa, artikal.Rang, 1, vrsta, SkladisteCijena, 0D, 0D, 0D)

                            If (hs.Contains("Nabavna cijena")) Then
                                ' An empty price cell, including one nulled by the conversion
                                ' handler, counts as 0.
                                cjena = If(IsDBNull(.Rows(i).Item(hs("Nabavna cijena").ToString())), 0@, CDec(.Rows(i).Item(hs("Nabavna cijena").ToString())))
                            Else
                                cjena = 0@
                            End If

                            ' Example: price 100 with PopustUkupno 10 gives 100 - 100*10/100 = 90,
                            ' which then goes through FMDec with gNC.
                            If pds.PopustUkupno > 0 Then
                                mpcBezPdv = FMDec(cjena - (cjena * pds.PopustUkupno) / 100, gNC)
                            Else
                                mpcBezPdv = FMDec(cjena, gNC)
                            End If

                            ' CD_FIKSNANC values 1, 3, 5 and 7 mark an agreed price. CD_NC is kept
                            ' and CD_NCNETO can only move down, but the difference against the
                            ' sheet price is still recorded in CD_STARANC and CD_PROMJENANC.
                            ' Retail prices are not recalculated for these rows.
                            If red("CD_FIKSNANC") = 1 OrElse red("CD_FIKSNANC") = 3 OrElse red("CD_FIKSNANC") = 5 OrElse red("CD_FIKSNANC") = 7 Then

                                ' Each lowered agreed price is counted, and its article code is
                                ' listed for the summary.
                                If mpcBezPdv < red("CD_NCNeto") Then
                                    red("CD_NCNETO") = mpcBezPdv
                                    red("CD_DATUM") = Now
                                    BrojArtikalaKojimaJeSMojomNCManjaOdDogovorene += 1
                                    sbDodaniArtikli.Append(sifraArtikla & ", ")
                                End If

                                ' Example: stored NC 95 and sheet price 100 give PROMJENANC 5 and
                                ' STARANC 95; in this branch NC stays 95.
                                If CDec(red("CD_NC")) <> cjena Then
                                    red("CD_DATUM") = Now
                                    red("CD_PROMJENANC") = cjena - red("CD_NC")
                                    red("CD_STARANC") = red("CD_NC")
                                End If

                            Else

                                ' Same change record as for agreed prices, but here NC is also
                                ' replaced by the sheet price.
                                If CDec(red("CD_NC")) <> cjena Then
                                    red("CD_DATUM") = Now
                                    red("CD_PROMJENANC") = cjena - red("CD_NC")
                                    red("CD_STARANC") = red("CD_NC")
                                    red("CD_NC") = cjena
                                End If

                                red("CD_POPUSTPOS") = pds.PopustUkupno
                                red("CD_NCNETO") = mpcBezPdv

                                'DOBAVI MARZU
                                If Not String.IsNullOrEmpty(grpArtikla) Then
                                    ' Rows.Find returns Nothing for a group missing from the
                                    ' cache, so every article group must be present there.
                                    iznosMarzeDec = CDec(classArtikliKategorije.cacheGrupeArtikala.Rows.Find(grpArtikla)("AGP_MARZA"))
                                End If

                                ' Example: net price 90 with group margin 20 gives mpc 108. Tariff
                                ' E gives 108*1.17 = 126.36, which Zaokruzi may round. Dividing
                                ' back by 1.17 gives 108, and the margin is (108-90)/90*100 = 20.
                                mpc = FMDec(mpcBezPdv * (1 + (iznosMarzeDec / 100)), gZ)

                                ' Tariff "E" adds 17% VAT to the gross price; any other tariff
                                ' keeps gross equal to net.
                                If red("CD_TARIFA") = "E" Then
                                    marzaPos = FMDec(mpc * 1.17D, 2)
                                    pdvStopa = 17
                                Else
                                    marzaPos = FMDec(mpc, 2)
                                    pdvStopa = 0@
                                End If

                                ' Rounding is applied to the gross price, and the net price is
                                ' then recomputed from it, so both agree with the rounded figure.
                                marzaPos = classServisiRM.Zaokruzi(marzaPos, 2, sifraArtikla)

                                mpc = FMDec(marzaPos / (1 + (pdvStopa / 100)), gZ)

                                ' A zero net purchase price would divide by zero, so the margin is
                                ' set to 0 instead.
                                If mpcBezPdv = 0 Then
                                    pocetnaMarza = FMDec(0, gZ + 1)
                                Else
                                    pocetnaMarza = FMDec(((mpc - mpcBezPdv) / mpcBezPdv) * 100, gZ + 1)
                                End If


                                red("CD_CIJENABEZ") = mpc
                                red("CD_CIJENASA") = marzaPos
                                red("CD_MARZAPOS") = pocetnaMarza

                            End If

                        Else 'If Not String.IsNullOrEmpty(sifraArtikla) Then

                            ' Counts matched rows not linked to an article; the summary adds them
                            ' to the new rows as the unlinked total.
                            BrojArtikalaAC += 1

                            If (hs.Contains("Nabavna cijena")) Then
                                cjena = If(IsDBNull(.Rows(i).Item(hs("Nabavna cijena").ToString())), 0@, CDec(.Rows(i).Item(hs("Nabavna cijena").ToString())))
                            Else
                                cjena = 0@
                            End If

                            ' Only when the price changed do unlinked rows take the sheet price as
                            ' both gross and net purchase price and drop any discount.
                            If CDec(red("CD_NC")) <> cjena Then
                                red("CD_DATUM") = Now
                                red("CD_PROMJENANC") = cjena - red("CD_NC")
                                red("CD_STARANC") = red("CD_NC")
                                red("CD_NC") = cjena
                                red("CD_NCNETO") = cjena
                                red("CD_POPUSTPOS") = 0D
                            End If

                        End If  'If Not String.IsNullOrEmpty(sifraArtikla) Then
                    Next 'For Each red In filteri

                    ' No existing row matched, so a new unlinked row is built from the mapped
                    ' columns, with fixed defaults for unmapped ones.
                    If mjestoJojNemapirani Then

                        red2 = postojeciCjenDobavDT.NewRow

                        red2("CD_ID") = NewInt()

                        red2("CD_KATBR") = kataloskiBroj
                        red2("CD_SIFRA") = String.Empty
                        red2("CD_DOBAVLJAC") = DobavljacSifra

                        If (hs.Contains("Fakturna cijena")) Then
                            red2("CD_FC") = .Rows(i).Item(hs("Fakturna cijena").ToString())
                        Else
                            red2("CD_FC") = 0D
                        End If

                        red2("CD_ZT") = 0D

                        If (hs.Contains("Nabavna cijena")) Then
                            cjena = If(IsDBNull(.Rows(i).Item(hs("Nabavna cijena").ToString())), 0@, CDec(.Rows(i).Item(hs("Nabavna cijena").ToString())))
                            red2("CD_NC") = cjena
                            red2("CD_NCNETO") = cjena
                        Else
                            cjena = 0@
                            red2("CD_NC") = 0D
                            red2("CD_NCNETO") = 0D
                        End If

                        red2("CD_POPUSTPOS") = 0D

                        red2("CD_DATUM") = Now

                        If (hs.Contains("Bar kod")) Then
                            red2("CD_EAN13") = NullToPrazno(.Rows(i).Item(hs("Bar kod").ToString()))
                        Else
                            red2("CD_EAN13") = ""
                        End If

                        If (hs.Contains("Naziv")) Then
                            red2("CD_NAZIV") = NullToPrazno(.Rows(i).Item(hs("Naziv").ToString()))
                        Else
                            red2("CD_NAZIV") = "Nije mapirano ime artikla"
                        End If

                        If (hs.Contains("Dobavljač grupa")) Then
                            red2("CD_DOBAVGRUPA") = NullToPrazno(.Rows(i).Item(hs("Dobavljač grupa").ToString()))
                        Else
                            red2("CD_DOBAVGRUPA") = "Nije mapirana grupa"
                        End If

                        red2("CD_FIKSNANC") = 0

                        If (hs.Contains("Detaljni opis")) Then
                            red2("CD_OPISARTIKLA") = NullToPrazno(.Rows(i).Item(hs("Detaljni opis").ToString()))
                        Else
                            red2("CD_OPISARTIKLA") = ""
                        End If

                        If (hs.Contains("Količina")) Then
                            red2("CD_DOSTUPNOST") = NullToPrazno(.Rows(i).Item(hs("Količina").ToString()))
                        Else
                            red2("CD_DOSTUPNOST") = "0"
                        End If

                        red2("CD_MARKA") = String.Empty
                        If (hs.Contains("Brend")) Then
                            red2("CD_BREND") = NullToPrazno(.Rows(i).Item(hs("Brend").ToString()))
                        Else
                            red2("CD_BREND") = ""
                        End If

                        ' grpArtikla is still empty here from the per-row reset, so the group
                        ' margin stays 0 and mpc equals the purchase price.
                        If Not String.IsNullOrEmpty(grpArtikla) Then
                            iznosMarzeDec = CDec(classArtikliKategorije.cacheGrupeArtikala.Rows.Find(grpArtikla)("AGP_MARZA"))
                        End If

                        ' The firm's VAT registration picks the tariff: "E" with 17% for
                        ' registered firms, "A" with 0% otherwise. Example with price 10 under
                        ' tariff E: mpc 10 and gross 11.70 before Zaokruzi.
                        If GetFirma.USistemuPDV = True Then

                            red2("CD_TARIFA") = "E"
                            pdvStopa = 17

                            mpc = FMDec(cjena * (1 + (iznosMarzeDec / 100)), gZ)
                            marzaPos = FMDec(mpc * 1.17D, 2)

                            marzaPos = classServisiRM.Zaokruzi(marzaPos, 2, sifraArtikla)
                            mpc = FMDec(marzaPos / (1 + (pdvStopa / 100)), gZ)

                            ' mpcBezPdv is 0 for new rows, so this always yields a zero margin
                            ' here.
                            If mpcBezPdv = 0 Then
                                pocetnaMarza = FMDec(0, gZ + 1)
                            Else
                                pocetnaMarza = FMDec(((mpc - mpcBezPdv) / mpcBezPdv) * 100, gZ + 1)
                            End If

                        Else 'PDV

                            red2("CD_TARIFA") = "A"
                            pdvStopa = 0@

                            mpc = FMDec(cjena * (1 + (iznosMarzeDec / 100)), gZ)
                            marzaPos = FMDec(mpc, 2)

                            marzaPos = classServisiRM.Zaokruzi(marzaPos, 2, sifraArtikla)
                            mpc = FMDec(marzaPos / (1 + (pdvStopa / 100)), gZ)

                            If mpcBezPdv = 0 Then
                                pocetnaMarza = FMDec(0, gZ + 1)
                            Else
                                pocetnaMarza = FMDec(((mpc - mpcBezPdv) / mpcBezPdv) * 100, gZ + 1)
                            End If

                        End If  'PDV

                        red2("CD_CIJENABEZ") = mpc
                        red2("CD_CIJENASA") = marzaPos
                        red2("CD_MARZAPOS") = pocetnaMarza

                        red2("CD_MASABRUTO") = 0
                        red2("CD_MASANETO") = 0
                        red2("CD_ZAPREMINA") = 0
                        red2("CD_PAKOVANJE") = 0
                        ' A new row's old price equals its current price, so its price change
                        ' starts at 0.
                        red2("CD_STARANC") = cjena

                        red2("CD_PROMJENANC") = 0

                        If (hs.Contains("Originalni broj")) Then
                            red2("CD_ORGBROJ") = NullToPrazno(.Rows(i).Item(hs("Originalni broj").ToString()))
                        Else
                            red2("CD_ORGBROJ") = ""
                        End If

                        red2("CD_GARANCIJA") = ""

                        ' Marked so that the EOL pass below leaves the new row alone.
                        red2("ChekiranRow") = 1
                        postojeciCjenDobavDT.Rows.Add(red2)

                        BrojNovihArtikala += 1

                    End If

                End If 'If (hs.Contains("Kataloški br.")) Then

            End With

        Next

        ' Commits the updates and additions so those rows count as unchanged; the EOL edits below
        ' are made after this.
        postojeciCjenDobavDT.AcceptChanges()

        ' Rows whose ChekiranRow is still 0 had no catalogue number in the sheet, so they are
        ' flagged EOL.
        For i = 0 To postojeciCjenDobavDT.Rows.Count - 1
            If postojeciCjenDobavDT.Rows(i)("ChekiranRow") = 0 Then
                postojeciCjenDobavDT.Rows(i)("CD_DOSTUPNOST") = "EOL"
            End If
        Next

        ' Columns are renamed to display captions. btnImportCjenovnika_Click reads them by these
        ' names, so any change here must be mirrored there.
        postojeciCjenDobavDT.Columns("CD_KATBR").ColumnName = "Kataloški"
        postojeciCjenDobavDT.Columns("CD_EAN13").ColumnName = "Barkod"
        postojeciCjenDobavDT.Columns("CD_SIFRA").ColumnName = "ŠifraBelnerio"
        postojeciCjenDobavDT.Columns("CD_DOBAVLJAC").ColumnName = "Dobavljač"
        postojeciCjenDobavDT.Columns("CD_FC").ColumnName = "FC"
        postojeciCjenDobavDT.Columns("CD_ZT").ColumnName = "Zavisni"
        postojeciCjenDobavDT.Columns("CD_NC").ColumnName = "Nab.Cijena"
        postojeciCjenDobavDT.Columns("CD_NCNETO").ColumnName = "NetoNC"
        postojeciCjenDobavDT.Columns("CD_POPUSTPOS").ColumnName = "Popust"
        postojeciCjenDobavDT.Columns("CD_DATUM").ColumnName = "Datum"
        postojeciCjenDobavDT.Columns("CD_NAZIV").ColumnName = "NazivArtikla"
        postojeciCjenDobavDT.Columns("CD_DOBAVGRUPA").ColumnName = "Dobav.Grupa"
        postojeciCjenDobavDT.Columns("CD_FIKSNANC").ColumnName = "Dogovorena"
        postojeciCjenDobavDT.Columns("CD_OPISARTIKLA").ColumnName = "Opis"
        postojeciCjenDobavDT.Columns("CD_DOSTUPNOST").ColumnName = "Dostupnost"
        postojeciCjenDobavDT.Columns("CD_MARKA").ColumnName = "Marka"
        postojeciCjenDobavDT.Columns("CD_BREND").ColumnName = "Brend"
        postojeciCjenDobavDT.Columns("CD_TARIFA").ColumnName = "Tarifa"
        postojeciCjenDobavDT.Columns("CD_CIJENABEZ").ColumnName = "VPC"
        postojeciCjenDobavDT.Columns("CD_CIJENASA").ColumnName = "MPC"
        postojeciCjenDobavDT.Columns("CD_MARZAPOS").ColumnName = "Marža"
        postojeciCjenDobavDT.Columns("CD_MASABRUTO").ColumnName = "BrutoMasa"
        postojeciCjenDobavDT.Columns("CD_MASANETO").ColumnName = "NetoMasa"
        postojeciCjenDobavDT.Columns("CD_ZAPREMINA").ColumnName = "Zapremina"
        postojeciCjenDobavDT.Columns("CD_PAKOVANJE").ColumnName = "Pakovanje"
        postojeciCjenDobavDT.Columns("CD_ORGBROJ").ColumnName = "Orig.Broj"
        postojeciCjenDobavDT.Columns("CD_STARANC").ColumnName = "StaraNC"
        postojeciCjenDobavDT.Columns("CD_PROMJENANC").ColumnName = "PromjenaNC"
        postojeciCjenDobavDT.Columns("CD_GARANCIJA").ColumnName = "Garancija"
   
        ' Shows the merged count: existing rows plus the rows added in this pass.
        lblCount.Text = postojeciCjenDobavDT.Rows.Count

        blogresult.AppendLine("Novi artikli: " & BrojNovihArtikala)
        blogresult.AppendLine("Osvježeno artikala: " & BrojOsvjezenihArtikala)
        ' The unlinked total is the matched rows with an empty article code plus the rows added in
        ' this pass. A matched row is counted once for each sheet row that hits it.
        blogresult.AppendLine("Nakon importa broj nepovezanih artikala je: " & BrojArtikalaAC + BrojNovihArtikala)
        blogresult.AppendLine("Broj artikala kojima je nova NC manja od dogovorene cijene: " & BrojArtikalaKojimaJeSMojomNCManjaOdDogovorene)

        ' The list of lowered agreed prices is appended only when at least one was found.
        If BrojArtikalaKojimaJeSMojomNCManjaOdDogovorene > 0 Then
            blogresult.AppendLine("---------------------------------")
            blogresult.AppendLine("Spisak artikala kojima je nova NC manja od dogovorene: " & sbDodaniArtikli.ToString)
        End If

        MyNotePad(blogresult.ToString)

    End Sub

#End Region ' EXECUTED ON POSTOJECI CJENOVNIK CALLBACK

#Region " BTN "

    ''' <summary>
    ''' Sets the form and button captions; the "&amp;" in the Import caption marks its access key.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = LR(1456, -1) & " - Import"
        btnIzlaz.Text = LR(56, 1)
        btnImportCjenovnika.Text = "&Import"
        btnMapiranje.Text = LR(1141, -1)
    End Sub

    ''' <summary>
    ''' Receives the supplier's existing price list; PostaviCjenovnikMapirani relies on it being set
    ''' before it reads the table.
    ''' </summary>
    Friend Sub PopulatePostojeciCjenovnikCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        Me.postojeciCjenDobavDT = myDT
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click

        Me.Close()

    End Sub

    Private Sub btnImportZamjenskih_Click(sender As Object, e As EventArgs) Handles btnImportZamjenskih.Click

    End Sub

    ''' <summary>
    ''' Passes the sheet's header names to the mapping dialog, so each field label can be paired
    ''' with a workbook column.
    ''' </summary>
    Private Sub btnMapiranje_Click(sender As Object, e As EventArgs) Handles btnMapiranje.Click

        Dim pom As ArrayList = New ArrayList

        For i = 0 To dtExcel.Columns.Count - 1
            pom.Add(dtExcel.Columns(i).ColumnName)
        Next

        Dim colNames() As String = pom.ToArray(GetType(String))


        Using frm As New CjenDobavMapiranje
            frm.myListaPolja = colNames
            frm.myDobavljac = DobavljacSifra
            ' When the dialog reports back, MapiranjeCallback enables the import button and reruns
            ' the mapping pass.
            frm.SetMapiranjeCallBackDelegat = New PopulateRMDelegat(AddressOf MapiranjeCallback)
            frm.ShowDialog(Me)

        End Using

    End Sub

    Private Sub MapiranjeCallback(ID As Integer)
        btnImportCjenovnika.Enabled = True
        PostaviCjenovnikMapirani()
    End Sub

    ''' <summary>
    ''' Copies every row of the merged table back to the CD_ schema and trims text fields with
    ''' YXKrati. The widths are 30 for catalogue number, barcode, brand fields and original number,
    ''' 13 for article code, 100 for name, 50 for group and availability, 500 for description and 20
    ''' for warranty.
    ''' </summary>
    Private Sub btnImportCjenovnika_Click(sender As Object, e As EventArgs) Handles btnImportCjenovnika.Click

        Dim red As DataRow
        Dim opisArtikla = String.Empty
        ' Cleared first, so repeated clicks do not send rows twice.
        importDT.Clear()
        For i = 0 To postojeciCjenDobavDT.Rows.Count - 1

            red = importDT.NewRow

            red("CD_DOBAVLJAC") = postojeciCjenDobavDT.Rows(i)("Dobavljač")
            ' CStr throws on DBNull, so every text column copied this way needs a non-null value.
            red("CD_KATBR") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Kataloški")), 30)
            red("CD_FC") = postojeciCjenDobavDT.Rows(i)("FC")
            red("CD_ZT") = postojeciCjenDobavDT.Rows(i)("Zavisni")
            red("CD_NC") = postojeciCjenDobavDT.Rows(i)("Nab.Cijena")
            red("CD_MARZAPOS") = postojeciCjenDobavDT.Rows(i)("Marža")
            red("CD_CIJENABEZ") = postojeciCjenDobavDT.Rows(i)("VPC")
            red("CD_CIJENASA") = postojeciCjenDobavDT.Rows(i)("MPC")
            red("CD_TARIFA") = postojeciCjenDobavDT.Rows(i)("Tarifa")
            red("CD_DATUM") = postojeciCjenDobavDT.Rows(i)("Datum")
            red("CD_EAN13") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Barkod")), 30)
            red("CD_MASABRUTO") = postojeciCjenDobavDT.Rows(i)("BrutoMasa")
            red("CD_MASANETO") = postojeciCjenDobavDT.Rows(i)("NetoMasa")
            red("CD_ZAPREMINA") = postojeciCjenDobavDT.Rows(i)("Zapremina")
            red("CD_PAKOVANJE") = postojeciCjenDobavDT.Rows(i)("Pakovanje")
            red("CD_SIFRA") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("ŠifraBelnerio")), 13)
            red("CD_NAZIV") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("NazivArtikla")), 100)
            red("CD_MARKA") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Marka")), 30)
            red("CD_BREND") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Brend")), 30)
            red("CD_ORGBROJ") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Orig.Broj")), 30)
            red("CD_DOBAVGRUPA") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Dobav.Grupa")), 50)
            red("CD_NCNETO") = postojeciCjenDobavDT.Rows(i)("NetoNC")
            red("CD_POPUSTPOS") = postojeciCjenDobavDT.Rows(i)("Popust")
            red("CD_FIKSNANC") = postojeciCjenDobavDT.Rows(i)("Dogovorena")
            red("CD_OPISARTIKLA") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Opis")), 500)
            red("CD_DOSTUPNOST") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Dostupnost")), 50)
            red("CD_STARANC") = postojeciCjenDobavDT.Rows(i)("StaraNC")
            red("CD_PROMJENANC") = postojeciCjenDobavDT.Rows(i)("PromjenaNC")
            red("CD_GARANCIJA") = YXKrati(CStr(postojeciCjenDobavDT.Rows(i)("Garancija")), 20)

            importDT.Rows.Add(red)

        Next

        ' After this call all rows are unchanged rather than added when the table is handed over.
        importDT.AcceptChanges()

        ' Nothing is sent when the merged table has no rows, and the form then stays open.
        If importDT.Rows.Count > Datamodul.Nula Then

            Dim poruka As String = classCjenovnik.CD_Import(importDT, DobavljacSifra)

            ' A non-empty message from CD_Import is shown, and the form stays open for another
            ' attempt.
            If Not String.IsNullOrEmpty(poruka) Then
                WarningMessage(poruka)
            Else
                If Not String.IsNullOrEmpty(opisArtikla) Then
                    WarningMessage("Kataloški broj ne postoji u sljedećim redovima:" & opisArtikla)
                End If
                ' Only one callback runs: the supplier callback if it is set, otherwise _CallBack
                ' with 0. The form closes before either is invoked.
                If Not _CallbackSaDobavljacem Is Nothing Then
                    Me.Close()
                    _CallbackSaDobavljacem.Invoke(Me.DobavljacSifra)
                ElseIf Not _CallBack Is Nothing Then
                    Me.Close()
                    _CallBack.Invoke(0)
                Else
                    Me.Close()
                End If
            End If

        End If

    End Sub

#End Region '/ BTN

End Class
