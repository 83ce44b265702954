' Shows a yearly review for a range of year-months, for one worker or all. myPosiljalac selects
' the source: 1 calls UgovoriOD_GodisnjiFBH_Novi, and any other value calls PMIP1024_Izvjestaj
' with the Zbirno flag. GodinaMjesec turns each year and month pair into one number. Load reads
' myPosiljalac for the title and the checkbox visibility, so it has to be set before the form
' loads.
Imports System.ServiceModel

''' <summary>
''' Godisnji pregled za period (godina i mjesec od-do), za jednog ili sve radnike: myPosiljalac 0
''' plate (SolreRel PMIP1024_Izvjestaj, zbirno ili po radniku), 1 ugovori o djelu
''' (UgovoriOD_GodisnjiFBH_Novi). Tabela s izvozom u Excel.
''' </summary>
Public Class PlateupitnaGodForm
    ''' <summary>
    ''' 1 means contracts; 0 and every other value take the payroll branch, but chkZbirno is shown
    ''' only for 0.
    ''' </summary>
    Friend myPosiljalac As Integer

    Private Sub PlateupitnaGodForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        Text = If(myPosiljalac = 1, "Godisnji pregled ugovora", "Godisnji pregled plata")
        chkZbirno.Visible = (myPosiljalac = 0)
        seGodinaOd.EditValue = Now.Year
        seMjesecOd.EditValue = 1
        seGodinaDo.EditValue = Now.Year
        ' By default the range covers month 1 through month 12 of the current year.
        seMjesecDo.EditValue = 12
    End Sub

    ''' <summary>Year and month as the service takes them, e.g. 2026 and 3 give 202603.</summary>
    Private Shared Function GodinaMjesec(ByVal Godina As Object, ByVal Mjesec As Object) As Integer
        ' Year times 100 plus month; an empty editor counts as 0, so an empty month gives
        ' year*100, which is lower than month 1 of that year.
        Return CInt(NullToNula(Godina)) * 100 + CInt(NullToNula(Mjesec))
    End Function

    Friend Sub PopulateGrid()
        Dim poruka As String = String.Empty
        Dim od As Integer = GodinaMjesec(seGodinaOd.EditValue, seMjesecOd.EditValue)
        Dim doM As Integer = GodinaMjesec(seGodinaDo.EditValue, seMjesecDo.EditValue)
        Try
            SetHourGlass(True)
            Dim clPlateClnt = New SolreRel.SolreRelClient
            clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
            clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
            Dim ds As DataSet
            If myPosiljalac = 1 Then
                ' The worker text is trimmed and passed as it is, including when it is empty.
                ds = clPlateClnt.UgovoriOD_GodisnjiFBH_Novi(gFirmaGUID, od, doM, txtRadnik.Text.Trim, poruka)
            Else
                ' chkZbirno.Checked is read even when Load has hidden the box.
                ds = clPlateClnt.PMIP1024_Izvjestaj(gFirmaGUID, od, doM, txtRadnik.Text.Trim, chkZbirno.Checked, poruka)
            End If
            clPlateClnt.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
            ' A null result or one with no tables leaves the previous grid contents in place.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCPregled.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("PlateupitnaGodForm-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        Export_GV_Excel(GVPregled, "GodisnjiPregled")
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
