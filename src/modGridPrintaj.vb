''' <summary>
''' Pregled stampe grida (ArrivalForm, HotelStatistikaForm, RealPivotPartnerForm).
''' </summary>
Friend Module modGridPrintaj

    ''' <summary>Opens the print preview of the grid, in the look of the form it stands on.</summary>
    Friend Sub PrintajGrid(ByVal Grid As DevExpress.XtraGrid.GridControl, ByVal Izgled As DevExpress.LookAndFeel.UserLookAndFeel)
        Dim Link As New DevExpress.XtraPrinting.PrintableComponentLink(New System.ComponentModel.Container)
        Link.PrintingSystem = New DevExpress.XtraPrinting.PrintingSystem
        Link.Component = Grid
        Link.CreateDocument()
        Link.ShowRibbonPreview(Izgled)
    End Sub

End Module
