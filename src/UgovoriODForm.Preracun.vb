' Recalculates a contract's amounts on the form in both directions: from gross to net when the
' gross or percentage editors lose focus or the kind changes, and from net back to gross when the
' net editor loses focus. rgEntiteti picks the branch: value 0 goes through Preracun, anything
' else through PreracunRS. Each routine reads every input from the editors at call time and writes
' every result back to them. So the percentage editors must be filled before a recalculation runs.
' The isLoading flag stops the selection handlers from recalculating or reloading while the form
' is being filled.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.Windows.Forms

Partial Public Class UgovoriODForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the default percentages for the chosen kind, then recalculates from the current gross.
    ''' The percentages must be written first because the recalculation reads them back from the
    ''' editors.
    ''' </summary>
    Private Sub rgVrsta_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rgVrsta.SelectedIndexChanged
        If isLoading = False Then

            ' For entity 0, only the relief percent depends on the kind (20, 30 or 0). The other
            ' percentages keep whatever the editors already hold.
            If rgEntiteti.EditValue = 0 Then
                Select Case rgVrsta.EditValue
                    Case 0
                        ceOlaksicaPosto.EditValue = FMDec(20, 2)
                    Case 1
                        ceOlaksicaPosto.EditValue = FMDec(30, 2)
                    Case 2
                        ceOlaksicaPosto.EditValue = FMDec(0, 2)
                End Select

                Preracun(ceBruto)
            Else
                Select Case rgVrsta.EditValue
                    Case 0
                        cePIOPosto.EditValue = FMDec(0, 2)
                        ceZDRPosto.EditValue = FMDec(0, 2)
                        cePorezPosto.EditValue = FMDec(10, 2)
                    Case 1
                        cePIOPosto.EditValue = FMDec(18, 2)
                        ceZDRPosto.EditValue = FMDec(12.5D, 2)
                        cePorezPosto.EditValue = FMDec(10, 2)
                        ' For kind 1 the tax percent goes from 10 to 13 when the year of deDatum
                        ' is at or past the threshold year.
                        If Year(CDate(deDatum.EditValue)) >= 2022 Then
                            cePorezPosto.EditValue = FMDec(13, 2)
                        End If
                    Case 2
                        cePIOPosto.EditValue = FMDec(18, 2)
                        ceZDRPosto.EditValue = FMDec(12.5D, 2)
                        cePorezPosto.EditValue = FMDec(10, 2)
                End Select
                ' Relief is always zeroed on this branch, so in PreracunRS osnovica equals bruto.
                ceOlaksicaPosto.EditValue = FMDec(0, 2)
                PreracunRS(ceBruto)
            End If


        End If
    End Sub

    Private Sub cboGodinaOd_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboGodinaOd.SelectedIndexChanged
        If isLoading = False Then
            ' Maps the list index to a year by adding 2010, matching the offset used in
            ' PopulateCboGodine.
            PopulateGrid(cboGodinaOd.SelectedIndex + 2010)
        End If
    End Sub

    Private Sub PopulateCboGodine()
        Dim vGodinaZaDodjelu As Integer

        vGodinaZaDodjelu = gUserGodina

        cboGodinaOd.Properties.Items.Clear()

        ' The items are expected to run year by year from 2010, so that index plus 2010 gives the
        ' year.
        For Each godina In nizGodina
            cboGodinaOd.Properties.Items.Add(godina)
        Next godina

        ' For example, gUserGodina 2023 gives index 13. Changing the index raises
        ' SelectedIndexChanged, which loads the grid unless isLoading is set.
        cboGodinaOd.SelectedIndex = vGodinaZaDodjelu - 2010
    End Sub

    ''' <summary>
    ''' Gross-to-net for entity 0. Each intermediate is rounded to two decimals before the next step
    ''' uses it, so the results match the cent amounts shown. Example: bruto 1000 with relief 20%,
    ''' ZDR 10%, tax 10% and PIO 20% gives relief 200, osnovica 800, ZDR 80, tax base 720, tax 72,
    ''' PIO 160 and neto 848.
    ''' </summary>
    Private Sub Preracun(obj As DevExpress.XtraEditors.CalcEdit)
        Dim vBruto = CDec(ceBruto.EditValue)
        Dim vNeto = CDec(ceNeto.EditValue)
        Dim vOlaksicaPosto = CDec(ceOlaksicaPosto.EditValue)
        Dim vZDRPosto = CDec(ceZDRPosto.EditValue)
        Dim vPIOPosto = CDec(cePIOPosto.EditValue)
        Dim vPorezPosto = CDec(cePorezPosto.EditValue)
        Dim vVodaPosto = CDec(ceVodaPosto.EditValue)
        Dim vNepogodePosto = CDec(ceNepogodePosto.EditValue)

        Dim vOlaksica As Decimal = 0
        Dim vZDR As Decimal = 0
        Dim vPIO As Decimal = 0
        Dim vPorez As Decimal = 0
        Dim vOsnovica As Decimal = 0
        Dim vOsnovicaPorez As Decimal = 0

        ' FormatNumber returns a rounded string, which is converted back to Decimal on assignment.
        vOlaksica = (vBruto * vOlaksicaPosto) / 100
        vOlaksica = FormatNumber(vOlaksica, 2)
        vOsnovica = vBruto - vOlaksica
        vOsnovica = FormatNumber(vOsnovica, 2)

        vZDR = (vOsnovica * vZDRPosto) / 100
        vZDR = FormatNumber(vZDR, 2)
        vOsnovicaPorez = vOsnovica - vZDR
        vOsnovicaPorez = FormatNumber(vOsnovicaPorez, 2)

        vPorez = (vOsnovicaPorez * vPorezPosto) / 100
        vPorez = FormatNumber(vPorez, 2)

        ' PIO is taken from osnovica but is not deducted from neto. It only raises BrutoII.
        vPIO = (vOsnovica * vPIOPosto) / 100
        vPIO = FormatNumber(vPIO, 2)

        ' Neto subtracts only ZDR and tax from the full bruto, so the relief lowers the bases but
        ' is not itself taken off the pay.
        vNeto = vBruto - vZDR - vPorez
        vNeto = FormatNumber(vNeto, 2)

        ' Voda and Nepogode are percentages of the computed neto and are added on top of bruto. In
        ' the example above, voda at 0.5% of 848 is 4.24, so BrutoII = 1000 + 160 + 4.24 +
        ' nepogode.
        ceVoda.EditValue = ((vNeto * vVodaPosto) / 100)
        ceVoda.EditValue = FMDec(ceVoda.EditValue, 2)
        ceNepogode.EditValue = ((vNeto * vNepogodePosto) / 100)
        ceNepogode.EditValue = FMDec(ceNepogode.EditValue, 2)
        ceBrutoII.EditValue = ceBruto.EditValue + vPIO + ceVoda.EditValue + ceNepogode.EditValue

        ' Writes the inputs back as well, so they show the same two-decimal format as the results.
        ceBruto.EditValue = FMDec(vBruto, 2)
        ceNeto.EditValue = FMDec(vNeto, 2)
        ceOlaksicaPosto.EditValue = FMDec(vOlaksicaPosto, 2)
        ceOlaksica.EditValue = FMDec(vOlaksica, 2)
        ceOsnovica.EditValue = FMDec(vOsnovica, 2)
        ceZDRPosto.EditValue = FMDec(vZDRPosto, 2)
        ceZDR.EditValue = FMDec(vZDR, 2)
        cePIOPosto.EditValue = FMDec(vPIOPosto, 2)
        cePIO.EditValue = FMDec(vPIO, 2)
        ceOsnovicaPoreza.EditValue = FMDec(vOsnovicaPorez, 2)
        cePorezPosto.EditValue = FMDec(vPorezPosto, 2)
        cePorez.EditValue = FMDec(vPorez, 2)

    End Sub

    ''' <summary>
    ''' Gross-to-net for any other entity. Unlike Preracun, PIO comes from the whole bruto and is
    ''' deducted from neto, and Voda and Nepogode are set to zero. Example for kind 2: bruto 1000,
    ''' PIO 18% = 180, ZDR 12.5% = 125, tax base 695, tax 10% = 69.50, neto 625.50.
    ''' </summary>
    Private Sub PreracunRS(obj As DevExpress.XtraEditors.CalcEdit)

        Dim vBruto = CDec(ceBruto.EditValue)
        Dim vNeto = CDec(ceNeto.EditValue)
        Dim vOlaksicaPosto = CDec(ceOlaksicaPosto.EditValue)
        Dim vZDRPosto = CDec(ceZDRPosto.EditValue)
        Dim vPIOPosto = CDec(cePIOPosto.EditValue)
        Dim vPorezPosto = CDec(cePorezPosto.EditValue)

        Dim vOlaksica As Decimal = 0
        Dim vZDR As Decimal = 0
        Dim vPIO As Decimal = 0
        Dim vPorez As Decimal = 0
        Dim vOsnovica As Decimal = 0
        Dim vOsnovicaPorez As Decimal = 0



        vOlaksica = (vBruto * vOlaksicaPosto) / 100
        vOlaksica = FormatNumber(vOlaksica, 2)
        vOsnovica = vBruto - vOlaksica
        vOsnovica = FormatNumber(vOsnovica, 2)

        vPIO = (vBruto * vPIOPosto) / 100
        vPIO = FormatNumber(vPIO, 2)

        vZDR = (vOsnovica * vZDRPosto) / 100
        vZDR = FormatNumber(vZDR, 2)

        If rgVrsta.EditValue = 1 Then
            ceVoda.EditValue = FMDec(0, 2)
            ceNepogode.EditValue = FMDec(0, 2)
        Else
            ceVoda.EditValue = FMDec(0, 2)
            ceNepogode.EditValue = FMDec(0, 2)
        End If

        ' Kind 1 taxes the whole osnovica, while other kinds first deduct ZDR and PIO. With the
        ' figures above at 13% tax, kind 1 gives tax 130 and neto 565.
        If rgVrsta.EditValue = 1 Then
            vOsnovicaPorez = vOsnovica
        Else
            vOsnovicaPorez = vOsnovica - vZDR - vPIO
        End If

        vOsnovicaPorez = FormatNumber(vOsnovicaPorez, 2)

        vPorez = (vOsnovicaPorez * vPorezPosto) / 100
        vPorez = FormatNumber(vPorez, 2)

        vNeto = vBruto - vZDR - vPIO - vPorez
        vNeto = FormatNumber(vNeto, 2)

        ' BrutoII equals bruto here because nothing is added on top.
        ceBrutoII.EditValue = ceBruto.EditValue

        ceBruto.EditValue = FMDec(vBruto, 2)
        ceNeto.EditValue = FMDec(vNeto, 2)
        ceOlaksicaPosto.EditValue = FMDec(vOlaksicaPosto, 2)
        ceOlaksica.EditValue = FMDec(vOlaksica, 2)
        ceOsnovica.EditValue = FMDec(vOsnovica, 2)
        ceZDRPosto.EditValue = FMDec(vZDRPosto, 2)
        ceZDR.EditValue = FMDec(vZDR, 2)
        cePIOPosto.EditValue = FMDec(vPIOPosto, 2)
        cePIO.EditValue = FMDec(vPIO, 2)
        ceOsnovicaPoreza.EditValue = FMDec(vOsnovicaPorez, 2)
        cePorezPosto.EditValue = FMDec(vPorezPosto, 2)
        cePorez.EditValue = FMDec(vPorez, 2)

    End Sub

    ''' <summary>
    ''' ceNeto is not in this list. Leaving it recalculates in the other direction through
    ''' ceNeto_LostFocus.
    ''' </summary>
    Private Sub cePOLJA_LostFocus(sender As Object, e As EventArgs) Handles ceBruto.LostFocus, cePIOPosto.LostFocus, ceOlaksicaPosto.LostFocus, ceZDRPosto.LostFocus, cePorezPosto.LostFocus

        If rgEntiteti.EditValue = 0 Then
            Preracun(sender)
        Else
            PreracunRS(sender)
        End If

    End Sub

    Private Sub ceNeto_LostFocus(sender As Object, e As EventArgs) Handles ceNeto.LostFocus

        ' Recalculates only when the net differs from decStariNeto, so leaving the editor
        ' unchanged does not overwrite the gross.
        If ceNeto.EditValue <> decStariNeto Then
            PreracunNetoBruto()
        End If


    End Sub

    ''' <summary>
    ''' Net-to-gross. For entity 0 it inverts the Preracun formula; otherwise it applies a fixed
    ''' multiplier chosen by rgVrsta. Both branches then rebuild the detail amounts from the rounded
    ''' gross. ceNeto keeps the value that was typed, so the derived amounts can differ by a cent
    ''' from an exact split.
    ''' </summary>
    Private Sub PreracunNetoBruto()
        Dim vBruto = CDec(ceBruto.EditValue)
        Dim vNeto = CDec(ceNeto.EditValue)
        Dim vOlaksicaPosto = CDec(ceOlaksicaPosto.EditValue)
        Dim vZDRPosto = CDec(ceZDRPosto.EditValue)
        Dim vPIOPosto = CDec(cePIOPosto.EditValue)
        Dim vPorezPosto = CDec(cePorezPosto.EditValue)

        If rgEntiteti.EditValue = 0 Then 'RH
            vNeto = ceNeto.EditValue

            vOlaksicaPosto = CDec(ceOlaksicaPosto.EditValue) / 100
            vZDRPosto = CDec(ceZDRPosto.EditValue) / 100
            vPorezPosto = CDec(cePorezPosto.EditValue) / 100

            ' Neto = B(1 - (1-o)z - (1-o)(1-z)p), and the denominator is that same factor written
            ' with -o and +o. With o=0.2, z=0.1, p=0.1 the factor is 0.848, so neto 848 gives
            ' bruto 1000.
            vBruto = vNeto / ((1 - vOlaksicaPosto - ((1 - vOlaksicaPosto) * vZDRPosto) - ((1 - vOlaksicaPosto) * (1 - vZDRPosto) * vPorezPosto)) + vOlaksicaPosto)

            ceBruto.EditValue = FormatNumber(vBruto, 2)
            ceOlaksica.EditValue = FormatNumber((CDec(ceBruto.EditValue) * CDec(ceOlaksicaPosto.EditValue)) / 100, 2)
            ceOsnovica.EditValue = FormatNumber(CDec(ceBruto.EditValue) - CDec(ceOlaksica.EditValue), 2)
            ceZDR.EditValue = FormatNumber((CDec(ceOsnovica.EditValue) * CDec(ceZDRPosto.EditValue)) / 100, 2)
            ceOsnovicaPoreza.EditValue = FormatNumber(CDec(ceOsnovica.EditValue) - CDec(ceZDR.EditValue), 2)
            cePorez.EditValue = FormatNumber((CDec(ceOsnovicaPoreza.EditValue) * CDec(cePorezPosto.EditValue)) / 100, 2)
            ' PIO, Nepogode and Voda are computed as in Preracun: PIO from osnovica, the other two
            ' from neto. BrutoII is built from their rounded values.
            cePIO.EditValue = FormatNumber((CDec(ceOsnovica.EditValue) * CDec(cePIOPosto.EditValue)) / 100, 2)
            ceNepogode.EditValue = FormatNumber((CDec(ceNeto.EditValue) * CDec(ceNepogodePosto.EditValue)) / 100, 2)
            ceVoda.EditValue = FormatNumber((CDec(ceNeto.EditValue) * CDec(ceVodaPosto.EditValue) / 100), 2)
            ceBrutoII.EditValue = FormatNumber(CDec(ceBruto.EditValue) + CDec(cePIO.EditValue) + CDec(ceNepogode.EditValue) + CDec(ceVoda.EditValue), 2)
        Else 'RS
            vNeto = ceNeto.EditValue

            vOlaksicaPosto = CDec(ceOlaksicaPosto.EditValue) / 100
            vPIOPosto = CDec(cePIOPosto.EditValue) / 100
            vZDRPosto = CDec(ceZDRPosto.EditValue) / 100
            vPorezPosto = CDec(cePorezPosto.EditValue) / 100

            ' Bruto here depends only on neto and the kind, not on the percentage editors. Those
            ' editors only feed the detail amounts below.
            If rgVrsta.EditValue = 1 Then
                vBruto = vNeto * 1.3569D
            Else
                vBruto = vNeto * 1.14103D
            End If

            ceBruto.EditValue = FMDec(vBruto, 2)
            ceOlaksica.EditValue = FormatNumber((CDec(ceBruto.EditValue) * CDec(ceOlaksicaPosto.EditValue)) / 100, 2)
            ceOsnovica.EditValue = FormatNumber(CDec(ceBruto.EditValue) - CDec(ceOlaksica.EditValue), 2)
            ' PIO is taken from osnovica here, which equals bruto when relief is zero.
            cePIO.EditValue = FormatNumber((CDec(ceOsnovica.EditValue) * CDec(cePIOPosto.EditValue)) / 100, 2)
            ceZDR.EditValue = FormatNumber((CDec(ceOsnovica.EditValue) * CDec(ceZDRPosto.EditValue)) / 100, 2)

            If rgVrsta.EditValue = 1 Then
                ceNepogode.EditValue = FormatNumber(0, 2)
                ceVoda.EditValue = FormatNumber(0, 2)
            Else
                ceNepogode.EditValue = FormatNumber(0, 2)
                ceVoda.EditValue = FormatNumber(0, 2)
            End If

            If rgVrsta.EditValue = 1 Then
                ceOsnovicaPoreza.EditValue = FormatNumber(CDec(ceOsnovica.EditValue), 2)
            Else
                ' Nepogode and Voda were just zeroed, so for kinds other than 1 the base is
                ' osnovica minus PIO and ZDR.
                ceOsnovicaPoreza.EditValue = FormatNumber(CDec(ceOsnovica.EditValue) - CDec(cePIO.EditValue) - CDec(ceZDR.EditValue) - CDec(ceNepogode.EditValue) - CDec(ceVoda.EditValue), 2)
            End If
            cePorez.EditValue = FormatNumber((CDec(ceOsnovicaPoreza.EditValue) * CDec(cePorezPosto.EditValue)) / 100, 2)
            ceBrutoII.EditValue = FormatNumber(CDec(ceBruto.EditValue), 2)
        End If


    End Sub

    ''' <summary>
    ''' Refreshes the fToDo list only when that form exists, so calling this with no fToDo open does
    ''' nothing.
    ''' </summary>
    Private Sub OsvjeziToDo()

        If Not fToDo Is Nothing Then
            fToDo.PopulateList()
        End If

    End Sub

End Class
