' Members of FaktureServisiForm that its other pieces and classRMZag use but none declares.

Partial Public Class FaktureServisiForm

    ''' <summary>
    ''' The active payment methods (VM/DM from the cache), as FaktureForm's payment repository, with
    ''' the warehouse kind's default method chosen.
    ''' </summary>
    Private Sub PopulateLookuNacinPlacanja()
        LookUpNacinPlacanja.Properties.DataSource = classNaciniPlacanja.PopulateRepositoryLookUpNacinPlacanja()
        LookUpNacinPlacanja.Properties.ValueMember = "VM"
        LookUpNacinPlacanja.Properties.DisplayMember = "DM"
        LookUpNacinPlacanja.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "", 100))
        LookUpNacinPlacanja.EditValue = classNaciniPlacanja.VratiDefaultNacinPlacanjaID(myVrstaSkladista)
    End Sub

    ''' <summary>
    ''' The end of a service run on classRMZag's thread: its message is shown and the calling
    ''' screen refreshes the document, as KalkulacijeServisiForm does.
    ''' </summary>
    Public Sub PorukaKraja(ByVal dataTablePrenosa As DataTable, ByVal msg As String)
        If Not String.IsNullOrEmpty(msg) Then MyNotePad(msg)
        If _SetPopulateRMCallBack IsNot Nothing Then _SetPopulateRMCallBack.Invoke(myID)
    End Sub

    ''' <summary>Captions from the same LR texts the order and invoice screens use for these fields.</summary>
    Private Sub Resursi()
        Me.Text = LR(214, -1)
        colRMZ_DOK.Caption = LR(369)
        colRMZ_DATDOK.Caption = LR(261)
        colRMZ_PARTNER.Caption = LR(495) & "#"
        colPARTNERNAZIV.Caption = LR(495)
        colRMZ_OBRJED.Caption = LR(934) & "#"
        lblKupac.Text = LR(495)
        lblDatum.Text = LR(445)
        lblObrJed.Text = LR(932)
        lblNacinPlacanja.Text = LR(1271)
        lblDPO.Text = LR(933)
        lblValuta.Text = LR(710)
        lblSkladiste.Text = LR(1040, -1)
        btnPrev.Text = LR(163, 0)
        btnNext.Text = LR(357, 0)
        btnCancel.Text = LR(15, 0)
    End Sub

End Class
