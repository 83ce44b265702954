''' <summary>
''' Lets the user link the barcode in myBarKod to one article chosen from the myArtikli table, which
''' the Load handler binds to the grid, so the caller must set both fields and the refresh callback
''' before the form loads. Saving builds a single ArtBarkodovi row with multiplier 1 and discount 0
''' and hands it to classArtikalBarkodovi.Snimi. It then queues classArtikal.QueueArtikalBarkodovi
''' on the thread pool and calls the callback.
''' </summary>
Public Class PridruzivanjeForm

    Friend myArtikli As DataTable
    Friend myBarKod As String
    Private _RefreshCallback As RefreshDelegat


    Friend WriteOnly Property RefreshCallBack() As RefreshDelegat
        Set(ByVal value As RefreshDelegat)
            _RefreshCallback = value
        End Set
    End Property

    Private Sub PridruzivanjeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Resursi()
        PopulateGrid()
    End Sub

    Private Sub Resursi()
        btnSnimi.Text = LR(162, 0) : btnIzlaz.Text = LR(15, 0)

        colRMS_SIFRA.Caption = LR(181, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_KATBR.Caption = LR(340, -1)

        Me.Text = LR(2207, -1)

    End Sub

    Private Sub PopulateGrid()

        GControl.DataSource = myArtikli

    End Sub


    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click

        ' A focused row handle of Integer.MinValue stops the save and sets DialogResult to None,
        ' so the form stays open.
        If GView.FocusedRowHandle = Integer.MinValue Then Me.DialogResult = DialogResult.None : Exit Sub
        Dim myT As DataTable = New DataTable("ArtBarkodovi")
        myT.Columns.Add("ART_SIFRA", GetType(String))
        myT.Columns.Add("ART_BARKOD", GetType(String))
        myT.Columns.Add("ART_MULTIPLIKATOR", GetType(Decimal))
        myT.Columns.Add("ART_POPUST", GetType(Decimal))
        Dim myR As DataRow = myT.NewRow
        myR("ART_BARKOD") = myBarKod
        myR("ART_MULTIPLIKATOR") = 1
        myR("ART_POPUST") = 0

        myR("ART_SIFRA") = GView.GetFocusedRowCellValue(colRMS_SIFRA)

        Dim myAB As classArtikalBarkodovi = New classArtikalBarkodovi
        myAB.Snimi(True, myR)
        myAB.Dispose()

        Threading.Thread.Sleep(500)

        Threading.ThreadPool.QueueUserWorkItem(AddressOf classArtikal.QueueArtikalBarkodovi, 0)

        ' Both statements after Then run only when a callback is set, so without one the form does
        ' not close with OK.
        If _RefreshCallback IsNot Nothing Then _RefreshCallback() : Me.DialogResult = DialogResult.OK

    End Sub


End Class
