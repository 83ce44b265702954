' Fills the transfer form's price fields for one article. The source-side fields (suffix 1) come
' from the pricelist row for _Konto, and the destination-side fields (suffix 2) come from the
' pricelist row for the warehouse in GVZag's focused header row. Destination prices are either
' carried over from the source or taken from the destination pricelist, depending on the header's
' delivery mode and on whether the destination has a net price. A pricing policy and the article's
' minimum margin can then raise the destination margin, after which net, tax and gross are
' recomputed. When the destination had no usable net price, the computed prices are written back
' to the destination pricelist.
Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Does nothing unless bKompletIzmjene is True. Later steps parse txtNC2, txtVPC2, txtPorezPos
    ''' and similar boxes back with CDec, so the text boxes carry values between steps and the order
    ''' of assignments matters.
    ''' </summary>
    Private Sub PostaviStvariZaArtikal(ByVal Sifra As String, ByVal bKompletIzmjene As Boolean)
        If bKompletIzmjene = True Then
            Dim iGrupa As Integer = 0
            Dim sProizvodjac As String = String.Empty
            Dim sOpis As String = String.Empty
            Dim sDodatniOpis As String = String.Empty
            Dim sMarka As String = String.Empty
            Dim sSerija As String = String.Empty
            Dim dNabavna As Decimal = 0D
            Dim sTarifa As String = String.Empty
            Dim dCijenaBezPDV As Decimal = 0D
            Dim dCijenaSaPDV As Decimal = 0D
            Dim dPorez As Decimal = 0D
            Dim dMinMPC As Decimal = 0D
            Dim bCijenaNula As Boolean = False

            ' Looks up the destination warehouse's type in the cached warehouse table, keyed by
            ' the focused header row. Type 2 selects the branches that start from a gross price
            ' and extract tax from it.
            Dim iVrstaSklad As Short = CShort(classSklad.cacheSklad.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2))("SKL_VRSTA_SKLADISTA"))
            Dim dPorezStopa As Decimal = 0D

            ' This first lookup, by _Konto, fills the source fields, the tariff, the tax percent
            ' in txtPorezPos and the extra description.
            Dim rRowArtikl As DataRow = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, _Konto)
            If rRowArtikl IsNot Nothing Then
                'Tarifa troška
                NullToNula(rRowArtikl("ART_TROSARINA"))
                iGrupa = Convert.ToInt32(NullToNula(rRowArtikl("ART_GRUPA")))
                sProizvodjac = NullToPrazno(rRowArtikl("ART_PROIZVID"))
                NullToPrazno(rRowArtikl("ART_GARANCIJA"))
                sDodatniOpis = NullToPrazno(rRowArtikl("ART_NAZIV2"))
                sMarka = NullToPrazno(rRowArtikl("ART_MARKA"))
                sSerija = NullToPrazno(rRowArtikl("ART_RANG"))
                ' A null tariff becomes "E".
                sTarifa = NullToNesto(rRowArtikl("ART_TARIFA"), "E")
                dNabavna = CDec(rRowArtikl("SKC_NC"))
                dCijenaBezPDV = CDec(rRowArtikl("SKC_CIJENABEZ"))
                dCijenaSaPDV = CDec(rRowArtikl("SKC_CIJENASA"))
                dPorez = NullToNula(rRowArtikl("TAR_POSTO"))
                dMinMPC = NullToNula(rRowArtikl("SKC_MINMARZA"))
            End If
            rRowArtikl = Nothing

            If bKompletIzmjene = True Then
                txtTarifa.Text = sTarifa
                txtPorezPos.Text = dPorez
                txtDodatniOpis.Text = sDodatniOpis
            End If

            txtNC1.Text = FormatNumber(dNabavna, gNC)
            txtVPC1.Text = FormatNumber(dCijenaBezPDV, gZ)
            txtMarza1.Text = FormatNumber(dCijenaBezPDV - dNabavna, gZ)
            txtMPC1.Text = FormatNumber(dCijenaSaPDV, 2)

            ' Tax is extracted from gross as gross*p/(p+100), so 117 at 17 gives 17, or added on
            ' top of net as net*p/100, so 100 at 17 gives 17. The source side chooses by the
            ' form's _vrstaSkladista, not by the destination type.
            If _vrstaSkladista = VrsteSkladista.MaloprodajnoSkladiste Then
                dPorezStopa = (dCijenaSaPDV * dPorez) / (dPorez + 100)
            Else
                dPorezStopa = (dCijenaBezPDV * dPorez) / (100)
            End If
            ' Tag keeps 10 decimals so that later calculations avoid the 2-decimal rounding shown
            ' in Text.
            txtPorez1.Tag = FormatNumber(dPorezStopa, 10)
            txtPorez1.Text = FormatNumber(dPorezStopa, 2)

            ' The destination purchase price starts as the source purchase price plus dependent
            ' costs of zero, so NC2 equals NC1 here.
            txtFC2.Text = txtNC1.Text
            txtZavisni2.Text = FormatNumber(0, gZ)

            ' This second lookup, by destination warehouse, overrides the net price, gross price,
            ' purchase price and minimum margin. If no row is found, the gross price keeps the
            ' source value.
            rRowArtikl = classCjenovnik.ArtikalInfoPoCjenovniku_LINQ(Sifra, CShort(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)))
            If rRowArtikl IsNot Nothing Then
                dNabavna = CDec(rRowArtikl("SKC_NC"))
                dCijenaBezPDV = CDec(rRowArtikl("SKC_CIJENABEZ"))
                dCijenaSaPDV = CDec(rRowArtikl("SKC_CIJENASA"))
                dMinMPC = NullToNula(rRowArtikl("SKC_MINMARZA"))
            Else
                ' With no destination row, the net price is zeroed, a red notice is shown, and the
                ' prices are marked for write-back at the end.
                dCijenaBezPDV = 0
                lblInfoVracanje.Visible = True
                lblInfoVracanje.Appearance.ForeColor = Color.Red
                lblInfoVracanje.Text = LR(2325, -1)
                bCijenaNula = True
            End If
            rRowArtikl = Nothing

            ' Delivery mode 1 ignores destination prices and carries source prices over.
            If GVZag.GetFocusedRowCellValue(colRMZ_ISPORUKA_NACIN) = 1 Then
                txtNC2.Text = FormatNumber(CDec(txtFC2.Text) + CDec(txtZavisni2.Text), gNC)
                If iVrstaSklad = 2 Then
                    ' For type 2, the source gross is kept after rounding by Zaokruzi, tax is
                    ' extracted from it, and net and margin follow from it.
                    txtMPC2.Text = classServisiRM.Zaokruzi(CDec(txtMPC1.Text), 2, CStr(txtSifra.EditValue))
                    txtPorez2.Tag = FormatNumber((CDec(txtMPC2.Text) * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100), 10)
                    txtPorez2.Text = FormatNumber(txtPorez2.Tag, 2)
                    txtVPC2.Text = FormatNumber(CDec(txtMPC2.Text) - CDec(txtPorez2.Tag), gZ)
                    txtMarza2.Text = FormatNumber(CDec(txtVPC2.Text) - CDec(txtNC2.Text), gZ)
                Else
                    ' For other types, the source net is kept and tax is added on top.
                    txtVPC2.Text = txtVPC1.Text
                    txtPorez2.Tag = FormatNumber((CDec(txtVPC2.Text) * CDec(txtPorezPos.Text)) / (100), 10)
                    txtPorez2.Text = FormatNumber(txtPorez2.Tag, 2)
                    txtMPC2.Text = FormatNumber(CDec(txtVPC2.Text) + CDec(txtPorez2.Tag), 2)
                    txtMarza2.Text = FormatNumber(CDec(txtVPC2.Text) - CDec(txtNC2.Text), gZ)

                End If
            Else
                ' Other delivery modes take prices from the destination pricelist and measure the
                ' margin against the carried-over purchase price.
                txtNC2.Text = FormatNumber(CDec(txtFC2.Text) + CDec(txtZavisni2.Text), gNC)
                txtMarza2.Text = FormatNumber(dCijenaBezPDV - CDec(txtNC2.Text), gZ)
                txtVPC2.Text = FormatNumber(dCijenaBezPDV, gZ)
                txtMPC2.Text = FormatNumber(dCijenaSaPDV, 2)

                If iVrstaSklad = 2 Then
                    dPorezStopa = (dCijenaSaPDV * dPorez) / (dPorez + 100)
                Else
                    dPorezStopa = (dCijenaBezPDV * dPorez) / (100)
                End If
                txtPorez2.Tag = FormatNumber(dPorezStopa, 10)
                txtPorez2.Text = FormatNumber(dPorezStopa, 2)

                ' With no destination net price, the same carry-over calculation as delivery mode
                ' 1 is used and the prices are marked for write-back. A missing destination row
                ' also lands here, and its red notice is replaced by the blue one.
                If dCijenaBezPDV = 0 Then
                    lblInfoVracanje.Visible = True
                    lblInfoVracanje.Appearance.ForeColor = Color.Blue
                    lblInfoVracanje.Text = LR(2324, -1)
                    bCijenaNula = True

                    txtNC2.Text = FormatNumber(CDec(txtFC2.Text) + CDec(txtZavisni2.Text), gNC)
                    If iVrstaSklad = 2 Then
                        txtMPC2.Text = classServisiRM.Zaokruzi(CDec(txtMPC1.Text), 2, CStr(txtSifra.EditValue))
                        txtPorez2.Tag = FormatNumber((CDec(txtMPC2.Text) * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100), 10)
                        txtPorez2.Text = FormatNumber(txtPorez2.Tag, 2)
                        txtVPC2.Text = FormatNumber(CDec(txtMPC2.Text) - CDec(txtPorez2.Tag), gZ)
                        txtMarza2.Text = FormatNumber(CDec(txtVPC2.Text) - CDec(txtNC2.Text), gZ)

                    Else
                        txtVPC2.Text = txtVPC1.Text
                        txtPorez2.Tag = FormatNumber((CDec(txtVPC2.Text) * CDec(txtPorezPos.Text)) / (100), 10)
                        txtPorez2.Text = FormatNumber(txtPorez2.Tag, 2)
                        txtMPC2.Text = FormatNumber(CDec(txtVPC2.Text) + CDec(txtPorez2.Tag), 2)
                        txtMarza2.Text = FormatNumber(CDec(txtVPC2.Text) - CDec(txtNC2.Text), gZ)
                    End If
                End If
            End If

            Dim bMinCijenaKorigirana As Boolean = False

            'Politika:
            Dim classPol As New classPolitike.classPopust(txtSifra.Text, CDate(GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)), sProizvodjac, sMarka, iGrupa.ToString, sSerija, iVrstaSklad, CInt(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)))
            Dim decMarzaPolitikaPercent As Decimal
            ' The current margin is expressed as a percent of the purchase price, so 20 on 100
            ' gives 20. A zero purchase price gives 0 and avoids dividing by zero.
            If CDec(txtNC2.Text) <> 0 Then
                decMarzaPolitikaPercent = CDec(FormatNumber((CDec(txtMarza2.Text) / CDec(txtNC2.Text)) * 100, gZ + 1))
            Else
                decMarzaPolitikaPercent = 0
            End If
            Dim dDiscountPolitPercentage As Decimal = classPol.PopustUkupno
            classPol.Dispose()

            Dim decSelectedMarginPercent As Decimal = dMinMPC
            Dim decOptimalMargin As Decimal

            '2024-05-28 Svejedno je koja je politika, ako manja, koristiti MinMPC
            If dDiscountPolitPercentage <> 0 AndAlso dDiscountPolitPercentage > decMarzaPolitikaPercent Then
                decOptimalMargin = dDiscountPolitPercentage
                bMinCijenaKorigirana = True
            Else
                decOptimalMargin = decMarzaPolitikaPercent
            End If

            ' A nonzero minimum margin wins if it is still higher. For example, current 20, policy
            ' 25 and minimum 30 give 30; current 35, policy 25 and minimum 30 leave prices
            ' untouched.
            If decSelectedMarginPercent <> 0 AndAlso decOptimalMargin < decSelectedMarginPercent Then
                decOptimalMargin = decSelectedMarginPercent
                bMinCijenaKorigirana = True
            End If

            If bMinCijenaKorigirana Then
                ' The margin amount is NC2*percent/100, so 100 at 25% gives 25 and a net of 125.
                ' With a 17% tax that adds 21.25, for a gross of 146.25.
                txtMarza2.Text = FormatNumber(CDec(txtNC2.Text) * decOptimalMargin / 100, gZ)
                ' For type 2, the gross is rounded by Zaokruzi, then tax, net and margin are
                ' recomputed from the rounded gross. The final margin can therefore differ
                ' slightly from the target percent.
                If iVrstaSklad = 2 Then
                    txtVPC2.Text = FormatNumber(CDec(txtNC2.Text) + CDec(txtMarza2.Text), gZ)
                    txtPorez2.Tag = FormatNumber((CDec(txtVPC2.Text) * CDec(txtPorezPos.Text)) / (100), 10)
                    txtPorez2.Text = FormatNumber(txtPorez2.Tag, 2)
                    txtMPC2.Text = FormatNumber(CDec(txtVPC2.Text) + CDec(txtPorez2.Tag), 2)
                    txtMPC2.Text = classServisiRM.Zaokruzi(CDec(txtMPC2.Text), 2, CStr(txtSifra.EditValue))
                    txtPorez2.Tag = FormatNumber((CDec(txtMPC2.Text) * CDec(txtPorezPos.Text)) / (CDec(txtPorezPos.Text) + 100), 10)
                    txtPorez2.Text = FormatNumber(txtPorez2.Tag, 2)
                    txtVPC2.Text = FormatNumber(CDec(txtMPC2.Text) - CDec(txtPorez2.Tag), gZ)
                    txtMarza2.Text = FormatNumber(CDec(txtVPC2.Text) - CDec(txtNC2.Text), gZ)
                Else
                    ' For other types, the gross stays unrounded at 2 decimals and the margin
                    ' stays exactly at the target amount.
                    txtVPC2.Text = FormatNumber(CDec(txtNC2.Text) + CDec(txtMarza2.Text), gZ)
                    txtPorez2.Tag = FormatNumber((CDec(txtVPC2.Text) * CDec(txtPorezPos.Text)) / (100), 10)
                    txtPorez2.Text = FormatNumber(txtPorez2.Tag, 2)
                    txtMPC2.Text = FormatNumber(CDec(txtVPC2.Text) + CDec(txtPorez2.Tag), 2)
                End If
            End If

            ' Stores the destination purchase, net and gross prices in the destination warehouse's
            ' pricelist for the article, but only when no destination net price existed.
            If bCijenaNula Then
                classCjenovnik.VratiArtikalCjenovnikuSaCijenama(txtSifra.Text.Trim, CShort(GVZag.GetFocusedRowCellValue(colRMZ_SKLADISTE2)), CDec(txtNC2.Text), CDec(txtVPC2.Text), CDec(txtMPC2.Text), iVrstaSklad)
            End If
        End If
    End Sub

End Class
