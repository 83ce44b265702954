' Members of POSForm that its callers and its other pieces use but none declares.

Partial Public Class POSForm

    ''' <summary>Where a non-fiscal receipt goes (as KomeNarudzba does for an order in TouchPOSForm).</summary>
    Private Enum KomeRacun
        OPOS
        DOS
        Fiskalni
    End Enum

    ''' <summary>Hands text read on another thread (a serial device) to the form's thread.</summary>
    Private Delegate Sub AccessFormMarshalDelegate(ByVal tekst As String)

    ''' <summary>True when the till is opened full-screen (POSKasaPuniEkran) rather than as an MDI child.</summary>
    Private mojPuniEkran As Boolean

    Public Sub New(ByVal PuniEkran As Boolean)
        InitializeComponent()
        mojPuniEkran = PuniEkran
    End Sub

    ''' <summary>Shows the receipt total in the total label.</summary>
    Private Sub PostaviIznos(ByVal iznos As Decimal)
        lblZbir.Text = FormatNumber(iznos, 2)
    End Sub

End Class
