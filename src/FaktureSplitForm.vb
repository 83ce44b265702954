Public Class FaktureSplitForm
    ''' <summary>
    ''' Header ID passed with the chosen row IDs to classRMZag.CijepanjeDokumenta, so it must be set
    ''' before Save is clicked.
    ''' </summary>
    Friend MyZagID As Integer
    ''' <summary>
    ''' Bound as the grid's data source in PopulateGrid, and each row needs an RMS_ID column for
    ''' Kreiraj to read.
    ''' </summary>
    Friend MyStaDT As DataTable

    ''' <summary>
    ''' When set, it receives the new document ID as a string and True after a split; when Nothing,
    ''' the form just closes.
    ''' </summary>
    Friend MyCallBack As GenericSaveDelegat = Nothing
    Private selektiranO As GridCheckMarkSelection
#Region "INIT"

    Private Sub FaktureSplitForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Resursi()
        PopulateGrid()
    End Sub

    Private Sub Resursi()

        Text = LR(3003, -1)
        lblTIP.Text = LR(3004, -1)
        btnOtkazi.Text = LR(15, 0)
        btnSave.Text = LR(508, 0)


        colRMS_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(338, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colRMS_POPUSTRACUNICA.Caption = LR(1819, -1)
        colRMS_POPUSTOPIS.Caption = LR(1182, -1)


        colRMS_IZLAZ.Caption = LR(929, -1)
        colRMS_NC.Caption = LR(1081, -1)
        colRMS_MARZA.Caption = LR(1035, -1)
        colRMS_VPC.Caption = LR(1995, -1)
        colRMS_MPC.Caption = LR(1998, -1)
        colRMS_POPUSTPOS.Caption = LR(1077, -1) & " %"
        colRMS_POPUSTV.Caption = LR(1077, -1)

        colRMS_POREZ.Caption = LR(823, -1)
        colRMS_IZLAZVPV.Caption = LR(2031, -1)
        colRMS_IZLAZMPV.Caption = LR(2032, -1)
        colVS.Caption = LR(2637, -1)


        colAGP_NAZIV.Caption = LR(341, -1)
        colRMS_GARANCIJA.Caption = LR(345, -1)
        colRMS_TARIFA.Caption = LR(200, -1)

        colART_ZAMJENSKI.Caption = LR(2636, -1)
        colART_PROIZVID.Caption = LR(344, -1)


    End Sub

    Private Sub PopulateGrid()
        GCSta.DataSource = MyStaDT
        ' Adds the check-mark column to GVSta, places it first at a fixed 30 width and turns
        ' filtering off for it.
        selektiranO = New GridCheckMarkSelection(GVSta, False)
        selektiranO.CheckMarkColumn.VisibleIndex = 0
        selektiranO.CheckMarkColumn.Width = 30
        selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
        selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
        selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
    End Sub

#End Region

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Kreiraj()

    End Sub

    ''' <summary>
    ''' Joins the RMS_ID of each checked grid row into one comma list, so IDs 5 and 9 give "5,9",
    ''' then splits the MyZagID document by it.
    ''' </summary>
    Private Sub Kreiraj()

        Dim SelectedCount As Integer
        Dim i As Integer
        Dim idStavki$ = ""
        Dim NewFakID As Integer = 0

        SelectedCount = selektiranO.SelectedCount
        ' With nothing checked, it warns, puts focus back on the grid and leaves the form open.
        If SelectedCount = 0 Then
            WarningMessage(String.Format("{0} - {1}", LR(175, -1), Text))
            GCSta.Focus()
            GCSta.Select()
            Return
        End If

        Dim row As DataRow
        ' Walks the view's rows by row index and reads each check cell from the view.
        For i = 0 To GVSta.RowCount - 1

            row = GVSta.GetDataRow(i)

            Dim SELVALUE As Object = GVSta.GetRowCellValue(i, "CheckMarkSelection")
            If SELVALUE IsNot Nothing AndAlso CBool(SELVALUE) = True Then
                If idStavki = "" Then
                    idStavki = row.Item("RMS_ID")
                Else
                    idStavki = idStavki & "," & row.Item("RMS_ID")
                End If
            End If
        Next

        ' Catches the case where SelectedCount was nonzero but the loop found no checked row.
        If idStavki = "" Then
            WarningMessage(String.Format("{0} - {1}", LR(175, -1), Text))
            GCSta.Focus()
            GCSta.Select()
            Return
        End If

        NewFakID = classRMZag.CijepanjeDokumenta(MyZagID, idStavki)

        If MyCallBack IsNot Nothing Then
            Sviraj("SNIMI")
            MyCallBack.Invoke(CStr(NewFakID), True)
        End If

        ' The form closes whether or not a callback was set.
        Close()



    End Sub
End Class
