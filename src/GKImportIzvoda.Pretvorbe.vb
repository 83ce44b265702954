' Helpers for this import form turn fixed-width bank statement text into Decimal amounts and Date
' values, and a few handlers drive the form. The amount parsers read the last two digits as the
' fractional part or round through the current culture. The date parsers cut day, month and year
' from fixed positions, then rebuild the text in the order of the current culture's short date
' pattern so that CDate reads it correctly. CitajDioLinije cuts 1-based fields from a line, and
' ValidLinija filters lines. Choosing a file with btnBrowse triggers the grid reload.
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.ServiceModel
Imports DevExpress.Spreadsheet
Imports System.Drawing
Imports System.Globalization

Partial Public Class GKImportIzvoda
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub ToDoDelegat()
    ''' <summary>
    ''' Callback type that takes one Int16 mode argument and returns nothing.
    ''' </summary>
    Public Delegate Sub SnimiPromjeneDelegat(ByVal iNacin As Int16)
#Region "Promet"
    ''' <summary>
    ''' Reads an amount with an implied two decimals and no separator. All minus signs are removed,
    ''' a comma goes before the last two digits, and the sign is put back. Example: "-12345" becomes
    ''' "12345", then "123,45", then 123.45, then -123.45. Fewer than two digits left after
    ''' stripping makes Substring throw.
    ''' </summary>
    Private Function PretvoriUBroj_SBER(ByVal Ulaz As String) As Decimal
        Dim sTemp As String = ""
        Dim sVraca As String = ""
        Dim dVraca As Decimal = 0

        sTemp = Ulaz.Replace("-", "")
        sVraca = sTemp.Substring(0, sTemp.Length - 2) + "," + sTemp.Substring(sTemp.Length - 2, 2)

        If Ulaz.Contains("-") Then
            sVraca = sVraca.Replace("-", "")
            ' The string is converted to Decimal with the inserted comma read as the decimal
            ' separator, whatever the current culture.
            dVraca = Decimal.Parse(sVraca, New NumberFormatInfo With {.NumberDecimalSeparator = ",", .NumberGroupSeparator = "."})
            ' The sign comes from any "-" anywhere in the original input, so a trailing minus such
            ' as "12345-" also gives -123.45.
            dVraca = dVraca * -1
        Else
            dVraca = Decimal.Parse(sVraca, New NumberFormatInfo With {.NumberDecimalSeparator = ",", .NumberGroupSeparator = "."})
        End If

        Return modPomocneFunkcije.FMDec(dVraca, 2)

    End Function
    ''' <summary>
    ''' Expects the first eight characters as DDMMYYYY. Shorter non-empty input throws on Substring.
    ''' </summary>
    Private Function PretvoriUDatum_SBER(ByVal Ulaz As String) As Date
        Dim dVraca As Date
        Dim sDan As String
        Dim sMjesec As String
        Dim sGodina As String
        Dim sDatumPattern As String
        Dim sDateSeparator As String
        Dim MyCultureInfo As System.Globalization.CultureInfo

        ' Null or empty input returns Date.MinValue rather than throwing, so callers can test for
        ' that value.
        If String.IsNullOrEmpty(Ulaz) Then
            dVraca = Date.MinValue
        Else
            sDan = Ulaz.Substring(0, 2)
            sMjesec = Ulaz.Substring(2, 2)
            sGodina = Ulaz.Substring(4, 4)

            ' The culture's pattern and separator are read because CDate parses with the current
            ' culture. The parts must be joined in that culture's order, or day and month would
            ' swap or fail.
            MyCultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.LCID)

            sDatumPattern = MyCultureInfo.DateTimeFormat.ShortDatePattern
            sDateSeparator = MyCultureInfo.DateTimeFormat.DateSeparator

            ' Any pattern starting with "d" counts as day-first, so the "dd" test adds nothing.
            ' The same holds for the "m" tests below. Patterns starting with neither letter fall
            ' through to year-first order.
            If sDatumPattern.ToLower.StartsWith("dd") Or sDatumPattern.ToLower.StartsWith("d") Then
                dVraca = CDate(sDan + sDateSeparator + sMjesec + sDateSeparator + sGodina)
            ElseIf sDatumPattern.ToLower.StartsWith("m") Or sDatumPattern.ToLower.StartsWith("mm") Or sDatumPattern.ToLower.StartsWith("mmm") Then

                dVraca = CDate(sMjesec + sDateSeparator + sDan + sDateSeparator + sGodina)
            Else
                dVraca = CDate(sGodina + sDateSeparator + sMjesec + sDateSeparator + sDan)
            End If
        End If

        Return dVraca

    End Function
    ''' <summary>
    ''' Same as PretvoriUDatum_SBER, but for a six-character DDMMYY layout. The year is always
    ''' prefixed with "20", so only years 2000–2099 can result.
    ''' </summary>
    Private Function PretvoriUDatum_SBER2(ByVal Ulaz As String) As Date
        Dim dVraca As Date
        Dim sDan As String
        Dim sMjesec As String
        Dim sGodina As String
        Dim sDatumPattern As String
        Dim sDateSeparator As String
        Dim MyCultureInfo As System.Globalization.CultureInfo

        If String.IsNullOrEmpty(Ulaz) Then
            dVraca = Date.MinValue
        Else
            sDan = Ulaz.Substring(0, 2)
            sMjesec = Ulaz.Substring(2, 2)
            sGodina = "20" & Ulaz.Substring(4, 2)

            MyCultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.LCID)

            sDatumPattern = MyCultureInfo.DateTimeFormat.ShortDatePattern
            sDateSeparator = MyCultureInfo.DateTimeFormat.DateSeparator

            If sDatumPattern.ToLower.StartsWith("dd") Or sDatumPattern.ToLower.StartsWith("d") Then
                dVraca = CDate(sDan + sDateSeparator + sMjesec + sDateSeparator + sGodina)
            ElseIf sDatumPattern.ToLower.StartsWith("m") Or sDatumPattern.ToLower.StartsWith("mm") Or sDatumPattern.ToLower.StartsWith("mmm") Then

                dVraca = CDate(sMjesec + sDateSeparator + sDan + sDateSeparator + sGodina)
            Else
                dVraca = CDate(sGodina + sDateSeparator + sMjesec + sDateSeparator + sDan)
            End If
        End If

        Return dVraca
    End Function
    ''' <summary>
    ''' Reads a field by 1-based position and trims it. For example, od = 5 and duzina = 3 takes
    ''' characters 5 to 7 through Substring(4, 3). A line shorter than od - 1 + duzina throws.
    ''' </summary>
    Private Function CitajDioLinije(ByVal Linija As String, ByVal od As Int16, ByVal duzina As Int16) As String
        Return Linija.Substring(od - 1, duzina).Trim
    End Function
    ''' <summary>
    ''' Converts a dotted decimal under the current culture. When the culture's currency decimal
    ''' separator is ",", every "." becomes ",", so "1234.56" turns into "1234,56". FormatNumber
    ''' then rounds to two places, and CDec reads the formatted text back in the same culture.
    ''' </summary>
    Private Function PretvoriUBroj(ByVal Ulaz As String) As Decimal
        Dim Culture As CultureInfo = New CultureInfo(CultureInfo.CurrentCulture.LCID)
        Dim sDecsimalniZarez As String = Culture.NumberFormat.CurrencyDecimalSeparator
        Dim sDan As String

        If sDecsimalniZarez = "," Then
            Ulaz = Ulaz.Replace(".", ",")
        End If
        sDan = CStr(FormatNumber(Ulaz.Trim, 2))

        Return CDec(sDan)
    End Function
    ''' <summary>
    ''' Layout YYYYMMDD: the year is at positions 0–3, the month at 4–5 and the day at 6–7. The
    ''' parts are then reordered for the culture, as in the other date parsers.
    ''' </summary>
    Private Function PretvoriUDatum(ByVal Ulaz As String) As Date
        Dim dVraca As Date
        Dim sDan As String
        Dim sMjesec As String
        Dim sGodina As String
        Dim sDatumPattern As String
        Dim sDateSeparator As String
        Dim MyCultureInfo As System.Globalization.CultureInfo

        If String.IsNullOrEmpty(Ulaz) Then
            dVraca = Date.MinValue
        Else
            sGodina = Ulaz.Substring(0, 4)
            sMjesec = Ulaz.Substring(4, 2)
            sDan = Ulaz.Substring(6, 2)

            MyCultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.LCID)

            sDatumPattern = MyCultureInfo.DateTimeFormat.ShortDatePattern
            sDateSeparator = MyCultureInfo.DateTimeFormat.DateSeparator

            If sDatumPattern.ToLower.StartsWith("dd") Or sDatumPattern.ToLower.StartsWith("d") Then
                dVraca = CDate(sDan + sDateSeparator + sMjesec + sDateSeparator + sGodina)
            ElseIf sDatumPattern.ToLower.StartsWith("m") Or sDatumPattern.ToLower.StartsWith("mm") Or sDatumPattern.ToLower.StartsWith("mmm") Then
                dVraca = CDate(sMjesec + sDateSeparator + sDan + sDateSeparator + sGodina)
            Else
                dVraca = CDate(sGodina + sDateSeparator + sMjesec + sDateSeparator + sDan)
            End If
        End If
        Return dVraca
    End Function
    ''' <summary>
    ''' Layout DDMMYYYY, the same positions as PretvoriUDatum_SBER.
    ''' </summary>
    Private Function PretvoriUDatum2(ByVal Ulaz As String) As Date
        Dim dVraca As Date
        Dim sDan As String
        Dim sMjesec As String
        Dim sGodina As String
        Dim sDatumPattern As String
        Dim sDateSeparator As String
        Dim MyCultureInfo As System.Globalization.CultureInfo

        If String.IsNullOrEmpty(Ulaz) Then
            dVraca = Date.MinValue
        Else
            sGodina = Ulaz.Substring(4, 4)
            sMjesec = Ulaz.Substring(2, 2)
            sDan = Ulaz.Substring(0, 2)

            MyCultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.LCID)

            sDatumPattern = MyCultureInfo.DateTimeFormat.ShortDatePattern
            sDateSeparator = MyCultureInfo.DateTimeFormat.DateSeparator

            If sDatumPattern.ToLower.StartsWith("dd") Or sDatumPattern.ToLower.StartsWith("d") Then
                dVraca = CDate(sDan + sDateSeparator + sMjesec + sDateSeparator + sGodina)
            ElseIf sDatumPattern.ToLower.StartsWith("m") Or sDatumPattern.ToLower.StartsWith("mm") Or sDatumPattern.ToLower.StartsWith("mmm") Then
                dVraca = CDate(sMjesec + sDateSeparator + sDan + sDateSeparator + sGodina)
            Else
                dVraca = CDate(sGodina + sDateSeparator + sMjesec + sDateSeparator + sDan)
            End If
        End If
        Return dVraca
    End Function
    ''' <summary>
    ''' Amount with an implied two decimals. Null becomes "", and any input of two characters or
    ''' fewer returns 0, so "45" gives 0, not 0.45.
    ''' </summary>
    Private Function PretvoriUBroj3(ByVal Ulaz As String) As Decimal
        Ulaz = NullToPrazno(Ulaz)
        Dim sCijeliDio As String
        Dim iDuzina As Int32

        iDuzina = Ulaz.Length
        If iDuzina > 2 Then
            Dim dDecimale As Decimal = 0

            ' The last two digits become the fraction. For example, "12345" gives 45 / 100 = 0.45
            ' and an integer part of "123", so the result is 123.45.
            dDecimale = CInt(Ulaz.Substring(iDuzina - 2, 2)) / 100
            sCijeliDio = Ulaz.Substring(0, iDuzina - 2)

            ' Negatives are negated as a whole. Otherwise the positive fraction would be added to
            ' a negative integer part: "-12345" would give -123 + 0.45 = -122.55 instead of
            ' -123.45. The "0" prefix lets a lone "-" parse, so "-45" gives -0.45.
            If sCijeliDio.StartsWith("-") Then
                Return -(CDec("0" & sCijeliDio.Substring(1)) + dDecimale)
            End If
            Return CDec(sCijeliDio) + dDecimale
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Layout DDMMYY with an assumed 20xx year, the same as PretvoriUDatum_SBER2.
    ''' </summary>
    Private Function PretvoriUDatum3(ByVal Ulaz As String) As Date
        Dim dVraca As Date
        Dim sDan As String
        Dim sMjesec As String
        Dim sGodina As String
        Dim sDatumPattern As String
        Dim sDateSeparator As String
        Dim MyCultureInfo As System.Globalization.CultureInfo

        If String.IsNullOrEmpty(Ulaz) Then
            dVraca = Date.MinValue
        Else
            sDan = Ulaz.Substring(0, 2)
            sMjesec = Ulaz.Substring(2, 2)
            sGodina = "20" & Ulaz.Substring(4, 2)

            MyCultureInfo = New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentCulture.LCID)

            sDatumPattern = MyCultureInfo.DateTimeFormat.ShortDatePattern
            sDateSeparator = MyCultureInfo.DateTimeFormat.DateSeparator

            If sDatumPattern.ToLower.StartsWith("dd") Or sDatumPattern.ToLower.StartsWith("d") Then
                dVraca = CDate(sDan + sDateSeparator + sMjesec + sDateSeparator + sGodina)
            ElseIf sDatumPattern.ToLower.StartsWith("m") Or sDatumPattern.ToLower.StartsWith("mm") Or sDatumPattern.ToLower.StartsWith("mmm") Then
                dVraca = CDate(sMjesec + sDateSeparator + sDan + sDateSeparator + sGodina)
            Else
                dVraca = CDate(sGodina + sDateSeparator + sMjesec + sDateSeparator + sDan)
            End If
        End If
        Return dVraca
    End Function
    ''' <summary>
    ''' Text containing "PROVIZIJA" in any case collapses to exactly "PROVIZIJA". Other text comes
    ''' back uppercased, and null comes back as "".
    ''' </summary>
    Private Function SparKasse_Ispravka_Provizija(ByVal Ulaz As String) As String
        Dim sVal As String = NullToPrazno(Ulaz).ToUpper

        If sVal.Contains("PROVIZIJA") Then
            sVal = "PROVIZIJA"
        End If
        Return sVal
    End Function
    ''' <summary>
    ''' Same matching as SparKasse_Ispravka_Provizija, but text that does not match keeps its
    ''' original case.
    ''' </summary>
    Private Function SparKasse_Ispravka_Provizija_BezUpper(ByVal Ulaz As String) As String
        Dim sVal As String = NullToPrazno(Ulaz)

        If sVal.ToUpper.Contains("PROVIZIJA") Then
            sVal = "PROVIZIJA"
        End If
        Return sVal
    End Function
    Private Function ValidLinija(ByVal sLinija As String) As Boolean
        Dim bVraca As Boolean = False
        sLinija = modPomocneFunkcije.NullToPrazno(sLinija)

        If sLinija <> "" Then
            ''mora imati duzinu 2 i prazno i broj
            If sLinija.Length >= 2 Then
                ' For example, " 1…" passes, while "A1", "  1" (two leading spaces) and a lone " "
                ' are rejected.
                If sLinija.StartsWith(" ") AndAlso IsNumeric(sLinija.Substring(1, 1)) Then
                    bVraca = True
                End If
            End If
        End If

        Return bVraca

    End Function
    ''' <summary>
    ''' The partner-overwrite checkbox is hidden for the first option of rgPromet and shown for
    ''' every other option.
    ''' </summary>
    Private Sub rgPromet_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rgPromet.EditValueChanged
        If rgPromet.SelectedIndex = 0 Then
            cePrepisiPartnera.Visible = False
        Else
            cePrepisiPartnera.Visible = True
        End If
    End Sub
#End Region

    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ' Cancelling the dialog exits before the path is set or the grid is rebuilt, so the
        ' previous file and grid stay as they were. Using disposes the dialog on both paths.
        Using OFD As New OpenFileDialog
            OFD.Multiselect = False
            If OFD.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            txtDatoteka.Text = OFD.FileName
        End Using
        ' The statement is read from the chosen file as the selected bank's format.
        PrikaziGridNakonOdabiraFajla()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        ' Closing the form ends the import without further prompts from this handler.
        Me.Close()
    End Sub
End Class
