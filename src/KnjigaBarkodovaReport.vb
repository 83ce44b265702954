' Builds the report's page header and detail columns at runtime over a copy of the given table.
' The copy is named KnjigaBarkodova and bound as the data member, and each column binds to
' "KnjigaBarkodova.<column>".
Imports DevExpress.XtraReports.UI

''' <summary>
''' Knjiga bar kodova: za svaki red tabele (SIFRA, NAZIV, JM, BARKOD) sifra, naziv, jedinica mjere i bar kod,
''' kao crtez (Code128) kad je IsBarCode, inace kao tekst.
''' </summary>
Public Class KnjigaBarkodovaReport

    Public Sub New(ByVal tblShop As DataTable, ByVal IsBarCode As Boolean, ByVal bDodatno As Boolean)
        InitializeComponent()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtTitle.Text = "Knjiga bar kodova"

        Dim ds As New DataSet
        ' Copying leaves the caller's table unchanged and lets it be added to this report's own
        ' DataSet under the new name.
        Dim dt As DataTable = tblShop.Copy
        dt.TableName = "KnjigaBarkodova"
        ds.Tables.Add(dt)
        Me.DataSource = ds
        Me.DataMember = "KnjigaBarkodova"

        Dim x As Single = 0
        ' Each pair is a column name and its width, placed left to right by the running x: SIFRA
        ' 0–120, NAZIV 120–420, JM 420–470, BARKOD 470–727.
        For Each p As String() In {New String() {"SIFRA", "120"}, New String() {"NAZIV", "300"}, New String() {"JM", "50"}, New String() {"BARKOD", "257"}}
            Dim sirina As Single = CSng(p(1))
            Dim naslov As New XRLabel With {.Text = p(0), .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18),
                                            .Borders = DevExpress.XtraPrinting.BorderSide.Bottom}
            PageHeader.Controls.AddRange(New XRControl() {naslov})
            Dim polje As XRControl
            ' Only the BARKOD column, and only when IsBarCode, becomes a Code128 barcode 50 high;
            ' the detail band grows to 54 to fit it, and otherwise stays at its designed height.
            If p(0) = "BARKOD" AndAlso IsBarCode Then
                polje = New XRBarCode With {.Symbology = New DevExpress.XtraPrinting.BarCode.Code128Generator, .AutoModule = True,
                                            .LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 50)}
                Detail.HeightF = 54
            Else
                polje = New XRLabel With {.LocationFloat = New DevExpress.Utils.PointFloat(x, 0), .SizeF = New SizeF(sirina, 18)}
            End If
            ' Text is bound to the column of the same name, so a missing column in tblShop breaks
            ' that binding.
            polje.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "KnjigaBarkodova." & p(0))})
            Detail.Controls.AddRange(New XRControl() {polje})
            x += sirina
        Next
    End Sub

End Class
