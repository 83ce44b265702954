' Members of ArtikliForm that its other pieces use but none declares.
Imports System.IO

Partial Public Class ArtikliForm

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

End Class
