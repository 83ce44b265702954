' Builds a printed return form for one record: the constructor fetches the record's data from a
' remote service, turns cached warehouse and partner rows into two HTML address blocks, and binds
' the returned table to the report's data set. It then fills the fixed header and footer texts.
' The error message string links the steps: when the service call fails it is set, and every
' data-dependent step is skipped.
Imports DevExpress.XtraReports.UI
Public Class ReversiDOARpt


    ''' <summary>
    ''' REZ_ID is sent to PrintRevers together with the global company GUID to pick the record.
    ''' </summary>
    Public Sub New(ByVal REZ_ID As Integer)

        ' This call is required by the designer.
        InitializeComponent()


        ' An empty message means the service call succeeded, and only then is the report filled
        ' with data.
        Dim ERR_MSG As String = ""
        With New CloudRMServisi7.CloudRMServisi7Client

            .ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            .ClientCredentials.UserName.Password = gAutoLoginPassword


            .Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))

            Dim DS_Revers As New DataSet("DS_UCD1")
            Try
                DS_Revers = .PrintRevers(gFirmaGUID, REZ_ID)
                .Close()
            Catch ex As Exception
                ' Abort rather than Close, because closing a faulted WCF channel throws again.
                .Abort()
                ERR_MSG = ex.Message
                Call GlobalServiceMessage("ReversiDOARpt", ex.ToString)
            End Try
            Dim htmlPartner As String = ""
            If String.IsNullOrEmpty(ERR_MSG) Then

                htmlPartner = ""
                ' Header values come from the first row of the first returned table. The warehouse
                ' is found by primary key in the cached table, and if no row matches, the block
                ' stays empty.
                Dim sklRacunRow As DataRow = classSklad.cacheSklad.Rows.Find(DS_Revers.Tables(0).Rows(0).Item("REZ_SKLADISTE"))
                If Not sklRacunRow Is Nothing Then
                    htmlPartner = "<font face='Tahoma' size='2'>"
                    htmlPartner = htmlPartner & sklRacunRow.Item("SKH_NAZIV") & "</br>"
                    htmlPartner = htmlPartner & sklRacunRow.Item("SKH_ADRESA") & ", " & sklRacunRow.Item("SKH_ZIP") & " " & sklRacunRow.Item("G_GRADIME") & "</br>"
                    htmlPartner = htmlPartner & sklRacunRow.Item("SKH_TEL") & "</br>"
                    htmlPartner = htmlPartner & sklRacunRow.Item("SKH_EMAIL") & "</br>"
                    ' Fax is added only when it is non-blank after NullToPrazno, so a missing fax
                    ' leaves no empty label.
                    If Not String.IsNullOrEmpty(NullToPrazno(sklRacunRow.Item("SKH_FAX"))) Then htmlPartner = htmlPartner & " Fax: " & sklRacunRow.Item("SKH_FAX") & "</br>"
                    htmlPartner = htmlPartner & "</font>"
                End If

                fldSkladisteRTF.Html = htmlPartner

                htmlPartner = ""
                ' The service block is built only when a service partner is set. Otherwise
                ' fldServisRTF gets an empty string.
                If NullToPrazno(DS_Revers.Tables(0).Rows(0).Item("REZ_OVLASTENISERVIS")) <> "" Then
                    Dim sklRow As DataRow = classPartneri.cachePartneri.Rows.Find(DS_Revers.Tables(0).Rows(0).Item("REZ_OVLASTENISERVIS"))
                    If Not sklRow Is Nothing Then
                        htmlPartner = "<font face='Tahoma' size='2'>"
                        htmlPartner = htmlPartner & sklRow.Item("P_NAZIV") & "</BR>"
                        htmlPartner = htmlPartner & sklRow.Item("P_ULICA") & ", " & sklRow.Item("P_ZIP") & " " & sklRow.Item("G_GRADIME") & "</BR>"
                        If Not String.IsNullOrEmpty(NullToPrazno(sklRow.Item("P_TEL"))) Then htmlPartner = htmlPartner & "Tel: " & sklRow.Item("P_TEL") & "</br>"
                        htmlPartner = htmlPartner & sklRow.Item("P_EMAIL") & "</br>"
                        If Not String.IsNullOrEmpty(NullToPrazno(sklRow.Item("P_FAX"))) Then htmlPartner = htmlPartner & " Fax: " & sklRow.Item("P_FAX") & "</br>"
                        htmlPartner = htmlPartner & "</font>"
                    End If
                End If


                fldServisRTF.Html = htmlPartner

                DS_Revers.AcceptChanges()

                DS_UCD1.Tables.Clear()
                ' A copy is added because a DataTable can belong to only one DataSet. This also
                ' lets the source set be disposed right after.
                DS_UCD1.Tables.Add(DS_Revers.Tables("DTRevers").Copy)
                DS_Revers.Dispose()
            End If
        End With

        ' This runs even when the service call failed, so the fixed texts are still printed.
        Call FixedResursi()

        naslov.Text = "DOA OBRAZAC ZA POVRAT ROBE"
        vrstaReversa.Text = "Roba zaprimljena neispravna i nije predmet servisa"

        lblPotpisPosiljaoca.Text = "Za " & GetFirma.FirmaIme

    End Sub
    Private Sub FixedResursi()
        ''ovu metodu pozvati u konstruktoru

        mojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & ", " & GetFirma.ZIP & " " & GetFirma.GradIme & ", Tel:" & GetFirma.Tel
        txtCopyRight.Text = My.Application.Info.Copyright.ToString

        ' The current date and time are appended to the user line only when the company setting
        ' asks for dates on documents.
        If GetFirma.DatumNaDokumentima = True Then
            ' The first letter of the surname is printed as an initial; an empty surname prints none.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub


End Class
