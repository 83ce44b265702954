' Members of FaktureSchedule that its other pieces use but none declares.

Partial Public Class FaktureSchedule

    ''' <summary>
    ''' Loads the invoice templates of the warehouse for the chosen code at once, then binds and
    ''' focuses them as the background load does (UpdateGridZagThreadSafe).
    ''' </summary>
    Private Sub PopulateGridZaglavlja()
        SetHourGlass(True)
        dtZag = classSCHZag.PopulateGridZagSch(_Konto, NullToPrazno(cboSifra.EditValue))
        UpdateGridZagThreadSafe()
    End Sub

    ''' <summary>
    ''' The lines of one template, from the service operation PopulateGridSchSta, handed to
    ''' PopulateGridStaPrekoKlaseCallBack as the other loaders do.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        SetHourGlass(True)
        Dim myDT As DataTable = Nothing
        Dim sMessage As String = String.Empty
        Dim c As New CloudRM4.CloudRM4Client
        c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        c.ClientCredentials.UserName.Password = gAutoLoginPassword
        c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))
        Try
            myDT = c.PopulateGridSchSta(gFirmaGUID, ZagID, sMessage)
            c.Close()
        Catch ex As Exception
            c.Abort()
            GlobalServiceMessage("FaktureSchedule-PopulateGridStavke", ex.ToString)
        End Try
        If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        If myDT Is Nothing Then myDT = New DataTable
        PopulateGridStaPrekoKlaseCallBack(myDT, sMessage)
    End Sub

    ''' <summary>A template can always be added; changing one needs a header, changing a line needs a line.</summary>
    Private Sub ButtonsEnabled(ByVal myPozivalac As String)
        btnNovoZaglavlje.Enabled = True
        btnIzmjeniZaglavlje.Enabled = GVZag.RowCount > 0
        btnNovaStavka.Enabled = GVZag.RowCount > 0
        btnIzmjeniStavku.Enabled = GVSta.RowCount > 0
    End Sub

    ''' <summary>The title (kept in NaslovForme for the list print header) as the menu item that opens the screen: LR(75) and "Template".</summary>
    Private Sub Resursi()
        NaslovForme = LR(75, -1) & " Template"
        Me.Text = NaslovForme
    End Sub

#Region "Handlers"
    ''' <summary>The templates of the warehouse chosen in the tree, with that warehouse's rights.</summary>
    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        If isLoading OrElse TLV.FocusedNode Is Nothing Then Exit Sub
        _Konto = CShort(TLV.FocusedNode.GetDisplayText(tlvSKL_ID))
        PostaviPravo(_Konto)
        PopulateGridZagPrekoKlase()
    End Sub

    Private Sub GVZagGVSta_MouseDown(sender As Object, e As MouseEventArgs) Handles GVZag.MouseDown, GVSta.MouseDown
        FaktureForm.PokaziMenuKolona(CType(sender, DevExpress.XtraGrid.Views.Grid.GridView), e)
    End Sub
#End Region

End Class
