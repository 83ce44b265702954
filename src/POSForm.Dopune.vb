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

    ''' <summary>Sets the walk-in buyer (the company's generic retail partner), as TouchPOSForm does.</summary>
    Private Sub PostaviPraznogKupca()

        ' ovako se postavlja prazan kupac
        If isLoading = True Then
            Exit Sub
        End If

        ' GenerickiPartnerMaloprodaje must exist in cachePartneri, otherwise Rows.Find returns
        ' Nothing and the name lookup throws.
        myKupac.Kupac = GetFirma.GenerickiPartnerMaloprodaje
        myKupac.NazivKupca = CStr(classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV"))
        myKupac.DPOKupac = 0
        myKupac.DrzavaKupac = GetFirma.DrzavaID
        myKupac.KnjigaKIFKupac = "1976"
        myKupac.KontoPar = GetFirma.KontoKupacBHFizicko
        myKupac.KupacUpozorenje = ""

        ' ovdje sada ocitati obrjed i poslati ga u fakturu
        Dim ObrJed As String = CStr(classSklad.cacheSklad.Rows.Find(GetKasa.Skladiste)("SKH_OBRJED"))
        ' The walk-in buyer has no partner unit of its own, so the fallback starts at the
        ' warehouse's SKH_OBRJED.
        If String.IsNullOrEmpty(ObrJed) = True Then
            Dim stepen As String = ""
            ObrJed = classObrJed.GetObrJedPrvuNasilno(stepen)
        End If

        myKupac.ObrJedPartner = ObrJed
        myKupac.Primalac = GetFirma.GenerickiPartnerMaloprodaje
        myKupac.PrimalacOpis = CStr(classPartneri.cachePartneri.Rows.Find(GetFirma.GenerickiPartnerMaloprodaje)("P_NAZIV"))
        ' Fixed placeholder identifiers and address for the walk-in buyer.
        myKupac.JIB = "0000000000000"
        myKupac.PIB = "000000000000"
        myKupac.ZIP = "71000"
        myKupac.Adresa = "Ulica"
        myKupac.Grad = "Sarajevo"
        myKupac.TipPartnera = ""
    End Sub

    ''' <summary>Binds an empty receipt to the grid: the columns of tblRMSta without its rows, as POSFormV3 does.</summary>
    Private Sub BindOsnovniGrid()
        GCC.DataSource = classRMOffLine.cachoRM.Tables("tblRMSta").Clone()
    End Sub

End Class
