' Browses and manages the firm's stored documents, and the focused node of the folder tree decides
' what the form shows and allows. IzabraniFolder turns that node into a folder name, or "" for the
' root. PopulateGrid then lists either all documents or only that folder's documents, and enables
' the buttons. Pointer joins the folder with a row's Naziv into "Folder/Ime", so opening, saving,
' describing and deleting work only inside a folder, not in the root view. PrikaziKvotu asks the
' CloudDocumentManager service for used and allowed space, and runs again after load, refresh,
' upload and delete.
Imports System.ServiceModel

''' <summary>
''' Document manager: stablo foldera (classDocumentManager.PopulateTLV) i dokumenti izabranog
''' foldera (ListByIndexTablebyFolder; korijen "Dokumenti" pokazuje sve, ListByIndexTable), s
''' kvotom prostora (KvotaHDD). Upload u izabrani folder, otvaranje, snimanje na disk, izmjena
''' opisa, brisanje i sinhronizacija idu kroz classDocumentManager / CloudDocumentManager.
''' </summary>
Public Class DocumentManager

    ''' <summary>
    ''' The tree is filled and expanded before PopulateGrid, because PopulateGrid reads the focused
    ''' tree node through IzabraniFolder.
    ''' </summary>
    Private Sub DocumentManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        TLV.DataSource = classDocumentManager.PopulateTLV
        TLV.ExpandAll()
        PopulateGrid()
        PrikaziKvotu()
        SetHourGlass(False)
    End Sub

    ''' <summary>The folder of the focused tree node, or "" for the root (all documents).</summary>
    Friend Function IzabraniFolder() As String
        Dim node = TLV.FocusedNode
        ' A missing node or the node with ID 1 counts as the root; NullToNula keeps a null ID from
        ' failing CInt.
        If node Is Nothing OrElse CInt(NullToNula(node.GetValue("ID"))) = 1 Then Return ""
        Return NullToPrazno(node.GetValue("Direktorij"))
    End Function

    Friend Sub PopulateGrid()
        Dim folder As String = IzabraniFolder()
        If folder = "" Then
            Dim iskoristeno As Integer = 0
            GControl.DataSource = classDocumentManager.ListByIndexTable(iskoristeno)
        Else
            GControl.DataSource = classDocumentManager.ListByIndexTablebyFolder(folder)
        End If
        ' The row buttons need a folder because Pointer returns "" in the root view; upload needs
        ' one to pick the document kind.
        Dim ima As Boolean = (GView.RowCount > 0 AndAlso folder <> "")
        btnOtvori.Enabled = ima
        btnSnimiKao.Enabled = ima
        btnOpis.Enabled = ima
        btnBrisi.Enabled = ima
        btnUpload.Enabled = (folder <> "")
    End Sub

    Private Sub PrikaziKvotu()
        ' A fresh client with the auto-login credentials and the configured endpoint is built on
        ' each call.
        Dim cl As New CloudDocumentManager.CloudDocumentManagerClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim iskoristeno As Decimal = 0
        Dim kvota As Decimal = 0
        Try
            ' On success the service fills used and allowed space, for example 12.5 and 100 shown
            ' as "12.50 / 100.00 MB"; on False the label keeps its old text.
            If cl.KvotaHDD(gFirmaGUID, iskoristeno, kvota) Then
                lblKvota.Text = FMDec(iskoristeno, 2) & " / " & FMDec(kvota, 2) & " MB"
            End If
            cl.Close()
        Catch ex As Exception
            ' Abort rather than Close, since Close on a faulted channel throws again.
            cl.Abort()
            GlobalServiceMessage("DocumentManager-KvotaHDD", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' "Folder/Ime" of the focused document, as Open and DownloadDocument take it; "" in the
    ''' all-documents view, whose rows do not say their folder (pick the folder in the tree).
    ''' </summary>
    Private Function Pointer(ByVal red As DataRow) As String
        Dim folder As String = IzabraniFolder()
        If folder = "" Then Return ""
        Return folder & "/" & NullToPrazno(red("Naziv"))
    End Function

    Private Sub TLV_FocusedNodeChanged(sender As Object, e As DevExpress.XtraTreeList.FocusedNodeChangedEventArgs) Handles TLV.FocusedNodeChanged
        PopulateGrid()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
        PrikaziKvotu()
    End Sub

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Dim vrsta As Short
        ' Maps the folder name back to its DOCPARENT kind, the reverse of
        ' DocManUploadTempForm.FolderZaVrstu; the root ("") and any unknown folder end in the
        ' warning.
        Select Case IzabraniFolder()
            Case "Firma" : vrsta = DOCPARENT.Firma
            Case "GlavnaKnjiga" : vrsta = DOCPARENT.GlavnaKnjiga
            Case "RobnoMaterijalno" : vrsta = DOCPARENT.RobnoMaterijalno
            Case "StalnaSredstva" : vrsta = DOCPARENT.StalnaSredstva
            Case "Ugovori" : vrsta = DOCPARENT.Ugovori
            Case "Tenderi" : vrsta = DOCPARENT.Tenderi
            Case "Artikli" : vrsta = DOCPARENT.Artikli
            Case "Partneri" : vrsta = DOCPARENT.Partneri
            Case "Skladista" : vrsta = DOCPARENT.Skladista
            Case "Temp" : vrsta = DOCPARENT.Temp
            Case Else
                WarningMessage(LR(2362, -1))
                Exit Sub
        End Select
        Dim rez As String = classDocumentManager.Browse(vrsta, -1, "")
        ' An empty result or one starting with "ERROR:" means nothing was stored, so the grid and
        ' the quota reload only after a real upload.
        If Not String.IsNullOrWhiteSpace(rez) AndAlso Not rez.StartsWith("ERROR:") Then
            PopulateGrid()
            PrikaziKvotu()
        End If
    End Sub

    Private Sub btnOtvori_Click(sender As Object, e As EventArgs) Handles btnOtvori.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing OrElse Pointer(red) = "" Then Exit Sub
        classDocumentManager.Open(Pointer(red))
    End Sub

    Private Sub GView_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GView.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then btnOtvori.PerformClick()
    End Sub

    Private Sub btnSnimiKao_Click(sender As Object, e As EventArgs) Handles btnSnimiKao.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing OrElse Pointer(red) = "" Then Exit Sub
        Using dlg As New SaveFileDialog
            dlg.FileName = NullToPrazno(red("Naziv"))
            If dlg.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            ' The download happens only after a file name is chosen; a Nothing result writes no
            ' file.
            Dim bajtovi As Byte() = classDocumentManager.DownloadDocument(Pointer(red))
            If bajtovi IsNot Nothing Then IO.File.WriteAllBytes(dlg.FileName, bajtovi)
        End Using
    End Sub

    Private Sub btnOpis_Click(sender As Object, e As EventArgs) Handles btnOpis.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing OrElse Pointer(red) = "" Then Exit Sub
        Dim p As String = Pointer(red)
        Dim noviOpis As String = InputBox(LR(260, -1), Me.Text, NullToPrazno(red("Opis")))
        ' InputBox returns "" on Cancel, so cancelling and clearing the text both leave the
        ' description unchanged.
        If noviOpis = "" Then Exit Sub
        ' The folder is the pointer up to its first slash, e.g. "Ugovori/12.pdf" gives "Ugovori".
        Dim rez As String = classDocumentManager.UpdateOpis(p.Substring(0, p.IndexOf("/")), NullToPrazno(red("Naziv")), noviOpis)
        If rez <> "" Then
            WarningMessage(rez)
        Else
            ' On success the row is updated in place and AcceptChanges clears its modified state,
            ' so the grid shows the new text without a reload.
            red("Opis") = noviOpis
            red.AcceptChanges()
        End If
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing OrElse Pointer(red) = "" Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(red("Naziv")), "", LR(21, -1), False)
        ' ShowYesNo reports the answer through the shared gYesNo, which is read right after it.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Dim p As String = Pointer(red)
        ' The grid and the quota are reloaded whatever DeleteDocument returns.
        classDocumentManager.DeleteDocument(p.Substring(0, p.IndexOf("/")), NullToPrazno(red("Naziv")))
        PopulateGrid()
        PrikaziKvotu()
    End Sub

    Private Sub btnSync_Click(sender As Object, e As EventArgs) Handles btnSync.Click
        SetHourGlass(True)
        ' The wait cursor covers the sync, and only the grid is reloaded afterwards.
        classDocumentManager.SyncDocuments()
        SetHourGlass(False)
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
