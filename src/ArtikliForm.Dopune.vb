' Members of ArtikliForm that its other pieces use but none declares.
Imports System.IO

Partial Public Class ArtikliForm

    ' The article kinds as ART_VRSTA and RGVrsta hold them (the codes of their LR captions).
    Private Const artMaterijal As Short = 346
    Private Const artUsluga As Short = 347
    Private Const artPosebneUsluge As Short = 348

    ''' <summary>
    ''' Restores the grid layout saved in putDoXML and the window's size, place and start position
    ''' (keys "UserID|FormName|Setting"); a missing setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        GControl.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Saves the grid layout to putDoXML and the window's size and place (start position Manual).</summary>
    Private Sub SaveUserSettings()
        GView.SaveLayoutToXml(putDoXML)

        Dim UserSettingSize As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSettingSize.SettingName = "Size"
        UserSettingSize.Value1 = Me.ClientSize.Width
        UserSettingSize.Value2 = Me.ClientSize.Height
        GetUser.UserSettings.Save(UserSettingSize, GetUser.UserID & "|" & Me.Name.ToString & "|Size")

        Dim UserSettingLocation As New classUserSettings(GetUser.UserID, Me.Name.ToString)
        UserSettingLocation.SettingName = "Location"
        UserSettingLocation.Value1 = Me.Location.X
        UserSettingLocation.Value2 = Me.Location.Y
        GetUser.UserSettings.Save(UserSettingLocation, GetUser.UserID & "|" & Me.Name.ToString & "|Location")

        Dim UserSettingsStartUp As New classUserSettings(GetUser.UserID, Me.Name.ToString())
        UserSettingsStartUp.SettingName = "StartUp"
        UserSettingsStartUp.Value1 = CStr(0)
        UserSettingsStartUp.Value2 = CStr(0)
        GetUser.UserSettings.Save(UserSettingsStartUp, GetUser.UserID & "|" & Me.Name.ToString & "|StartUp")
    End Sub

    ''' <summary>Deletes the saved layout and closes the form, so it opens with the default layout next time.</summary>
    Private Sub DeleteUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        File.Delete(putDoXML)
        Me.Close()
    End Sub

    ''' <summary>Fills an MRU box with the values the articles already use in one column, each once, sorted.</summary>
    Private Sub PopulateMRUIzArtikala(ByVal mru As DevExpress.XtraEditors.MRUEdit, ByVal kolona As String)
        mru.Properties.Items.Clear()
        Dim vrijednosti As New SortedSet(Of String)
        For Each r As DataRow In classArtikal.cacheArtikli.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            If NullToPrazno(r(kolona)).Trim <> "" Then vrijednosti.Add(NullToPrazno(r(kolona)).Trim)
        Next
        For Each v As String In vrijednosti
            mru.Properties.Items.Add(v)
        Next
    End Sub

    Private Sub PopulateMRUMarka()
        PopulateMRUIzArtikala(MRUMarka, "ART_MARKA")
    End Sub

    Private Sub PopulateMRURang()
        PopulateMRUIzArtikala(MRURang, "ART_RANG")
    End Sub

    Private Sub PopulateMRUBrend()
        PopulateMRUIzArtikala(mruBrend, "ART_BREND")
    End Sub

    Private Sub PopulateMRUZamjenski()
        PopulateMRUIzArtikala(mruZamjenski, "ART_ZAMJENSKI")
    End Sub

    ''' <summary>
    ''' Shows the customs tariff's name for the code; an unknown code opens the tariff lookup (a
    ''' cancelled lookup clears the code), as KalkulacijeForm does.
    ''' </summary>
    Private Sub txtCarinskaTarifa_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtCarinskaTarifa.LostFocus
        If Not String.IsNullOrEmpty(txtCarinskaTarifa.Text) Then
            Dim cCarinskaTar As New classCarinskeTarife(txtCarinskaTarifa.Text)
            If Not String.IsNullOrEmpty(cCarinskaTar.CT_NAZIV) Then
                lbnCarinskaTarifa.Text = cCarinskaTar.CT_NAZIV
            Else
                Dim BB As New CarinskeTarifeForm()
                BB.PosiljalacVrijednost = txtCarinskaTarifa.Text
                Select Case txtCarinskaTarifa.Text.Substring(0, 1)
                    Case "/"
                        BB.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*"
                        BB.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-"
                        BB.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else
                        BB.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select
                BB.SetTarifeCallBack = AddressOf CarinskaTarifaCallback
                If BB.ShowDialog() <> DialogResult.OK Then
                    txtCarinskaTarifa.Text = String.Empty
                    lbnCarinskaTarifa.Text = String.Empty
                End If
                BB.Close()
                BB.Dispose()
            End If
            cCarinskaTar.Dispose()
        Else
            lbnCarinskaTarifa.Text = String.Empty
        End If
    End Sub

    Private Sub CarinskaTarifaCallback(ByVal str1 As String, ByVal str2 As String, ByVal Iznos As Decimal)
        txtCarinskaTarifa.Text = str1
        lbnCarinskaTarifa.Text = str2
    End Sub

End Class
