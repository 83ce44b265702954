' Fills the annual-forms screen from two sources: company data from the object returned by
' GetFirma, and saved entries from the first row of the table returned by
' classGKDnevni.GodisnjiObraci_Load, which is kept in DTLoad. SaveFields builds a replacement row
' from the edited controls, swaps it into DTLoad and passes it to
' classGKDnevni.GodisnjiObrasci_Save. LoadFields must run before SaveFields, because SaveFields
' takes its column layout from DTLoad and removes its row 0.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns

Partial Public Class GKGodisnjiObrasciForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadFields()
        Dim mojFilter As String
        Dim firma As classMojaFirma = GetFirma()


        ' PREUZMI PODATKE PREDUZECA

        txtNazivFirme.Text = GetFirma.FirmaIme

        ' These company fields are only displayed; SaveFields writes none of them back.
        txtOpcinaSjedista.Text = firma.GradIme
        txtSjediste.Text = firma.Adresa
        txtSud.Text = firma.SUD
        txtDirektor.Text = firma.Direktor
        txtJIB.Text = firma.JIB
        txtPIB.Text = firma.PIB
        txtSifraDjelatnosti.Text = firma.Statistika
        txtSifraOpcine.Text = firma.SifOpcine

        txtBanka1.Text = firma.BankaPlate
        txtRacun1.Text = firma.RacunPlate


        firma = Nothing

        DTLoad = New DataTable()
        ' The loaded table replaces the empty one created above. Every read below uses Rows(0), so
        ' the loaded table must hold at least one row.
        DTLoad = classGKDnevni.GodisnjiObraci_Load()


        ' VRIJEDNOSTI SPASENE U UČITAVANJU STAVAKA

        txtDatumRegistracije.Text = NullToPrazno(DTLoad.Rows(0)("POM_DATUMREGISTRACIJE"))
        txtVecinskiVlasnik.Text = NullToPrazno(DTLoad.Rows(0)("POM_VECINSKIVLASNIK"))
        cePostoKapitala.EditValue = NullToNula(DTLoad.Rows(0)("POM_POSTOKAPITALA"))
        txtDjelatnost.Text = NullToPrazno(DTLoad.Rows(0)("POM_DJELATNOST"))
        txtKantonalniPU.Text = NullToPrazno(DTLoad.Rows(0)("POM_KANTONALNIURED"))
        dePeriodOd.EditValue = NullToDatumPrazan(DTLoad.Rows(0)("POM_PERIODOD"))
        dePeriodDo.EditValue = NullToDatumPrazan(DTLoad.Rows(0)("POM_PERIODDO"))
        txtBrojPJ.Text = NullToPrazno(DTLoad.Rows(0)("POM_POSLJED"))

        txtBanka2.Text = NullToPrazno(DTLoad.Rows(0)("POM_BANKA2"))
        txtRacun2.Text = NullToPrazno(DTLoad.Rows(0)("POM_BANKARACUN2"))

        txtBanka3.Text = NullToPrazno(DTLoad.Rows(0)("POM_BANKA3"))
        txtRacun3.Text = NullToPrazno(DTLoad.Rows(0)("POM_BANKARACUN3"))

        txtRacunovodja.Text = NullToPrazno(DTLoad.Rows(0)("POM_RACUNOVODJA"))
        txtAdresaRacunovodje.Text = NullToPrazno(DTLoad.Rows(0)("POM_RACUNOVODJAADRESA"))
        txtBrojDozvole.Text = NullToPrazno(DTLoad.Rows(0)("POM_RACUNOVODJADOZVOLA"))
        txtTelRacunovodje.Text = NullToPrazno(DTLoad.Rows(0)("POM_RACUNOVODJATELEFON"))
        txtJMBGRacunovodje.Text = NullToPrazno(DTLoad.Rows(0)("POM_RACUNOVODJAJMBG"))

        txtFajlExcel.Text = NullToPrazno(DTLoad.Rows(0)("POM_PUTDOEXCELA"))


        ' 25.07.2023
        ' VODA NEPOGODA

        mojFilter = ""

        ' Joins four company settings into one semicolon-separated string, with "0" standing in
        ' for each empty one. For example, Neto_O "1", PORV_O "", OD_NETO_O "3" and OD_PORV_O ""
        ' give "1;0;3;0".
        If GetFirma.Neto_O <> "" Then
            mojFilter = GetFirma.Neto_O
        Else
            mojFilter = "0"
        End If

        If GetFirma.PORV_O <> "" Then
            mojFilter += ";" + GetFirma.PORV_O
        Else
            mojFilter += ";0"
        End If

        If GetFirma.OD_NETO_O <> "" Then
            mojFilter += ";" + GetFirma.OD_NETO_O
        Else
            mojFilter += ";0"
        End If

        If GetFirma.OD_PORV_O <> "" Then
            mojFilter += ";" + GetFirma.OD_PORV_O
        Else
            mojFilter += ";0"
        End If

        ' SaveFields does not store this value.
        txtKontaVodaNepogoda.Text = mojFilter
    End Sub

    Private Sub SaveFields()
        ' NewRow takes DTLoad's columns, so every POM_ name below must exist in the loaded table.
        ' Columns not assigned here keep their defaults.
        Dim novired As DataRow = DTLoad.NewRow

        novired("POM_DATUMREGISTRACIJE") = txtDatumRegistracije.Text
        novired("POM_VECINSKIVLASNIK") = txtVecinskiVlasnik.Text
        ' The editors' EditValue objects are stored as they are, unlike the text boxes, which
        ' store strings.
        novired("POM_POSTOKAPITALA") = cePostoKapitala.EditValue
        novired("POM_DJELATNOST") = txtDjelatnost.Text
        novired("POM_KANTONALNIURED") = txtKantonalniPU.Text
        novired("POM_PERIODOD") = dePeriodOd.EditValue
        novired("POM_PERIODDO") = dePeriodDo.EditValue
        novired("POM_POSLJED") = txtBrojPJ.Text


        novired("POM_BANKA2") = txtBanka2.Text
        novired("POM_BANKARACUN2") = txtRacun2.Text

        novired("POM_BANKA3") = txtBanka3.Text
        novired("POM_BANKARACUN3") = txtRacun3.Text


        novired("POM_RACUNOVODJA") = txtRacunovodja.Text
        novired("POM_RACUNOVODJAADRESA") = txtAdresaRacunovodje.Text
        novired("POM_RACUNOVODJADOZVOLA") = txtBrojDozvole.Text
        novired("POM_RACUNOVODJATELEFON") = txtTelRacunovodje.Text
        novired("POM_RACUNOVODJAJMBG") = txtJMBGRacunovodje.Text


        novired("POM_PUTDOEXCELA") = txtFajlExcel.Text

        ' The new row is added before row 0 is removed. If the table held one row, the new row
        ' becomes row 0.
        DTLoad.Rows.Add(novired)
        DTLoad.Rows.RemoveAt(0)

        ' Only the new row is handed to the save routine, not the whole table.
        classGKDnevni.GodisnjiObrasci_Save(novired)
    End Sub

End Class
