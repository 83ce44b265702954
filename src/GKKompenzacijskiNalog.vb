''' <summary>
''' Lets the user choose a voucher type, number, date and partner type, then passes them to
''' classGKDnevni.Kompenzacijski_Nalog. On load, captions come from LR, both lookups are filled, and
''' the date is set to today. The create button passes the editors' current values as they stand,
''' then closes the form.
''' </summary>
Public Class GKKompenzacijskiNalog

    Private Sub GKKompenzacijskiNalog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Resursi()
        Call PopulateLookupVN()
        Call PopulateLookupTipPartnera()
        Me.deDatumNaloga.EditValue = FMDT(Now, DateFormat.ShortDate)

    End Sub

    Private Sub Resursi()

        Me.Text = LR(3148, -1)
        Me.btnKreirajNalog.Text = LR(457, 0)
        Me.btnIzlaz.Text = LR(56, 1)
        Me.lblVN.Text = LR(171, -1)
        Me.lblBrojNaloga.Text = LR(455, -1)
        Me.lblDatumNaloga.Text = LR(443, -1)
        Me.lblTipPartnera.Text = LR(257, -1)
        Me.GCFinNalog.Text = LR(2130, -1)

    End Sub

    Private Sub PopulateLookupVN()

        Me.LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(True, False)
        Me.LookUpVN.Properties.ValueMember = "VM"
        Me.LookUpVN.Properties.DisplayMember = "DM"
        ' Only the DM column is shown; VM is the value kept in EditValue.
        Dim Kolona As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489, -1), 100)
        Me.LookUpVN.Properties.Columns.Add(Kolona)

    End Sub
    Private Sub PopulateLookupTipPartnera()

        Dim Tabela As New DataTable
        Dim Red As DataRow
        Tabela.Columns.Add("VM", GetType(System.String))
        Tabela.Columns.Add("DM", GetType(System.String))


        ' This row is also the default selection, so "SVI" is passed on unchanged as the partner
        ' type unless the user picks another row.
        Red = Tabela.NewRow
        Red("DM") = "SVI"
        Red("VM") = "SVI"
        Tabela.Rows.Add(Red)


        Red = Tabela.NewRow
        Red("DM") = LR(254, -1)
        ' Each value is the same number as the LR key used for its caption, held as a string.
        Red("VM") = "254"
        Tabela.Rows.Add(Red)

        Red = Tabela.NewRow
        Red("DM") = LR(255, -1)
        Red("VM") = "255"
        Tabela.Rows.Add(Red)

        Red = Tabela.NewRow
        Red("DM") = LR(256, -1)
        Red("VM") = "256"
        Tabela.Rows.Add(Red)

        Me.cboTipPartnera.Properties.DataSource = Tabela
        Me.cboTipPartnera.Properties.ValueMember = "VM"
        Me.cboTipPartnera.Properties.DisplayMember = "DM"
        ' Unlike the voucher lookup, this column's header is the literal text "DM".
        Dim Kolona As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
        Me.cboTipPartnera.Properties.Columns.Add(Kolona)
        Me.cboTipPartnera.EditValue = "SVI"

    End Sub
    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click

        Me.Close()

    End Sub
    Private Sub btnKreirajNalog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKreirajNalog.Click

        Call classGKDnevni.Kompenzacijski_Nalog(CStr(Me.LookUpVN.EditValue), Me.txtBrojNaloga.Text, CDate(Me.deDatumNaloga.EditValue), CStr(Me.cboTipPartnera.EditValue))
        ' If the call above throws, this line is not reached and the form stays open.
        Me.Close()

    End Sub
End Class
