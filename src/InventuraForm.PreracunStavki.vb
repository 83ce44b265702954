' Recalculates one inventory line on the form and provides two print-preview handlers.
' PreracunStavki first derives tax, net price and margin from the entered prices. The branch it
' takes depends on whether this is a retail inventory with SkladVPC 0, SkladVPC is 1, or neither.
' It then values the counted and book quantities at that same price and splits the difference into
' surplus or shortage. It works only through the form's controls, so each value it reads must
' already be filled with parseable numbers. The two print handlers rebuild the page header and
' footer of their printable link, generate the document and open the ribbon preview.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    Delegate Sub ToDoDelegat()

    Private Sub PreracunStavki()
        ' VPC is normalised to a formatted number first, because every later CDec of it would
        ' throw on empty or non-numeric text.
        If txtVPC.Text = "" Then
            txtVPC.Text = FormatNumber(0, gZ)
        ElseIf Not IsNumeric(txtVPC.Text) Then
            txtVPC.Text = FormatNumber(0, gZ)
        Else
            txtVPC.Text = FormatNumber(txtVPC.Text, gZ)
        End If

        ' In retail the entered MPC already contains tax, which is extracted. Example: MPC 125 at
        ' 25% gives tax 125*25/125 = 25 and VPC 100; with NC 80 the margin is 20, or 25%.
        If _vrstaDokumenta = VrsteDokumenata.MaloprodajnaInventura And Me.SkladVPC = 0 Then
            ceMPC.EditValue = classServisiRM.Zaokruzi(CDec(ceMPC.EditValue), 2, CStr(txtSifra.EditValue))

            ' Rate -100 is excluded because the divisor rate+100 would be zero.
            If CDec(txtPorezPos.Text) <> -100 Then
                ' Tag keeps the tax to 10 decimals, so VPC is computed from the unrounded tax
                ' rather than the 2-decimal display.
                txtPorez.Tag = FormatNumber(CDec(ceMPC.EditValue) * CDec(txtPorezPos.Text) / (CDec(txtPorezPos.Text) + 100), 10)
            Else
                txtPorez.Tag = 0D
            End If

            txtPorez.Text = FormatNumber(txtPorez.Tag, 2)
            txtVPC.Text = FormatNumber(CDec(ceMPC.EditValue) - CDec(txtPorez.Tag), gZ)
            txtMarza.Text = FormatNumber(CDec(txtVPC.Text) - CDec(txtNC.Text), gZ)

            ' When NC is zero, 100 is shown as the margin percentage instead of dividing by zero.
            If CDec(txtNC.Text) = 0 Then
                txtMarzaPos.Text = FormatNumber(100, gZ + 1)
            Else
                txtMarzaPos.Text = FormatNumber((CDec(txtMarza.Text) / CDec(txtNC.Text)) * 100, gZ + 1)
            End If
        ElseIf Me.SkladVPC = 1 Then
            txtVPC.Text = FormatNumber(txtVPC.Text, gZ)

            If CDec(txtPorezPos.Text) <> -100 Then
                txtPorez.Tag = FormatNumber(CDec(txtVPC.EditValue) * CDec(txtPorezPos.Text) / 100, 10)
            Else
                txtPorez.Tag = 0D
            End If

            txtPorez.Text = FormatNumber(txtPorez.Tag, 2)
            ceMPC.EditValue = FMDec(CDec(txtVPC.Text) + CDec(txtPorez.Tag), 2)
            txtMarza.Text = FormatNumber(CDec(txtVPC.Text) - CDec(txtNC.Text), gZ)

            If CDec(txtNC.Text) = 0 Then
                txtMarzaPos.Text = FormatNumber(100, gZ + 1)
            Else
                txtMarzaPos.Text = FormatNumber((CDec(txtMarza.Text) / CDec(txtNC.Text)) * 100, gZ + 1)
            End If
        Else
            txtNC.Text = FormatNumber(txtNC.Text, gNC)
            txtMarza.Text = FormatNumber(CDec(txtVPC.Text) - CDec(txtNC.Text), gZ)

            If CDec(txtNC.Text) = 0 Then
                txtMarzaPos.Text = FormatNumber(100, gZ + 1)
            Else
                txtMarzaPos.Text = FormatNumber((CDec(txtMarza.Text) / CDec(txtNC.Text)) * 100, gZ + 1)
            End If
        End If

        Dim i_ As Decimal = 0

        ' The counted quantity is valued at the same price that the branch above settled on: MPC,
        ' VPC or NC.
        If _vrstaDokumenta = VrsteDokumenata.MaloprodajnaInventura And Me.SkladVPC = 0 Then
            txtInvSaldo.Text = FormatNumber(ceInvStanje.EditValue * CDec(ceMPC.EditValue), 2)
        ElseIf Me.SkladVPC = 1 Then
            txtInvSaldo.Text = FormatNumber(ceInvStanje.EditValue * CDec(txtVPC.Text), 2)
        Else
            txtInvSaldo.Text = FormatNumber(ceInvStanje.EditValue * CDec(txtNC.Text), 2)
        End If

        txtRazlikaV.Text = FormatNumber(CDec(txtInvSaldo.Text) - CDec(txtKnjigSaldo.Text), 2)

        ' This is the revaluation of the book quantity at the current price against the book
        ' value. Example: 8 units at 100 with a book value of 780 gives 20.
        If _vrstaDokumenta = VrsteDokumenata.MaloprodajnaInventura And Me.SkladVPC = 0 Then
            txtNivelacija.Text = FormatNumber((CDec(txtKnjigStanje.Text) * CDec(ceMPC.EditValue)) - CDec(txtKnjigSaldo.Text), 2)
        ElseIf Me.SkladVPC = 1 Then
            txtNivelacija.Text = FormatNumber((CDec(txtKnjigStanje.Text) * CDec(txtVPC.Text)) - CDec(txtKnjigSaldo.Text), 2)
        ElseIf GetFirma.MetodaNC = 0 Then
            txtNivelacija.Text = FormatNumber((CDec(txtKnjigStanje.Text) * CDec(txtNC.Text)) - CDec(txtKnjigSaldo.Text), 2)
        Else
            txtNivelacija.Text = FormatNumber(0, 2)
        End If

        ' Counted minus book quantity. Example: 10 counted against 8 booked gives 2, a surplus.
        i_ = ceInvStanje.EditValue - CDec(txtKnjigStanje.Text)

        If i_ > 0 Then
            txtVisakKol.Text = FormatNumber(i_, gK)
            txtManjakKol.Text = FormatNumber(0, gK)
            ' Continuing the example, a value difference of 1000-780 = 220 minus the revaluation
            ' of 20 leaves 200, which equals 2 units at 100.
            txtVisakV.Text = FormatNumber(CDec(txtRazlikaV.Text) - CDec(txtNivelacija.Text), 2)
            txtManjakV.Text = FormatNumber(0, 2)
        ElseIf i_ < 0 Then
            txtVisakKol.Text = FormatNumber(0, gK)
            txtManjakKol.Text = FormatNumber(i_, gK)
            txtVisakV.Text = FormatNumber(0, 2)
            txtManjakV.Text = FormatNumber(CDec(txtRazlikaV.Text) - CDec(txtNivelacija.Text), 2)
        Else
            txtVisakKol.Text = FormatNumber(0, gK)
            txtManjakKol.Text = FormatNumber(0, gK)
            txtVisakV.Text = FormatNumber(0, 2)
            txtManjakV.Text = FormatNumber(0, 2)
        End If
    End Sub

    ''' <summary>
    ''' Prints the list behind PrintableComponentLink1, with the focused header row's document value
    ''' as the third header text.
    ''' </summary>
    Private Sub cmSta_PrintLista_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSta_PrintLista.Click
        Dim dobjHead = "lorneTra EDI - "
        dobjHead &= GetFirma.FirmaIme

        Dim dobjHead1 = Me.Text

        Dim dobjHead2 As String = CStr(GVZag.GetFocusedRowCellValue(colRMZ_DOK))

        'POCETAK kreiranje footer-a 
        Dim dobjFoot = My.Application.Info.Copyright

        ' This is a DevExpress placeholder that is replaced with page numbers in the preview.
        Dim dobjFoot2 = "[Page # of Pages #]"

        Dim dobjFoot3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        ' The current date and time is appended to the user's name only when the company setting
        ' asks for it.
        If GetFirma.DatumNaDokumentima = True Then
            dobjFoot3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            dobjFoot3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim footerObjPrint = TryCast(PrintableComponentLink1.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        ' Both areas are cleared before AddRange, so repeated prints do not pile up extra entries.
        footerObjPrint.Header.Content.Clear()
        footerObjPrint.Footer.Content.Clear()

        footerObjPrint.Header.Content.AddRange(New String() {dobjHead, dobjHead1, dobjHead2})

        footerObjPrint.Footer.Content.AddRange(New String() {dobjFoot, dobjFoot2, dobjFoot3})
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

    ''' <summary>
    ''' Does the same as the list print, but for PrintableComponentLink2 and with an empty third
    ''' header text.
    ''' </summary>
    Private Sub btnPopisDokumenata_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPopisDokumenata.ItemClick
        Dim dobjHead = "lorneTra EDI - "
        dobjHead &= GetFirma.FirmaIme

        Dim dobjHead1 = Me.Text

        Dim dobjHead2 = ""

        'POCETAK kreiranje footer-a 
        Dim dobjFoot = My.Application.Info.Copyright

        Dim dobjFoot2 = "[Page # of Pages #]"

        Dim dobjFoot3 As String = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        If GetFirma.DatumNaDokumentima = True Then
            dobjFoot3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            dobjFoot3 = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

        Dim footerObjPrint = TryCast(PrintableComponentLink2.PageHeaderFooter, DevExpress.XtraPrinting.PageHeaderFooter)
        footerObjPrint.Header.Content.Clear()
        footerObjPrint.Footer.Content.Clear()

        footerObjPrint.Header.Content.AddRange(New String() {dobjHead, dobjHead1, dobjHead2})

        footerObjPrint.Footer.Content.AddRange(New String() {dobjFoot, dobjFoot2, dobjFoot3})
        PrintableComponentLink2.CreateDocument()
        PrintableComponentLink2.ShowRibbonPreview(Me.LookAndFeel)
    End Sub

End Class
