''' <summary>
''' Stablo grupa artikala po kategorijama (opcija "Stablo" grupa artikala): kategorija
''' (AGP_KATEGORIJA) je cvor, njene grupe (AGP_ID - AGP_NAZIV) su listovi; podaci iz
''' classArtikliKategorije.cacheGrupeArtikala. Neaktivne grupe su sive.
''' </summary>
Public Class KategorijeDrvoForm

    Private Sub KategorijeDrvoForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(56, 1)
        PopulateTree()
    End Sub

    Friend Sub PopulateTree()
        ' BeginUpdate and EndUpdate stop repainting while the whole tree is rebuilt; if the cache
        ' is Nothing the tree is left empty.
        tvKategorije.BeginUpdate()
        tvKategorije.Nodes.Clear()
        If classArtikliKategorije.cacheGrupeArtikala IsNot Nothing Then
            Dim dv As New DataView(classArtikliKategorije.cacheGrupeArtikala)
            ' The sort sets the display order of categories and of the groups under each one;
            ' category nodes are still found by key, so unsorted rows would not create duplicates.
            dv.Sort = "AGP_KATEGORIJA, AGP_NAZIV"
            For Each r As DataRowView In dv
                Dim Kategorija As String = NullToPrazno(r("AGP_KATEGORIJA")).Trim
                ' Rows with a null or blank category are collected under one "-" node.
                If Kategorija = "" Then Kategorija = "-"
                Dim Cvor As TreeNode
                ' The category text is the node key, so each category gets only one node, and
                ' every later group with the same category joins it.
                If tvKategorije.Nodes.ContainsKey(Kategorija) Then
                    Cvor = tvKategorije.Nodes(Kategorija)
                Else
                    Cvor = tvKategorije.Nodes.Add(Kategorija, Kategorija)
                End If
                ' The leaf's key is AGP_ID and its text is the ID, a dash, then the name.
                Dim List As TreeNode = Cvor.Nodes.Add(NullToPrazno(r("AGP_ID")), NullToPrazno(r("AGP_ID")) & " - " & NullToPrazno(r("AGP_NAZIV")))
                ' A null AGP_AKTIVNO counts as 0, so such groups are also shown in gray.
                If NullToNula(r("AGP_AKTIVNO")) = 0 Then List.ForeColor = Color.Gray
            Next
            dv.Dispose()
        End If
        tvKategorije.EndUpdate()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateTree()
    End Sub

    Private Sub btnRazvij_Click(sender As Object, e As EventArgs) Handles btnRazvij.Click
        tvKategorije.ExpandAll()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
