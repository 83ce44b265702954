''' <summary>
''' Dokumenti iz Temp foldera: lista dokumenata koji su prethodno podignuti (ili skenirani) u Temp
''' folder document managera (classDocumentManager.ListByIndexTablebyFolder). Prenesi premjesta
''' izabrani dokument u folder vrste Vrsta pod imenom DocID + ekstenzija (MoveDocument), daje mu
''' opis NoviOpis (UpdateOpis) i javlja pozivaocu kroz SetDocCallback (DocID, "Folder/Ime").
''' </summary>
Public Class DocManUploadTempForm

    Friend NoviOpis As String = ""
    Friend Vrsta As Short = DOCPARENT.RobnoMaterijalno
    Friend DocID As Integer = 0
    Friend SetDocCallback As SetPartnerDelegat = Nothing

    Private Const TempFolder As String = "Temp"

    Private Sub DocManUploadTempForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblOpis.Text = NoviOpis
        btnIzlaz.Text = LR(15, 0)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        GControl.DataSource = classDocumentManager.ListByIndexTablebyFolder(TempFolder)
        btnPrenesi.Enabled = (GView.RowCount > 0)
        btnPregled.Enabled = (GView.RowCount > 0)
    End Sub

    ''' <summary>The folder the documents of this kind are kept in, as classDocumentManager.Browse names it.</summary>
    Friend Shared Function FolderZaVrstu(ByVal v As Short) As String
        Select Case v
            Case 0
                Return "Firma"
            Case 1
                Return "GlavnaKnjiga"
            Case 2
                Return "RobnoMaterijalno"
            Case 5
                Return "StalnaSredstva"
            Case 7
                Return "Ugovori"
            Case 99
                Return "Tenderi"
            Case 100
                Return "Artikli"
            Case 200
                Return "Partneri"
            Case 300
                Return "Skladista"
            Case 400
                Return "Temp"
            Case Else
                Return "GlavnaKnjiga"
        End Select
    End Function

    ''' <summary>
    ''' Moves the focused Temp document to its document and hands the new pointer back. Returns the
    ''' pointer, or "" when nothing was moved.
    ''' </summary>
    Friend Function Prenesi() As String
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing OrElse DocID = 0 Then Return ""
        Dim ime As String = NullToPrazno(red("Naziv"))
        Dim folder As String = FolderZaVrstu(Vrsta)
        Dim novoIme As String = DocID & IO.Path.GetExtension(ime)

        Dim greska As String = classDocumentManager.MoveDocument(TempFolder & "/" & ime, folder & "/" & novoIme, True)
        If Not String.IsNullOrWhiteSpace(greska) Then Return ""

        If NoviOpis <> "" Then classDocumentManager.UpdateOpis(folder, novoIme, NoviOpis)

        Dim noviDoc As String = folder & "/" & novoIme
        If SetDocCallback IsNot Nothing Then SetDocCallback.Invoke(CStr(DocID), noviDoc)
        Return noviDoc
    End Function

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        SetHourGlass(True)
        Dim noviDoc As String = Prenesi()
        SetHourGlass(False)
        If noviDoc <> "" Then
            Sviraj("SNIMI")
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        ' SourceID -1 keeps the chosen file's own name in Temp.
        Dim rez As String = classDocumentManager.Browse(DOCPARENT.Temp, -1, NoviOpis)
        If Not String.IsNullOrWhiteSpace(rez) AndAlso Not rez.StartsWith("ERROR:") Then PopulateGrid()
    End Sub

    Private Sub btnPregled_Click(sender As Object, e As EventArgs) Handles btnPregled.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        classDocumentManager.Open(TempFolder & "/" & NullToPrazno(red("Naziv")))
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then btnPrenesi.PerformClick()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
