' Builds a printable DevExpress report for one record identified by ZagID, filled from a single
' call to the CloudServisiVozila web service. The constructor runs in a fixed order: fetch the
' data, load it into DS_VozilaReport1 as DT_RadniNalog, set translated captions, choose the title
' and signature lines, then load a header image from the user's Documents folder. The third
' argument selects the layout. With 0, the title uses SEZ_BROJ. With -1, the detail band and page
' header are hidden. Any other value puts IZDATNICA in the title, followed by SEZ_BROJ in
' parentheses.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.IO
Imports DevExpress.Utils

Public Class VozilaRadniNalogReport

    Public Sub New(ByVal ZagID As Integer, ByVal VS As Short, Optional ByVal Izdatnica_Nula_RN_MinusJedan_Prijemni As Short = 0)
        MyBase.New()
        InitializeComponent()


        Dim dtReports = New DataTable
        Dim ws = New CloudServisiVozila.CloudServisiVozilaClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudServisiVozila"))

        Dim RegistracijaKm As Integer = 0
        Dim Mjerenje As Integer = 0
        Dim Relacija As Integer = 0
        Dim StanjeKm As Integer = 0

        Try
            ' RegistracijaKm, Mjerenje and Relacija start at 0 and are passed into the call. Only
            ' the first table of the returned DataSet is used. It is copied so the report data
            ' stays usable after the client is closed.
            dtReports = ws.Report_RadniNalog(gFirmaGUID, ZagID, Izdatnica_Nula_RN_MinusJedan_Prijemni, gLanguage, gServisiVozilaObjekatID, RegistracijaKm, Mjerenje, Relacija).Tables(0).Copy
            ws.Close()
        Catch ex As Exception
            ' On failure the channel is aborted rather than closed, and the exception text is put
            ' in the title. Exit Sub then skips all captions and data loading, so the report shows
            ' only the error.
            ws.Abort()
            txtTitle.Text = ex.ToString
            Exit Sub
        End Try

        Dim KOLICINADEC As Short

        ' The quantity decimals are capped at 3. For example, a gK of 5 gives 3, and a gK of 2
        ' stays 2.
        If gK > 3 Then
            KOLICINADEC = 3
        Else
            KOLICINADEC = gK
        End If

        ' The name is set before copying because Copy keeps it, and the report's bindings expect a
        ' table named DT_RadniNalog. Clearing first removes any table already in the dataset.
        dtReports.TableName = "DT_RadniNalog"
        DS_VozilaReport1.Tables.Clear()
        DS_VozilaReport1.Tables.Add(dtReports.Copy)

        dtReports.Dispose()

        lblNarucilac.Text = LR(1190, -1) + ":"
        lblVozilo.Text = LR(648, -1) + ":"
        lblDatum.Text = LR(261, -1) + ":"
        lblVozac.Text = LR(367, -1) + ":"
        lblDatumUgradnje.Text = LR(2944, -1) + ":"
        lblGodinaProizvodnje.Text = LR(2936, -1) + ":"
        lblKubikaza.Text = LR(2937, -1) + " cm3:"
        lblSnaga.Text = LR(2938, -1) + " kW:"
        lblMjesta.Text = LR(2939, -1) + ":"
        lblObilk.Text = LR(2935, -1) + ":"
        lblVrsta.Text = LR(350, -1) + ":"
        lblServiser.Text = LR(1409, -1) + ":"

        lblSifra.Text = LR(181, -1)
        lblNaziv.Text = LR(336, -1)
        lblJM.Text = LR(1073, -1)
        lblKol.Text = LR(929, -1)
        lblSerBr.Text = LR(1273, -1)
        lblVrstaServisa.Text = LR(2968, -1)
        lblIzdatnica.Text = LR(1425, -1)

        lblDiz.Text = LR(3188, -1)

        ' When VS is 2, StanjeKm takes Mjerenje; otherwise it takes RegistracijaKm. StanjeKm then
        ' chooses both the classSklad instance and the header image file name.
        If VS = 2 Then
            txtVelMal.Text = LR(86, -1) + ":"
            StanjeKm = Mjerenje
        Else
            txtVelMal.Text = LR(73, -1) + ":"
            StanjeKm = RegistracijaKm
        End If

        ' The title number needs at least one row. When no rows came back, the titles are set
        ' without numbers, but the signature captions stay the same for each mode.
        If dtReports.Rows.Count > 0 Then
            If Izdatnica_Nula_RN_MinusJedan_Prijemni = 0 Then
                txtTitle.Text = LR(1423, -1) + ":" & dtReports.Rows(0)("SEZ_BROJ")

                txtPotpis1.Text = LR(708, -1) + ":"
                txtPotpis2.Text = LR(1190, -1) + ":"
                txtPotpis3.Text = LR(1424, -1) + ":"
            ElseIf Izdatnica_Nula_RN_MinusJedan_Prijemni = -1 Then
                txtTitle.Text = LR(1220, -1) + ":" & dtReports.Rows(0)("SEZ_BROJ")

                txtPotpis1.Text = LR(2987, -1) + ":"
                txtPotpis2.Text = ""
                txtPotpis3.Text = LR(2737, -1) + ":"
            Else
                txtTitle.Text = LR(1425, -1) + ":" & dtReports.Rows(0)("IZDATNICA") & "  (" & dtReports.Rows(0)("SEZ_BROJ") & ")"

                txtPotpis1.Text = LR(2987, -1) + ":"
                txtPotpis2.Text = ""
                txtPotpis3.Text = LR(2737, -1) + ":"
            End If
        Else
            If Izdatnica_Nula_RN_MinusJedan_Prijemni = 0 Then
                txtTitle.Text = LR(1423, -1)

                txtPotpis1.Text = LR(708, -1) + ":"
                txtPotpis2.Text = LR(1190, -1) + ":"
                txtPotpis3.Text = LR(1424, -1) + ":"
            ElseIf Izdatnica_Nula_RN_MinusJedan_Prijemni = -1 Then
                txtTitle.Text = LR(1220, -1)

                txtPotpis1.Text = LR(2987, -1) + ":"
                txtPotpis2.Text = ""
                txtPotpis3.Text = LR(2737, -1) + ":"
            Else
                txtTitle.Text = LR(1425, -1)

                txtPotpis1.Text = LR(2987, -1) + ":"
                txtPotpis2.Text = ""
                txtPotpis3.Text = LR(2737, -1) + ":"
            End If
        End If

        ' This sits outside the Try below. A StanjeKm above 32767 makes CShort throw, and the
        ' exception leaves the constructor.
        Dim Skladiste As New classSklad(CShort(StanjeKm))

        Dim ms As IO.MemoryStream = New System.IO.MemoryStream
        Dim FullNazSlike As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        If Not (FullNazSlike.EndsWith(Path.DirectorySeparatorChar)) Then
            FullNazSlike = FullNazSlike + Path.DirectorySeparatorChar
        End If

        Try
            ' When SKH_InUse is set, the image name has the form <first 10 chars of
            ' gFirmaGUID>_H_<StanjeKm>, for example ..._H_3_HQ plus the extension. The HQ file is
            ' tried first, and only that file switches the picture to zoom sizing. Otherwise the
            ' name is ..._H plus the extension.
            If Skladiste.SKH_InUse Then
                If File.Exists(FullNazSlike + gFirmaGUID.Substring(0, 10) + "_H_" & StanjeKm & "_HQ" + GetFirma().ImageExtenzija) Then
                    PBTop.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage

                    ms = New IO.MemoryStream(IO.File.ReadAllBytes(FullNazSlike + gFirmaGUID.Substring(0, 10) + "_H_" & StanjeKm & "_HQ" + GetFirma().ImageExtenzija))
                    ms.Position = 0

                ElseIf File.Exists(FullNazSlike + gFirmaGUID.Substring(0, 10) + "_H_" & StanjeKm & GetFirma().ImageExtenzija) Then
                    ms = New IO.MemoryStream(IO.File.ReadAllBytes(FullNazSlike + gFirmaGUID.Substring(0, 10) + "_H_" & StanjeKm & GetFirma().ImageExtenzija))
                    ms.Position = 0
                End If
            Else
                If File.Exists(FullNazSlike + gFirmaGUID.Substring(0, 10) + "_H" + GetFirma().ImageExtenzija) Then
                    ms = New IO.MemoryStream(IO.File.ReadAllBytes(FullNazSlike + gFirmaGUID.Substring(0, 10) + "_H" + GetFirma().ImageExtenzija))
                    ms.Position = 0
                End If
            End If

            ' An empty stream means no file matched, so the picture is left as designed. Any error
            ' here, including a gFirmaGUID shorter than 10 characters, is swallowed so the report
            ' still renders.
            If ms.Length > 0 Then
                PBTop.Image = Image.FromStream(ms)
            End If
        Catch ex As Exception

        End Try

        ' This builds a .NET numeric format such as "{0:n3}", so quantities show the capped number
        ' of decimals with group separators.
        fldKol.DataBindings(0).FormatString = "{0:n" & KOLICINADEC & "}"

        txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma().DatumNaDokumentima Then
            ' The text is the first name, the first letter of the surname and a period. The
            ' current date and time are appended only when the firm's DatumNaDokumentima option is
            ' set.
            txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". " & Now
        Else
            txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". "
        End If

        ' In mode -1 only the remaining bands print, such as the title and signature lines.
        If Izdatnica_Nula_RN_MinusJedan_Prijemni = -1 Then
            Detail.Visible = False
            PageHeader.Visible = False
        End If

        ' The note is chosen by the firm's JIB value.
        If GetFirma.JIB = "4227779040002" Then
            txtFixnaNapomena.Text = "Naručilac svojim potpisom potvrđuje da je pregledom ovog vozila utvrdio da su svi naručeni radovi izvršeni po dogovoru i da na vozilu nema nikakvih naknadnih oštećenja, nedostataka, onečistoća bilo koje vrste prouzročeni radom u servisu."
        Else
            txtFixnaNapomena.Text = "Naručilac svojim potpisom potvrđuje da je pregledom ovog vozila utvrdio da su svi naručeni radovi izvršeni po dogovoru i da na vozilu nema nikakvih naknadnih oštećenja, nedostataka, onečistoća bilo koje vrste prouzročeni radom u servisu."
        End If

    End Sub

End Class
