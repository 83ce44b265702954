' Shows the current firm's AMI devices in a DevExpress grid, loaded from the CloudRMServisi8 web
' service, and lets the user delete a device or edit its name and user. On load it sets the
' captions, fills the grid and, if the caller set prosljedjeniAndroidID, opens the edit panel on
' the matching row. Delete acts on the focused row, while Enter or a double-click opens the edit
' panel and stores that row in indexRow. Saving calls the service first and then copies the new
' values into the row in indexRow, so the grid changes only when the service reports success.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ServiceModel

Public Class CRMAMIUredjaji
    'indexRow je globalni brojač
    'koji nam govori koji je uređaj izabran
    'za izmjene. 
    Private indexRow As Integer
    ''' <summary>
    ''' Set by the calling code before the form loads; a non-blank Android ID makes the load handler
    ''' open that device for editing.
    ''' </summary>
    Friend prosljedjeniAndroidID As String


    Private Sub CRMAMIUredjaji_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RESURSI()
        ' The grid must be filled before the next call, because that call searches the grid rows
        ' for the passed Android ID.
        PopulateGrid()
        'Provjeravamo da li sledi izmjena prosljedjenog AndroidID uređaja
        ProvjeriMoguLiIzmjenitiProsljedjeniUredjaj()
    End Sub

    Private Sub RESURSI()
        btnZatvori.Text = modPomocneFunkcije.LR(56, 0) 'zatvori
        lblTIP.Text = modPomocneFunkcije.LR(3356, -1) 'AMI uređaji
        lblUkupno.Text = modPomocneFunkcije.LR(557, -1)       'Ukupno:
        lblUkupno.Text = lblUkupno.Text & " AMI: " & CStr(CInt(GL_EMI))
        lblAndroidID.Text = "Android ID"
        lblNaziv.Text = LR(336, -1)      'Naziv
        lblKorisnik.Text = "Korisnik"
        btnClose.Text = LR(15, 0)      'Close
        btnSnimi.Text = LR(162, 0)      'Snimi
    End Sub

    Private Sub PopulateGrid()
        Dim AWSC8 As New CloudRMServisi8.CloudRMServisi8Client
        AWSC8.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        AWSC8.ClientCredentials.UserName.Password = gAutoLoginPassword
        AWSC8.Endpoint.Address = New EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi8"))
        Dim ds As New DataSet("AMI")
        Try
            ' Only the first table of the returned DataSet is bound. On failure the grid keeps its
            ' previous data source and the error goes to GlobalServiceMessage.
            ds = AWSC8.ListaAMIUredjaja(gFirmaGUID)
            AWSC8.Close()
            GCUredjaji.DataSource = ds.Tables(0)
        Catch ex As Exception
            AWSC8.Abort()
            GlobalServiceMessage("AMIUredjaji", ex.ToString)
        End Try
    End Sub

    Private Sub gvUredjaji_KeyDown(sender As Object, e As KeyEventArgs) Handles gvUredjaji.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                Brisi()
            Case Keys.Enter
                Izmjeni()
        End Select
    End Sub

    Private Sub gvUredjaji_RowClick(sender As Object, e As RowClickEventArgs) Handles gvUredjaji.RowClick
        ' Only left-button double-clicks count; a negative row handle means the click did not land
        ' on a data row.
        If e.Button = MouseButtons.Left And e.Clicks >= 2 Then
            If e.RowHandle >= 0 Then  'Ovo je kad smo kliknuli na sami grid tj redove a ne na kolonu
                'ovo je reakcija na kliknuti red
                Izmjeni()
            End If
        End If
    End Sub

    Private Sub ProvjeriMoguLiIzmjenitiProsljedjeniUredjaj()
        If String.IsNullOrWhiteSpace(prosljedjeniAndroidID) Then
            Exit Sub
        End If
        Dim aView As ColumnView = CType(GCUredjaji.FocusedView, ColumnView)
        aView.BeginUpdate()
        Dim rowHandle As Integer = -1
        Dim clmn As DevExpress.XtraGrid.Columns.GridColumn
        clmn = aView.Columns("AMI_ANDROIDID")
        Try
            ' The search starts from handle -1. A miss returns Integer.MinValue, and a thrown
            ' exception is ignored; both leave -1, so neither opens the panel.
            rowHandle = aView.LocateByValue(rowHandle, clmn, prosljedjeniAndroidID)
            If rowHandle = Integer.MinValue Then
                rowHandle = -1
            End If
        Catch ex As Exception

        End Try
        aView.EndUpdate()

        If rowHandle = -1 Then
            'Nije pronadjen android ID koji je prosljedjene formi za editovanje
        Else
            ' Remembering the row here lets btnSnimi_Click write the saved values back to this
            ' row.
            indexRow = rowHandle
            txtAndroidID.Text = CStr(gvUredjaji.GetRowCellValue(rowHandle, colAMI_ANDROIDID))
            txtNaziv.Text = NullToPrazno(gvUredjaji.GetRowCellValue(rowHandle, colAMI_NAZIV))
            txtKorisnik.Text = NullToPrazno(gvUredjaji.GetRowCellValue(rowHandle, colAMI_KORISNIK))
            gcUredjaj.Visible = True
            txtNaziv.Focus()
            txtNaziv.SelectAll()
        End If
    End Sub

    Private Sub Izmjeni()
        ' Negative handles are not data rows, so there is nothing to edit.
        If gvUredjaji.FocusedRowHandle < 0 Then Exit Sub
        indexRow = gvUredjaji.FocusedRowHandle
        txtAndroidID.Text = CStr(gvUredjaji.GetRowCellValue(gvUredjaji.FocusedRowHandle, colAMI_ANDROIDID))
        txtNaziv.Text = NullToPrazno(gvUredjaji.GetRowCellValue(gvUredjaji.FocusedRowHandle, colAMI_NAZIV))
        txtKorisnik.Text = NullToPrazno(gvUredjaji.GetRowCellValue(gvUredjaji.FocusedRowHandle, colAMI_KORISNIK))
        gcUredjaj.Visible = True
        txtNaziv.Focus()
        txtNaziv.SelectAll()
    End Sub

    Private Sub Brisi()
        Dim deleteRow As Integer
        ' Only these two handles are rejected; any other focused handle reaches the lookup below.
        If (gvUredjaji.FocusedRowHandle = Integer.MinValue) Or (gvUredjaji.FocusedRowHandle = -2147483646) Then
            Exit Sub
        End If
        Dim AMIUredjajID As String = CStr(gvUredjaji.GetRowCellValue(gvUredjaji.FocusedRowHandle, colAMI_ANDROIDID))
        deleteRow = 0
        Dim cancel As Boolean = False
        ' A blank or null ID skips both the confirmation and the service call, so cancel stays
        ' False and the grid is untouched.
        If AMIUredjajID <> "" Then
            ShowYesNo(modPomocneFunkcije.LR(2362, -1) & " " & AMIUredjajID, "", LR(21, -1), False)
            ' ShowYesNo reports the user's answer through the global gYesNo, which is read right
            ' after the call.
            If gYesNo = ENUM_YES_NO.NO Then
                Exit Sub
            End If
            deleteRow = gvUredjaji.FocusedRowHandle
            cancel = BrisiUredjaj(AMIUredjajID)
        End If

        ' cancel holds the service result, so the row leaves the grid only after a confirmed
        ' delete. Focus then moves to the previous row, for example to handle 2 after deleting
        ' handle 3. Deleting handle 0 leaves focus as the grid sets it.
        If cancel Then
            gvUredjaji.DeleteRow(deleteRow)
            If deleteRow > 0 And gvUredjaji.RowCount > 0 Then
                gvUredjaji.ClearSelection()
                gvUredjaji.SelectRow(deleteRow - 1)
                gvUredjaji.FocusedRowHandle = deleteRow - 1
            End If
        End If
    End Sub

    Private Function BrisiUredjaj(uredjajID As String) As Boolean
        Dim retVal As Boolean = True
        Dim AWSC8 As New CloudRMServisi8.CloudRMServisi8Client
        AWSC8.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        AWSC8.ClientCredentials.UserName.Password = gAutoLoginPassword
        AWSC8.Endpoint.Address = New EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi8"))
        Try
            ' The result is whatever the service returns; any exception turns it into False and
            ' aborts the client instead of closing it.
            retVal = AWSC8.BrisiAMIUredjaj(gFirmaGUID, uredjajID)
            AWSC8.Close()
        Catch ex As Exception
            retVal = False
            AWSC8.Abort()
            GlobalServiceMessage("AMIUredjaji-Brisi", ex.ToString)
        End Try

        Return retVal
    End Function

    Private Function SnimiUredjaj() As Boolean
        Dim retVal As Boolean = True
        Dim AWSC8 As New CloudRMServisi8.CloudRMServisi8Client
        AWSC8.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        AWSC8.ClientCredentials.UserName.Password = gAutoLoginPassword
        AWSC8.Endpoint.Address = New EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi8"))
        Try
            ' The Android ID in the read-only flow identifies the device, and the name and user
            ' are sent exactly as typed.
            retVal = AWSC8.SnimiAMIUredjaj(gFirmaGUID, txtAndroidID.Text, txtNaziv.Text, txtKorisnik.Text)
            AWSC8.Close()
        Catch ex As Exception
            retVal = False
            AWSC8.Abort()
            GlobalServiceMessage("AMIUredjaji-Brisi", ex.ToString)
        End Try
        Return retVal
    End Function

    Private Sub btnZatvori_Click(sender As Object, e As EventArgs) Handles btnZatvori.Click
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Hides the edit panel without saving; the grid keeps its old values.
        gcUredjaj.Visible = False
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If SnimiUredjaj() Then
            ' Writes to the row captured when editing began, not the currently focused row. On
            ' failure the panel stays open and the message below is shown instead.
            gvUredjaji.SetRowCellValue(indexRow, colAMI_NAZIV, txtNaziv.Text)
            gvUredjaji.SetRowCellValue(indexRow, colAMI_KORISNIK, txtKorisnik.Text)
            gcUredjaj.Visible = False
        Else
            lblPoruka.Text = "Nije uspjelo snimanje uređaja."
            lblPoruka.Visible = True
        End If
    End Sub
End Class
