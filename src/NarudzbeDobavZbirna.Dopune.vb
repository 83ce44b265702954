' Members of NarudzbeDobavZbirna that its other pieces use but none declares.
Imports System.IO

Partial Public Class NarudzbeDobavZbirna

    ''' <summary>
    ''' Restores the grid layout saved in putDoXML and the window's size, place and start position
    ''' (keys "UserID|FormName|Setting"); a missing setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        GCSta.ForceInitialize()
        GVSta.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The layout options every screen's option box starts with, with this form's icons: LR(61)
    ''' save the layout (floppy), LR(62) back to the default (restore).
    ''' </summary>
    Private Sub PopulateComboOpcije()
        comboOpcije.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(61, -1), 0, 3))
        comboOpcije.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(62, -1), 1, 4))
    End Sub

#Region "Handlers"
    ''' <summary>
    ''' The option box: LR(61) keeps the grid's layout for the next opening (LoadUserSettings reads
    ''' it), LR(62) drops it so the designer's layout comes back; the choice is then cleared so it
    ''' can be made again.
    ''' </summary>
    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged
        If isLoading Then Exit Sub
        Select Case comboOpcije.SelectedIndex
            Case 0
                GVSta.SaveLayoutToXml(putDoXML)
            Case 1
                If File.Exists(putDoXML) Then File.Delete(putDoXML)
        End Select
        isLoading = True
        comboOpcije.SelectedIndex = -1
        isLoading = False
    End Sub
#End Region

End Class
