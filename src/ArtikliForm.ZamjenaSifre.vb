' Replaces an article's code through a dialog and fills the form from the first stored article
' copy. The button click opens PrijenosGrupeForm with the current code and hands it
' ZamjenaSifreCallBack. Depending on Vrsta, that callback either writes the new code into the grid
' row at myRowIndex or deletes the row. It then queues background reloads of articles, barcodes
' and prices, and unlocks the window. The copy handler reads each field from CopyHash(0), then
' marks warehouse rows active for each listed account.
Imports System.Threading

Partial Public Class ArtikliForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ZamjenaSifreCallBack(Sifra As String, Naziv As String, Vrsta As Short)
        ' Normalises the code before storing it, so " ab12 " becomes "AB12".
        Sifra = Sifra.Trim.ToUpper
        ' When Vrsta is 0 the row keeps its place and only its code changes; any other value
        ' removes the row.
        If Vrsta = 0 Then
            GView.GetDataRow(myRowIndex).Item("ART_SIFRA") = Sifra
        Else
            GView.DeleteRow(myRowIndex)
        End If

        ' These work items are queued with state 1 and not awaited, so the sound and unlock below
        ' run before they finish.
        ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikli, 1)
        ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikalBarkodovi, 1)
        ThreadPool.QueueUserWorkItem(AddressOf classCjenovnik.QueueSkladCijene_Stream, 1)

        Sviraj("DODAJ")
        LockBasicWindow(False)

    End Sub

    Private Sub btnZamjeniSifru_Click(sender As System.Object, e As System.EventArgs) Handles btnZamjeniSifru.Click
        Using Pomozna As New PrijenosGrupeForm
            Pomozna.StaraSifra = txtSifra.Text
            Pomozna.Posiljalac = PrijenosGrupeForm.Posiljaoc.Artikli
            ' The delegate is assigned before ShowDialog so the dialog has it while open.
            Pomozna.SetArtikalCallBack = AddressOf ZamjenaSifreCallBack
            Pomozna.ShowDialog()
        End Using
    End Sub

    Private Sub btnPreuzmiZadnji_Click(sender As System.Object, e As System.EventArgs) Handles btnPreuzmiZadnji.Click

        txtNaziv.Text = CopyHash(0).Naziv
        txtNaziv2.Text = CopyHash(0).Opis
        txtHTMLOPIS.EditValue = CopyHash(0).HTMLOpis
        txtKatBr.Text = CopyHash(0).Kataloski
        txtJM.Text = CopyHash(0).JM
        LookUpTarifa.EditValue = CopyHash(0).Tarifa
        LookUpGrupa.EditValue = CopyHash(0).Grupa
        txtProizvodjac.Text = CopyHash(0).Proizvodjac
        txtUvoznik.Text = CopyHash(0).Uvoznik
        txtGarancija.Text = CopyHash(0).Garancija
        LookUpDrzavaPorijekla.EditValue = CopyHash(0).ZemljaPorijekla
        ceMasaNeto.Text = CopyHash(0).MasaNeto
        ceMasaBruto.Text = CopyHash(0).MasaBruto
        ceZapremina.Text = CopyHash(0).Zapremina
        ceTrosarina.Text = CopyHash(0).Trosarina
        ceKalo.Text = CopyHash(0).Kalo
        txtPakovanje.Text = CopyHash(0).Pakovanje
        RGVrsta.EditValue = CShort(CopyHash(0).Tip)
        txtKontoPrihoda.Text = CopyHash(0).KontoPrihoda
        txtDaniTrajanja.Text = CopyHash(0).DaniTrajanja
        mruZamjenski.Text = CopyHash(0).Zamjenski
        txtInstrukcije.Text = CopyHash(0).Instrukcije
        MRUMarka.Text = CopyHash(0).Marka
        MRURang.Text = CopyHash(0).Rang
        txtCarinskaTarifa.Text = CopyHash(0).CarinskaTarifa

        '' Sklad konto
        If CopyHash(0).nizkonta <> "" Then
            ' nizkonta holds pipe-separated accounts, so "1320|1321" yields two entries, each
            ' searched from row 0 in colSKL_KONTO.
            Dim aa As String() = CopyHash(0).nizkonta.ToString.Split("|"c)
            Dim cc As DevExpress.XtraGrid.Views.Base.ColumnView = GCSklad.FocusedView
            Dim kk As Integer

            For i As Integer = 0 To aa.GetLength(0) - 1
                kk = cc.LocateByValue(0, colSKL_KONTO, aa(i).ToString)
                cc.SetRowCellValue(kk, colSKL_Aktivno, True)
            Next
        End If


    End Sub

End Class
