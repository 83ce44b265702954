' Builds report columns from the table the service returns: KoloneLabele places one header label
' and one bound detail label per column in equal slices of the printable width, and KoloneTabele
' adds one header row and one detail row of cells to two tables.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Kolone izvjestaja koji pokazuju tabelu kakvu servis vrati (RM i hotelski izvjestaji).
''' </summary>
Friend Module modIzvjestajKolone

    ''' <summary>Svaka kolona tabele: naslov u zaglavlju strane, vrijednost u detalju (iznosi na dvije decimale).</summary>
    Friend Sub KoloneLabele(ByVal Report As XtraReport, ByVal PageHeader As Band, ByVal Detail As Band, ByVal dt As DataTable)
        If dt.Columns.Count = 0 Then Exit Sub
        ' Printable width split evenly and rounded down: page 850 with margins 100 and 100 over 4
        ' columns gives 162 each.
        Dim sirina As Single = CSng(Math.Floor((Report.PageWidth - Report.Margins.Left - Report.Margins.Right) / dt.Columns.Count))
        Dim x As Single = 0
        For Each col As DataColumn In dt.Columns
            ' Only Decimal and Double count as amounts; Integer columns keep default alignment and
            ' no format.
            Dim iznos As Boolean = (col.DataType Is GetType(Decimal) OrElse col.DataType Is GetType(Double))
            Dim naslov As New XRLabel With {.Text = col.ColumnName, .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18),
                                            .Borders = DevExpress.XtraPrinting.BorderSide.Bottom}
            PageHeader.Controls.AddRange(New XRControl() {naslov})
            Dim polje As New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18)}
            If iznos Then polje.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
            ' Amounts show with two decimals through {0:n2}.
            polje.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, dt.TableName & "." & col.ColumnName, If(iznos, "{0:n2}", ""))})
            Detail.Controls.AddRange(New XRControl() {polje})
            ' Header and detail labels share x, so each value sits under its title.
            x += sirina
        Next
    End Sub

    ''' <summary>One header cell and one bound detail cell per column of the table.</summary>
    Friend Sub KoloneTabele(ByVal dt As DataTable, ByVal tblHeader As XRTable, ByVal tblDetail As XRTable)
        Dim hRow As New XRTableRow
        Dim dRow As New XRTableRow
        For Each c As DataColumn In dt.Columns
            hRow.Cells.Add(New XRTableCell With {.Text = c.ColumnName})
            Dim cell As New XRTableCell
            cell.DataBindings.Add(New XRBinding("Text", Nothing, dt.TableName & "." & c.ColumnName))
            dRow.Cells.Add(cell)
        Next
        ' Rows are appended, so a second call adds another header and detail row.
        tblHeader.Rows.Add(hRow)
        tblDetail.Rows.Add(dRow)
    End Sub

End Module
