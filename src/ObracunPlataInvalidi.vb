''' <summary>
''' A form that works out an amount in one of two ways and hands the chosen result back to its
''' caller. The first way divides the headcount for the period by an "every N" figure, subtracts the
''' matching rows already counted, and multiplies the shortfall by an average and a percentage rate.
''' The second way applies a percentage to the gross figure passed in through myBruto. The callback,
''' year, month and headcount fields must be set before the form loads. Racunaj and Racunaj2 run on
''' load and again whenever a field is validated, and the radio group decides which result
''' btnPrenesi sends.
''' </summary>
Public Class ObracunPlataInvalidi
    ''' <summary>
    ''' Receives the selected amount when btnPrenesi is clicked. If it is Nothing, the button only
    ''' closes the form.
    ''' </summary>
    Friend myCallBack As SetDecimalDelegat = Nothing
    ''' <summary>
    ''' The year and month are combined as year*100+month, so 2023 and 5 give 202305. Both counting
    ''' functions compare against this value.
    ''' </summary>
    Friend myGodina As Integer = 0
    Friend myMjesec As Integer = 0
    Friend myBruto As Decimal = 0
    ''' <summary>
    ''' When positive, this value is used as the headcount and the partner cache is not scanned.
    ''' </summary>
    Friend myBrojZaposlenih As Integer = 0
    ''' <summary>
    ''' The fields are filled before Racunaj and Racunaj2 run, so both results are already shown
    ''' before the user edits anything.
    ''' </summary>
    Private Sub ObracunPlataInvalidi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Resursi()
        ceProjecna.EditValue = FMDec(1300, 2)
        ceBrojZaposlenih.EditValue = FMDec(GetBrojZaposlenih, 2)
        ceSvakih.EditValue = FMDec(16, 2)
        ceBrojInvalidaPotrebih.EditValue = FMDec(0, 2)
        ceBrojInvalidaUFirmi.EditValue = FMDec(GetBrojInvalidaUFirmi, 2)
        ceBrojInvalidaZaObracun.EditValue = FMDec(0, 2)
        ceStopa.EditValue = FMDec(25, 2)
        ceIznosNakdnade.EditValue = FMDec(0, 2)
        ce2BrutoIznos.EditValue = FMDec(myBruto, 2)
        ce2Stopa.EditValue = FMDec(0.5D, 2)
        Racunaj()
        Racunaj2()
        ceProjecna.Focus() : ceProjecna.SelectAll()
    End Sub
    Private Sub Resursi()
        btnIzlaz.Text = LR(56, -1) 'Izlaz
        btnPrenesi.Text = LR(2224, -1)
    End Sub
    ''' <summary>
    ''' Counts rows with P_TIP '256' whose start-to-end month range contains the period. A missing
    ''' start date falls back to a fixed early date and a missing end date to a fixed late date, so
    ''' a row with neither date is always counted.
    ''' </summary>
    Private Function GetBrojZaposlenih() As Decimal
        GetBrojZaposlenih = 0
        If myBrojZaposlenih > 0 Then
            GetBrojZaposlenih = myBrojZaposlenih
            Exit Function
        End If
        Dim i As Integer
        Dim DatumOd As Date
        Dim DatumDo As Date
        Dim pMokyGodMjDat = myGodina * 100 + myMjesec
        Dim zMokyGodMjDatOd As Integer = 0
        Dim zMokyGodMjDatDo As Integer = 0
        Try
            Dim dv As New DataView(classPartneri.cachePartneri)
            dv.RowFilter = "P_TIP='256'"
            ' For an empty view this is -1, so the loop is skipped and the count stays 0.
            Dim rowc As Integer = dv.Count - 1
            For i = 0 To rowc
                If NullToPrazno(dv(i).Item("P_DOSAO")) <> "" Then DatumOd = CDate(dv(i).Item("P_DOSAO")) Else DatumOd = CDate("2000-01-01")
                If NullToPrazno(dv(i).Item("P_OTISAO")) <> "" Then DatumDo = CDate(dv(i).Item("P_OTISAO")) Else DatumDo = CDate("2099-12-31")
                zMokyGodMjDatOd = Year(DatumOd) * 100 + Month(DatumOd)
                zMokyGodMjDatDo = Year(DatumDo) * 100 + Month(DatumDo)
                If pMokyGodMjDat >= zMokyGodMjDatOd And pMokyGodMjDat <= zMokyGodMjDatDo Then
                    GetBrojZaposlenih += 1
                End If
            Next
            dv.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Uses the same month-range test as GetBrojZaposlenih, but only on rows that also have P_RANG
    ''' 'I'.
    ''' </summary>
    Private Function GetBrojInvalidaUFirmi() As Decimal
        GetBrojInvalidaUFirmi = 0
        Dim i As Integer
        Dim DatumOd As Date
        Dim DatumDo As Date
        Dim pMokyGodMjDat = myGodina * 100 + myMjesec
        Dim zMokyGodMjDatOd As Integer = 0
        Dim zMokyGodMjDatDo As Integer = 0
        Try
            Dim dv As New DataView(classPartneri.cachePartneri)
            dv.RowFilter = "P_TIP='256'AND P_RANG='I' "
            Dim rowc As Integer = dv.Count - 1
            For i = 0 To rowc
                If NullToPrazno(dv(i).Item("P_DOSAO")) <> "" Then DatumOd = CDate(dv(i).Item("P_DOSAO")) Else DatumOd = CDate("2000-01-01")
                If NullToPrazno(dv(i).Item("P_OTISAO")) <> "" Then DatumDo = CDate(dv(i).Item("P_OTISAO")) Else DatumDo = CDate("2099-12-31")
                zMokyGodMjDatOd = Year(DatumOd) * 100 + Month(DatumOd)
                zMokyGodMjDatDo = Year(DatumDo) * 100 + Month(DatumDo)
                If pMokyGodMjDat >= zMokyGodMjDatOd And pMokyGodMjDat <= zMokyGodMjDatDo Then
                    GetBrojInvalidaUFirmi += 1
                End If
            Next
            dv.Dispose()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Worked example: 50 employees divided by 16 gives 3.125, which truncates to 3. Subtracting 1
    ''' already counted leaves 2. Then 1300 * 2 * 25 / 100 = 650.
    ''' </summary>
    Private Sub Racunaj()
        If ceSvakih.EditValue Is Nothing OrElse IsDBNull(ceSvakih.EditValue) OrElse ceSvakih.EditValue = 0 Then
            ceBrojInvalidaPotrebih.EditValue = 0
        Else
            ceBrojInvalidaPotrebih.EditValue = ceBrojZaposlenih.EditValue / ceSvakih.EditValue
        End If
        If ceBrojInvalidaPotrebih.EditValue < 0 Then ceBrojInvalidaPotrebih.EditValue = 0
        ceBrojInvalidaZaObracun.EditValue = Math.Truncate(ceBrojInvalidaPotrebih.EditValue) - ceBrojInvalidaUFirmi.EditValue
        ' A shortfall below 1, including the case where more are already counted than required,
        ' sets the amount to 0.
        If ceBrojInvalidaZaObracun.EditValue < 1 Then ceBrojInvalidaZaObracun.EditValue = 0
        ceIznosNakdnade.EditValue = FMDec(ceProjecna.EditValue * ceBrojInvalidaZaObracun.EditValue * ceStopa.EditValue / 100, 2)
        If ceIznosNakdnade.EditValue < 0D Then ceIznosNakdnade.EditValue = FMDec(0, 2)
    End Sub
    ''' <summary>
    ''' Example: 10000 at a rate of 0.5 gives 10000 * 0.5 / 100 = 50.
    ''' </summary>
    Private Sub Racunaj2()
        ce2IznosNakdnade.EditValue = FMDec(ce2BrutoIznos.EditValue * ce2Stopa.EditValue / 100, 2)
    End Sub
    ''' <summary>
    ''' The computed fields are also in this list, so any manual edit to them is overwritten when
    ''' they are recalculated.
    ''' </summary>
    Private Sub ceOVI_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceProjecna.Validating, ceBrojZaposlenih.Validating, ceStopa.Validating, ceSvakih.Validating, ceBrojInvalidaUFirmi.Validating, _
        ceBrojInvalidaPotrebih.Validating, ceBrojInvalidaZaObracun.Validating, ceIznosNakdnade.Validating
        Racunaj()
    End Sub
    Private Sub ceOVI2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ce2BrutoIznos.Validating, ce2Stopa.Validating, ce2IznosNakdnade.Validating
        Racunaj2()
    End Sub
    ''' <summary>
    ''' A value of 0 enables the first group and 1 enables the second. Any other value leaves both
    ''' groups as they were.
    ''' </summary>
    Private Sub RG_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RG.SelectedIndexChanged
        Dim vr = RG.EditValue
        If vr = 0 Then
            GPProsjecna.Enabled = True
            GPBruto.Enabled = False
            ceProjecna.Focus() : ceProjecna.SelectAll()
        ElseIf vr = 1 Then
            GPProsjecna.Enabled = False
            GPBruto.Enabled = True
            ce2BrutoIznos.Focus() : ce2BrutoIznos.SelectAll()
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any RG value other than 0 sends the second group's amount.
    ''' </summary>
    Private Sub btnPrenesi_Click(sender As System.Object, e As System.EventArgs) Handles btnPrenesi.Click
        If Not myCallBack Is Nothing Then
            If RG.EditValue = 0 Then
                myCallBack.Invoke(ceIznosNakdnade.EditValue)
            Else
                myCallBack.Invoke(ce2IznosNakdnade.EditValue)
            End If
        End If
        Me.Close()
    End Sub
End Class
