Partial Public Class MainForm

    ''' <summary>
    ''' The program's start: the language items and the ribbon's texts, then the start of work in a
    ''' company, the same one a company switch runs.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MeLoading = True
        ' The language the menu saved for the next start (Jeziki_ItemClick); Bosanski as that menu's default.
        gLanguage = If(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\" & gRegistryName, "Language", Nothing), "Bosanski")
        PostaviJezikeUMeniju()
        Resursi()
        PrijavaUFirmu()
        MeLoading = False
    End Sub

    ''' <summary>
    ''' Shows each ribbon page only to a user whose menu right in company gFirmaGUID allows it.
    ''' DefinicijaPravaPoLicenci runs after it and hides the pages of modules without a licence.
    ''' </summary>
    Friend Sub DefinicijaPravaPoMenijima()
        With GetUser.UserRights(gFirmaGUID)
            RibonAplikacije.Pages(rpGK.Text).Visible = .mnuGK <> 0
            RibonAplikacije.Pages(rpFU.Text).Visible = .mnuTravel <> 0
            RibonAplikacije.Pages(rpVP.Text).Visible = .mnuVP <> 0
            RibonAplikacije.Pages(rpMP.Text).Visible = .mnuMP <> 0
            RibonAplikacije.Pages(rpPRO.Text).Visible = .mnuPRO <> 0
            RibonAplikacije.Pages(rpSiS.Text).Visible = .mnuSS <> 0
            RibonAplikacije.Pages(rpPLACE.Text).Visible = .mnuPlate <> 0
            RibonAplikacije.Pages(rpSIF.Text).Visible = .mnuSIF <> 0
            RibonAplikacije.Pages(rpALATI.Text).Visible = .mnuAlati <> 0
            RibonAplikacije.Pages(rpWEB.Text).Visible = .mnuWeb <> 0
            RibonAplikacije.Pages(rpHOTEL.Text).Visible = .mnuHotel <> 0
            RibonAplikacije.Pages(rpREAL.Text).Visible = .mnuReal <> 0
            RibonAplikacije.Pages(rpBuild.Text).Visible = .mnuBuild <> 0
            RibonAplikacije.Pages(rpSERVISI.Text).Visible = .mnuAutoServis <> 0
        End With
    End Sub

    ''' <summary>
    ''' Applies the rights by function to the commands of a report menu, and of the menus inside it.
    ''' </summary>
    Private Sub DefinicijaPravaPoFunkcijiIzvjestaji(ByVal vBarSubItem As DevExpress.XtraBars.BarSubItem)
        For Each vBarItemLink As DevExpress.XtraBars.BarItemLink In vBarSubItem.ItemLinks
            If TypeOf vBarItemLink.Item Is DevExpress.XtraBars.BarSubItem Then
                DefinicijaPravaPoFunkcijiIzvjestaji(CType(vBarItemLink.Item, DevExpress.XtraBars.BarSubItem))
            End If
            DefinicijaPravaPoFunkcijiStavka(vBarItemLink)
        Next
    End Sub

End Class
