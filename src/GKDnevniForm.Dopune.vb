' Members of GKDnevniForm that its other pieces use but none declares.
Imports System.IO

Partial Public Class GKDnevniForm

    ''' <summary>
    ''' Restores the grid layout saved in putDoXML and the window's size, place and start position
    ''' (keys "UserID|FormName|Setting"); a missing setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        GCC.ForceInitialize()
        GView.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry screen for a new posting: 0 the journal entry (Prosireni: the extended
    ''' entry), 1 a cash-desk order, 2 an entry by a posting scheme, 3 continuing the current
    ''' order, 4 a real-estate entry, 5 the Galrania entry. Nothing is opened while an archived
    ''' year is shown.
    ''' </summary>
    Private Sub Novi(ByVal Vrsta As Short, ByVal Prosireni As Boolean)
        If myPRIKAZ = 1 Then
            Return
        End If

        Select Case Vrsta
            Case 1
                Dim fBL As New GKSingleBLForm
                fBL.MdiParent = Me.MdiParent
                fBL.Show()
            Case 2
                Dim fShema As New GKSingleShemaForm
                fShema.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fShema.BrojStavki = GView.RowCount
                fShema.IsNew = True
                fShema.NastavakNaloga = False
                fShema.MdiParent = Me.MdiParent
                fShema.Show()
            Case 4
                Dim fReal As New GKSingleReal
                fReal.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fReal.BrojStavki = GView.RowCount
                fReal.IsNew = True
                fReal.NastavakNaloga = False
                fReal.MdiParent = Me.MdiParent
                fReal.Show()
            Case 5
                Dim fGalrania As New GKSingleGalrania
                fGalrania.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fGalrania.BrojStavki = GView.RowCount
                fGalrania.IsNew = True
                fGalrania.NastavakNaloga = False
                fGalrania.MdiParent = Me.MdiParent
                fGalrania.Show()
            Case Else
                fGKSingle = New GKSingleForm
                fGKSingle.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
                fGKSingle.BrojStavki = GView.RowCount
                fGKSingle.IsNew = True
                fGKSingle.NastavakNaloga = (Vrsta = 3)
                fGKSingle.isGalraniaFlex = Prosireni
                fGKSingle.MdiParent = Me.MdiParent
                fGKSingle.Show()
        End Select
    End Sub

    ''' <summary>Opens the focused posting in the entry screen; nothing while an archived year is shown.</summary>
    Private Sub Izmjeni()
        If myPRIKAZ = 1 Then
            Return
        End If
        If GView.FocusedRowHandle < 0 Then Exit Sub

        fGKSingle = New GKSingleForm
        fGKSingle.PopulateGKDnevniCallback = New PopulateGKDnevniDelegat(AddressOf PopulateTLV_GRID_Callback)
        fGKSingle.BrojStavki = GView.RowCount
        fGKSingle.MojID = GView.GetRowCellValue(GView.FocusedRowHandle, colGKM_ID)
        fGKSingle.IsNew = False
        fGKSingle.NastavakNaloga = False
        fGKSingle.MdiParent = Me.MdiParent
        fGKSingle.Show()
    End Sub

    ''' <summary>
    ''' The services of the journal: 0 creating a posting scheme, 1 closing entries, 2 reposting,
    ''' 3 importing bank statements; each opens its own screen beside this one.
    ''' </summary>
    Private Sub Servisi(ByVal Vrsta As Short)
        Select Case Vrsta
            Case 0
                Dim fShema As New GKSchemeKnjizenjaForm
                fShema.MdiParent = Me.MdiParent
                fShema.Show()
            Case 1
                ' The closing-entries screen is not known (no screen of that name in the tree).
            Case 2
                Dim fPreknjizavanje As New GKPreknjizavanje
                fPreknjizavanje.MdiParent = Me.MdiParent
                fPreknjizavanje.Show()
            Case 3
                Dim fImport As New GKImportIzvoda
                fImport.MdiParent = Me.MdiParent
                fImport.Show()
        End Select
    End Sub

End Class
