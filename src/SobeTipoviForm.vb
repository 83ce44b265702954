' One form serves room types and, when Kategorije is set, room categories. Each service call picks
' its branch from that flag, so a subclass must set it in its constructor, before Load. Rows are
' read by column position through Polje, not by name. The ID is typed only for a new entry and
' locked once a row is loaded, so an edit cannot change the key sent to the save call.
Imports System.ServiceModel

''' <summary>
''' Tipovi soba hotela: lista kroz TipoviSoba_PopulateGrid, novi i izmjena kroz TipoviSoba_Snimi,
''' brisanje kroz TipoviSoba_Brisi; kategorije soba (SobeKategorijeForm, Kategorije = True) isto kroz
''' KategorijeSoba_*. Polja reda idu redom parametara snimanja (ID, NAZIV, NAZIV2,
''' OPIS, OPIS2, AKTIVNO); prazan odgovor snimanja i brisanja znaci uspjeh.
''' </summary>
Public Class SobeTipoviForm
    ''' <summary>
    ''' True for a new entry. Novi sets it, Izmjeni clears it, and it is sent to the save call.
    ''' </summary>
    Private isNew As Boolean = True
    Private dsMain As New DataSet
    ''' <summary>
    ''' Protected so that SobeKategorijeForm can set it in its constructor. It is read at Load and
    ''' on every service call.
    ''' </summary>
    Protected Kategorije As Boolean = False

    ''' <summary>
    ''' Builds a fresh client per call with the auto-login credentials and the CloudHotel address.
    ''' Each caller closes it.
    ''' </summary>
    Private Function Klijent() As CloudHotel.CloudHotelClient
        Dim xws As New CloudHotel.CloudHotelClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudHotel"))
        Return xws
    End Function

    Private Sub SobeTipoviForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The title uses label 1125 for categories and 2695 for types, the same numbers SobeForm
        ' uses for its category and type labels.
        Me.Text = LR(148) & " - " & LR(If(Kategorije, 1125, 2695), -1) & " (Front Desk:" & gHotel_ObjekatID & ")"
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        lblID.Text = LR(181)
        lblNaziv.Text = LR(336)
        chkAktivno.Text = LR(1920)
        PopulateGrid()
        Novi()
        SetHourGlass(False)
    End Sub

    ''' <summary>Puni grid tipovima soba iz servisa.</summary>
    Friend Sub PopulateGrid()
        Try
            Dim xws = Klijent()
            dsMain = If(Kategorije, xws.KategorijeSoba_PopulateGrid(gFirmaGUID), xws.TipoviSoba_PopulateGrid(gFirmaGUID))
            xws.Close()
        Catch ex As Exception
            ' The prefix is the runtime type name, so the category screen reports as
            ' SobeKategorijeForm-PopulateGrid.
            GlobalServiceMessage(Me.GetType.Name & "-PopulateGrid", ex.ToString)
            Exit Sub
        End Try
        ' The grid keeps its old source when the result is Nothing or has no tables.
        If dsMain IsNot Nothing AndAlso dsMain.Tables.Count > 0 Then GControl.DataSource = dsMain.Tables(0)
    End Sub

    Private Shared Function Polje(ByVal Red As DataRow, ByVal Index As Integer) As Object
        ' A position past the last column gives Nothing: index 5 of a five-column table, for
        ' example.
        If Red Is Nothing OrElse Index >= Red.Table.Columns.Count Then Return Nothing
        Return Red(Index)
    End Function

    Private Sub Novi()
        isNew = True
        txtID.Text = "" : txtNaziv.Text = "" : txtNaziv2.Text = "" : txtOpis.Text = "" : txtOpis2.Text = ""
        chkAktivno.Checked = True
        txtID.Enabled = True
        txtID.Focus()
    End Sub

    ''' <summary>Prenosi izabrani red u polja za izmjenu.</summary>
    Private Sub Izmjeni()
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Exit Sub
        isNew = False
        txtID.Text = NullToPrazno(Polje(Red, 0))
        txtNaziv.Text = NullToPrazno(Polje(Red, 1))
        txtNaziv2.Text = NullToPrazno(Polje(Red, 2))
        txtOpis.Text = NullToPrazno(Polje(Red, 3))
        txtOpis2.Text = NullToPrazno(Polje(Red, 4))
        ' The sixth column is the active flag, and any nonzero value checks the box.
        chkAktivno.Checked = (NullToNula(Polje(Red, 5)) <> 0)
        txtID.Enabled = False
    End Sub

    Friend Function Snimi() As Boolean
        ' Only ID and name are required; txtNaziv2, txtOpis and txtOpis2 may stay empty.
        If txtID.Text.Trim = "" OrElse txtNaziv.Text.Trim = "" Then
            WarningMessage(LR(176) & vbCrLf & " - " & lblID.Text & vbCrLf & " - " & lblNaziv.Text)
            Return False
        End If
        Dim vrati As String
        Try
            Dim xws = Klijent()
            If Kategorije Then
                ' The ID is trimmed, the texts go as typed, active goes as 1 or 0, and the hotel
                ' object goes last.
                vrati = xws.KategorijeSoba_Snimi(gFirmaGUID, isNew, txtID.Text.Trim, txtNaziv.Text, txtNaziv2.Text, txtOpis.Text, txtOpis2.Text, CShort(If(chkAktivno.Checked, 1, 0)), gHotel_ObjekatID)
            Else
                vrati = xws.TipoviSoba_Snimi(gFirmaGUID, isNew, txtID.Text.Trim, txtNaziv.Text, txtNaziv2.Text, txtOpis.Text, txtOpis2.Text, CShort(If(chkAktivno.Checked, 1, 0)), gHotel_ObjekatID)
            End If
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType.Name & "-Snimi", ex.ToString)
            Return False
        End Try
        ' A nonempty reply is the refusal text, and the editor keeps its values.
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        Sviraj("STAVKA")
        PopulateGrid()
        Novi()
        Return True
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return False
        ' The key is the text of the first column, the same value the save call took as ID.
        Dim ID As String = NullToPrazno(Polje(Red, 0))
        ShowYesNo(LR(2362, -1) & " " & ID & " - " & NullToPrazno(Polje(Red, 1)), "", LR(21, -1), False)
        ' Only an explicit NO cancels; any other answer deletes.
        If gYesNo = ENUM_YES_NO.NO Then Return False
        Dim vrati As String
        Try
            Dim xws = Klijent()
            vrati = If(Kategorije, xws.KategorijeSoba_Brisi(gFirmaGUID, ID), xws.TipoviSoba_Brisi(gFirmaGUID, ID))
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType.Name & "-Brisi", ex.ToString)
            Return False
        End Try
        ' A refusal is shown, and the grid is not reloaded.
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        PopulateGrid()
        Novi()
        Return True
    End Function

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        ' Negative handles, such as group rows, are skipped.
        If e.RowHandle >= 0 Then Izmjeni()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
