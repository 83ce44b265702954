' Shows two linked grids of documents loaded from the CloudAlati service: GCFAZ is filled by
' PopulateFakture and GCPRED by PopulatePredracuni. The chkObrnuto box picks the direction.
' Unchecked, the GCFAZ list loads on its own and the GCPRED list is filtered by the focused GCFAZ
' row; checked, this is reversed. The isLoading flag stops the focus events from starting another
' load while a grid is being refilled.
Imports DevExpress.XtraGrid.Views.Base

Public Class FakturePredacuniKontrola

    ''' <summary>
    ''' Starts True so focus events raised while the form builds its grids do nothing until Load
    ''' finishes.
    ''' </summary>
    Dim isLoading As Boolean = True

    Private Sub FakturePredacuniKontrola_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True

        Resursi()
        ' Fakture must load first, because PopulatePredracuni reads the focused GVFAZ row when
        ' chkObrnuto is unchecked.
        PopulateFakture()
        PopulatePredracuni()

        isLoading = False
    End Sub

    Private Sub Resursi()
        Me.Text = modPomocneFunkcije.LR(75, -1) + "/" + modPomocneFunkcije.LR(76, -1)
        Me.btnIzlaz.Text = modPomocneFunkcije.LR(56, 1)

        Me.colFAZDOK.Caption = modPomocneFunkcije.LR(1203, -1)
        Me.colFAZDATDOK.Caption = modPomocneFunkcije.LR(261, -1)
        Me.colFAZPARTNER.Caption = modPomocneFunkcije.LR(452, -1)
        Me.colFAZSkladiste.Caption = modPomocneFunkcije.LR(1040, -1)

        Me.colPredDOK.Caption = modPomocneFunkcije.LR(1523, -1)
        Me.colPredDatDok.Caption = modPomocneFunkcije.LR(261, -1)
        Me.colPredPartner.Caption = modPomocneFunkcije.LR(452, -1)
        Me.colPredSkladiste.Caption = modPomocneFunkcije.LR(1040, -1)

        Me.chkObrnuto.Text = "Obrnuto"
    End Sub

    Private Sub PopulateFakture()
        SetHourGlass(True)

        Dim DBService As New CloudAlati.CloudAlatiClient
        DBService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        DBService.ClientCredentials.UserName.Password = gAutoLoginPassword
        DBService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim ds As New DataSet

        ' Unchecked sends -100 in place of a row id; checked sends the focused GVPRED row's
        ' colOtacID.
        Dim obrnuto As Integer = 0

        If chkObrnuto.Checked = False Then
            obrnuto = -100
        Else
            obrnuto = Convert.ToInt32(NullToNula(GVPRED.GetFocusedRowCellValue(colOtacID)))

            ' With no usable focused row the id is 0 or below, and it is sent as -1000 instead.
            ' For example, an empty GVPRED gives -1000.
            If obrnuto <= 0 Then obrnuto = -1000

        End If


        Try
            ds = DBService.FakturePredracuni_PopulateFakture(gFirmaGUID, CStr(obrnuto))
            DBService.Close()
        Catch ex As Exception
            DBService.Abort()
            GlobalServiceMessage("FakturePredacuniKontrola-PopulateFakture", ex.ToString)
            ds.Dispose()
            SetHourGlass(False)
            Exit Sub
        End Try

        GCFAZ.DataSource = ds.Tables(0)
        ds.Dispose()
        SetHourGlass(False)

    End Sub

    Private Sub PopulatePredracuni()
        SetHourGlass(True)

        Dim DBService As New CloudAlati.CloudAlatiClient
        DBService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        DBService.ClientCredentials.UserName.Password = gAutoLoginPassword
        DBService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim ds As New DataSet

        Dim obrnuto As Integer = 0

        ' This mirrors PopulateFakture with the condition inverted: the GVFAZ row's colFAZID is
        ' sent only when chkObrnuto is unchecked.
        If chkObrnuto.Checked = True Then
            obrnuto = -100
        Else
            obrnuto = Convert.ToInt32(NullToNula(GVFAZ.GetFocusedRowCellValue(colFAZID)))

            If obrnuto <= 0 Then obrnuto = -1000

        End If


        Try
            ds = DBService.FakturePredracuni_PopulatePredracuni(gFirmaGUID, CStr(obrnuto))
            DBService.Close()
        Catch ex As Exception
            DBService.Abort()
            GlobalServiceMessage("FakturePredacuniKontrola-PopulatePredracuni", ex.ToString)
            ds.Dispose()
            SetHourGlass(False)
            Exit Sub
        End Try

        GCPRED.DataSource = ds.Tables(0)
        ds.Dispose()
        SetHourGlass(False)
    End Sub

    Private Sub GVFAZ_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVFAZ.FocusedRowChanged
        If isLoading = True Then Exit Sub
        If chkObrnuto.Checked = True Then Exit Sub

        ' Binding new data to GCPRED can move focus and raise GVPRED_FocusedRowChanged, so the
        ' flag is raised first to keep that handler from reloading.
        isLoading = True
        PopulatePredracuni()
        isLoading = False
    End Sub

    Private Sub GVPRED_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GVPRED.FocusedRowChanged
        If isLoading = True Then Exit Sub
        ' Only the checked mode makes GCFAZ depend on the GVPRED selection.
        If chkObrnuto.Checked = False Then Exit Sub

        isLoading = True
        PopulateFakture()
        isLoading = False
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub chkObrnuto_CheckedChanged(sender As Object, e As EventArgs) Handles chkObrnuto.CheckedChanged
        If isLoading = True Then Exit Sub
        isLoading = True

        ' The independent list loads first so the dependent list can read its newly focused row.
        If chkObrnuto.Checked = True Then
            PopulatePredracuni()
            PopulateFakture()
        Else
            PopulateFakture()
            PopulatePredracuni()
        End If

        isLoading = False
    End Sub
End Class
