Imports DevExpress.XtraReports.UI

''' <summary>
''' Stampa elektronske KIF knjige iz tabele koju je pripremio GKElektroKUFKIF (kolone kako ih je servis
''' vratio). PodZbir: 1 bez podzbirova, 2 grupisano po vrsti naloga (VN), 3 grupisano po TD.
''' </summary>
Public Class eKIFReport

    Public Sub New(ByVal dtPrenos As DataTable, ByVal PodZbir As Short)
        MyBase.New()
        InitializeComponent()

        txtMojaFirma.Text = GetFirma.FirmaIme
        If dtPrenos Is Nothing Then Exit Sub
        ' The caller disposes its table after the preview opens, so the report keeps a copy.
        Dim dt As DataTable = dtPrenos.Copy
        GKIzvjestajReport.PostaviKolone(PageHeader, Detail, dt, 650)
        Dim grupa As String = If(PodZbir = 2, "VN", If(PodZbir = 3, "TD", ""))
        If grupa <> "" AndAlso dt.Columns.Contains(grupa) Then
            Dim gh As New GroupHeaderBand With {.Name = "GroupHeader1", .HeightF = 22}
            gh.GroupFields.Add(New GroupField(grupa, XRColumnSortOrder.Ascending))
            Dim lbl As New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(0, 0), .SizeF = New SizeF(650, 20), .Font = New Font("Tahoma", 9.0!, FontStyle.Bold)}
            lbl.DataBindings.Add(New XRBinding("Text", Nothing, grupa))
            gh.Controls.Add(lbl)
            Me.Bands.Add(gh)
        End If
        Me.DataSource = dt
    End Sub

End Class
