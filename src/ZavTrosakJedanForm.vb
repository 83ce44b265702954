''' <summary>
''' Shows the DataTable set in xDT in grid GCC, takes the title and captions from LR, and formats
''' and sums the KZ_IZNOS column to gNC decimals.
''' </summary>
Public Class ZavTrosakJedanForm
    ''' <summary>
    ''' Assign this before the form loads, because Load binds it to GCC only once.
    ''' </summary>
    Friend xDT As DataTable

    Private Sub ZavTrosakJedanForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = LR(1221)
        Me.colTRO_NAZIV.Caption = LR(838)
        Me.colKZ_PDV.Caption = LR(202)
        Me.colKZ_IZNOS.Caption = LR(709)

        GCC.DataSource = xDT
    End Sub


    Public Sub New()
        InitializeComponent()


        Me.colKZ_IZNOS.DisplayFormat.FormatString = "n" & gNC
        ' Replaces the first summary item with a Sum that uses the same gNC decimal format as the
        ' cells.
        Me.colKZ_IZNOS.Summary.RemoveAt(0)
        Me.colKZ_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "KZ_IZNOS", "{0:n" & gNC & "}", New Decimal(CType(0, UInteger)))})

    End Sub
End Class
