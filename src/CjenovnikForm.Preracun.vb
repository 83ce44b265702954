' Recomputes a price row's linked values (purchase price, margin in percent and amount, tax, and
' the price without and with tax) after one of them is edited in a CalcEdit. The editor's name
' picks which value drives the others. The results are written back to form-level fields shared
' with the rest of the class. A final pass settles the prices for the warehouse kind and
' re-derives the margin from the settled net price, so the fields agree whichever editor changed.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTreeList

Partial Public Class CjenovnikForm
    Inherits XtraForm

    ''' <summary>
    ''' Does nothing while isLoading is True, so values set during loading do not trigger
    ''' recalculation.
    ''' </summary>
    Private Sub Preracun(ByVal sender As CalcEdit)
        If isLoading = False Then
            ' Names are lowercased, so editor names match in any letter case.
            Select Case sender.Name.ToLower
                Case "cenc", "cemarzapos"
                    'promjenom NC ili Marze u % velicini izracunava se noma marza i jedinstvena cijena

                    decMarza = (decNC * decMarzaPos) / 100
                    ' For example, NC 100 and a 20% margin give a margin of 20 and a net price of
                    ' 120; with 25% tax, that gives tax of 30 and a gross price of 150.
                    decMarza = FMDec(decMarza, gZ)

                    decCijenaBez = decNC + decMarza
                    decCijenaBez = FMDec(decCijenaBez, gZ)

                    decPorez = (decCijenaBez * decPorezPos) / 100
                    decPorez = FMDec(decPorez, gZ)

                    decCijenaSa = decCijenaBez + decPorez
                    decCijenaSa = FMDec(decCijenaSa, 2)
                Case "cemarza"

                    'promjenom marze u nominalnom iznosu mijenja se cista i rasclambirena marza i jedinstvena cijena
                    If decNC = 0 Then
                        ' With no purchase price there is nothing to divide by, so the percentage
                        ' is set to 100.
                        decMarzaPos = 100
                    Else
                        decMarzaPos = (decMarza / decNC) * 100
                    End If
                    decMarzaPos = FMDec(decMarzaPos, gZ)

                    decCijenaBez = decNC + decMarza
                    decCijenaBez = FMDec(decCijenaBez, gZ)

                    decPorez = (decCijenaBez * decPorezPos) / 100
                    decPorez = FMDec(decPorez, gZ)

                    decCijenaSa = decCijenaBez + decPorez
                    decCijenaSa = FMDec(decCijenaSa, 2)
                Case "cecijenabez"

                    'promjenom jedinstvene cijene bez poreza mijenja se cista i rasclambirena marza
                    decMarza = decCijenaBez - decNC
                    decMarza = FMDec(decMarza, gZ)

                    If decNC = 0 Then
                        decMarzaPos = 100
                    Else
                        decMarzaPos = (decMarza / decNC) * 100
                    End If
                    decMarzaPos = FMDec(decMarzaPos, gZ)

                    decPorez = (decCijenaBez * decPorezPos) / 100
                    decPorez = FMDec(decPorez, gZ)

                    decCijenaSa = decCijenaBez + decPorez
                    decCijenaSa = FMDec(decCijenaSa, 2)
                Case "cecijenasa"
                    'jedinstvena cijena sa porezom promijenjena
                    If decPorezPos = -100 Then
                        decPorez = 0
                    Else
                        ' Tax is taken out of a gross price: a gross of 125 at 25% gives tax of
                        ' 125*25/125 = 25 and a net price of 100.
                        decPorez = (decCijenaSa * decPorezPos) / (decPorezPos + 100)
                    End If
                    decPorez = FMDec(decPorez, gZ)

                    decCijenaBez = decCijenaSa - decPorez
                    decCijenaBez = FMDec(decCijenaBez, gZ)
            End Select

            ' For the retail warehouse, the gross price goes through Zaokruzi with the item's
            ' Sifra, and tax and net are derived back from it; otherwise net is kept and gross is
            ' rebuilt from it.
            If _VrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                decCijenaSa = classServisiRM.Zaokruzi(decCijenaSa, 2, clCjenovnik.Sifra)

                If decPorezPos = -100 Then
                    decPorez = 0
                Else
                    decPorez = (decCijenaSa * decPorezPos) / (decPorezPos + 100)
                End If
                decPorez = FMDec(decPorez, gZ)

                decCijenaBez = decCijenaSa - decPorez
                decCijenaBez = FMDec(decCijenaBez, gZ)
            Else
                decPorez = (decCijenaBez * decPorezPos) / 100
                decPorez = FMDec(decPorez, gZ)

                decCijenaSa = decCijenaBez + decPorez
                decCijenaSa = FMDec(decCijenaSa, 2)
            End If

            ' Margin is recomputed last from the final net price, since the branch above may have
            ' changed it.
            decMarza = decCijenaBez - decNC
            decMarza = FMDec(decMarza, gZ)

            If decNC = 0 Then
                decMarzaPos = 100
            Else
                decMarzaPos = (decMarza / decNC) * 100
            End If
            decMarzaPos = FMDec(decMarzaPos, gZ)
        End If
    End Sub

    Private Sub TLV_BeforeCollapse(sender As Object, e As BeforeCollapseEventArgs) Handles TLV.BeforeCollapse
    End Sub
End Class
