' Supplies preset date ranges and keeps derived fields of the form in step with what the user
' types. DatumiPrijedlog_Vrati turns a preset index into a start/end pair computed from the
' current clock and returns one end of it. RacunajOSN2 recomputes the base amount whenever one of
' the three tax editors loses focus. The reminder date box is normalised or cleared when it loses
' focus.
Partial Public Class GKKUFKIFForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' MyIndex 0 to 7 picks the period and Koji picks the end (0 the start, any other value the
    ''' end). An index outside 0 to 7 matches no case, so the default Date value is returned. Dates
    ''' are built as "day/month/year" strings and converted implicitly, so they parse as intended
    ''' only under a day-first culture.
    ''' </summary>
    Friend Function DatumiPrijedlog_Vrati(ByVal MyIndex As Integer, ByVal Koji As Integer) As Date
        Dim MyPrviDatumPrijedlog As Date, MyDrugiDatumPrijedlog As Date
        Dim mjesec As Integer, godina As Integer
        godina = Year(Now)
        mjesec = Month(Now)
        Dim MyDatumPrijedlog As Date
        Select Case MyIndex
            Case 0
                'TEKUĆI MJESEC
                MyPrviDatumPrijedlog = FormatDateTime("1/" & mjesec & "/" & godina, DateFormat.ShortDate)
                Select Case mjesec
                    Case 1, 3, 5, 7, 8, 10, 12
                        MyDrugiDatumPrijedlog = FormatDateTime("31/" & mjesec & "/" & godina, DateFormat.ShortDate)
                    Case 2
                        ' A year counts as leap when it divides by 4; for example 2024 gives
                        ' 29/2/2024 as the month's last day.
                        If godina Mod 4 = 0 Then
                            MyDrugiDatumPrijedlog = FormatDateTime("29/" & mjesec & "/" & godina, DateFormat.ShortDate)
                        Else
                            MyDrugiDatumPrijedlog = FormatDateTime("28/" & mjesec & "/" & godina, DateFormat.ShortDate)
                        End If
                    Case 4, 6, 9, 11
                        MyDrugiDatumPrijedlog = FormatDateTime("30/" & mjesec & "/" & godina, DateFormat.ShortDate)
                    Case Else
                        MyDrugiDatumPrijedlog = FormatDateTime("31/" & mjesec & "/" & godina, DateFormat.ShortDate)
                End Select
            Case 1
                ' Runs from 1 January of the current year to today; the string is converted to
                ' Date on assignment and then passed through FormatDateTime again.
                MyPrviDatumPrijedlog = "01/01/" & Year(Now)
                MyPrviDatumPrijedlog = FormatDateTime(MyPrviDatumPrijedlog, DateFormat.ShortDate)
                MyDrugiDatumPrijedlog = FormatDateTime(Now, DateFormat.ShortDate)
            Case 2
                'PRETHODNI MJESEC
                If mjesec = 1 Then
                    mjesec = 12 : godina = godina - 1
                Else
                    mjesec = mjesec - 1
                End If
                MyPrviDatumPrijedlog = FormatDateTime("1/" & mjesec & "/" & godina, DateFormat.ShortDate)
                Select Case mjesec
                    Case 1, 3, 5, 7, 8, 10, 12
                        MyDrugiDatumPrijedlog = FormatDateTime("31/" & mjesec & "/" & godina, DateFormat.ShortDate)
                    Case 2
                        If godina Mod 4 = 0 Then
                            MyDrugiDatumPrijedlog = FormatDateTime("29/" & mjesec & "/" & godina, DateFormat.ShortDate)
                        Else
                            MyDrugiDatumPrijedlog = FormatDateTime("28/" & mjesec & "/" & godina, DateFormat.ShortDate)
                        End If
                    Case 4, 6, 9, 11
                        MyDrugiDatumPrijedlog = FormatDateTime("30/" & mjesec & "/" & godina, DateFormat.ShortDate)
                    Case Else
                        MyDrugiDatumPrijedlog = FormatDateTime("31/" & mjesec & "/" & godina, DateFormat.ShortDate)
                End Select
            Case 3
                'PRETHODNA GODINA
                MyPrviDatumPrijedlog = FormatDateTime("1/1/" & godina - 1, DateFormat.ShortDate)
                MyDrugiDatumPrijedlog = FormatDateTime("31/12/" & godina - 1, DateFormat.ShortDate)
            Case 4
                'KUMULATIVNO
                MyPrviDatumPrijedlog = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDrugiDatumPrijedlog = FormatDateTime(Now, DateFormat.ShortDate)
            Case 5
                MyPrviDatumPrijedlog = FormatDateTime("1/1/2009", DateFormat.ShortDate)
                MyDrugiDatumPrijedlog = FormatDateTime("31/12/" & godina - 1, DateFormat.ShortDate)
            Case 6 ' TEKUĆI KVARTAL
                ' The quarter follows the current month, e.g. month 8 gives 1/7 to 30/9 of this
                ' year.
                Select Case mjesec
                    Case 1, 2, 3
                        MyPrviDatumPrijedlog = FormatDateTime("1/1/" & godina, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("31/3/" & godina, DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyPrviDatumPrijedlog = FormatDateTime("1/4/" & godina, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("30/6/" & godina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyPrviDatumPrijedlog = FormatDateTime("1/7/" & godina, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("30/9/" & godina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyPrviDatumPrijedlog = FormatDateTime("1/10/" & godina, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("31/12/" & godina, DateFormat.ShortDate)
                End Select
            Case 7 ' PRETHODNI KVARTAL
                ' During the first quarter the previous quarter is October to December of the
                ' previous year; otherwise it is the quarter before the current one in the same
                ' year.
                Select Case mjesec
                    Case 1, 2, 3
                        MyPrviDatumPrijedlog = FormatDateTime("1/10/" & godina - 1, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("31/12/" & godina - 1, DateFormat.ShortDate)
                    Case 4, 5, 6
                        MyPrviDatumPrijedlog = FormatDateTime("1/1/" & godina, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("31/3/" & godina, DateFormat.ShortDate)
                    Case 7, 8, 9
                        MyPrviDatumPrijedlog = FormatDateTime("1/4/" & godina, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("30/6/" & godina, DateFormat.ShortDate)
                    Case 10, 11, 12
                        MyPrviDatumPrijedlog = FormatDateTime("1/7/" & godina, DateFormat.ShortDate)
                        MyDrugiDatumPrijedlog = FormatDateTime("30/9/" & godina, DateFormat.ShortDate)
                End Select
        End Select

        ' Only one of the two computed dates is returned, so callers need two calls to get a full
        ' range.
        If Koji = 0 Then MyDatumPrijedlog = MyPrviDatumPrijedlog Else MyDatumPrijedlog = MyDrugiDatumPrijedlog

        Return MyDatumPrijedlog

    End Function

    ''' <summary>
    ''' All three tax editors share this handler, so leaving any of them refreshes the base amount.
    ''' </summary>
    Private Sub cePDV_OVI_LostFocus(sender As Object, e As EventArgs) Handles cePDV2.LostFocus, cePDV1.LostFocus, cePDV3.LostFocus
        RacunajOSN2()
    End Sub
    ''' <summary>
    ''' The base is the total minus the tax amounts. For KIF only the first two are subtracted, e.g.
    ''' 117 - 17 - 0 = 100.00; otherwise cePDV3 is subtracted as well.
    ''' </summary>
    Private Sub RacunajOSN2()
        Dim mPDV2 As Decimal = 0

        ' A non-numeric total leaves txtOSN2 exactly as it was.
        If Not IsNumeric(txtIznos.Text) Then Exit Sub
        If MyPosiljalac = "KIF" Then
            mPDV2 = CDec(txtIznos.Text) - cePDV1.EditValue - cePDV2.EditValue
        Else
            mPDV2 = CDec(txtIznos.Text) - cePDV1.EditValue - cePDV2.EditValue - cePDV3.EditValue
        End If
        ' The result is shown rounded to two decimal places.
        txtOSN2.Text = FormatNumber(mPDV2, 2)
    End Sub

    ''' <summary>
    ''' An empty box stays empty. A recognisable date is rewritten in short date form, and any other
    ''' text is cleared, so the box ends up either empty or holding a date.
    ''' </summary>
    Private Sub txtOPOMENA2_LostFocus(sender As Object, e As EventArgs) Handles txtOPOMENA2.LostFocus
        If txtOPOMENA2.Text = "" Then Exit Sub
        If IsDate(txtOPOMENA2.Text) Then
            txtOPOMENA2.Text = FormatDateTime(txtOPOMENA2.Text, DateFormat.ShortDate)
        Else
            txtOPOMENA2.Text = ""
        End If
    End Sub

End Class
