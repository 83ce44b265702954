Imports System.ComponentModel
Imports DevExpress.XtraPrinting.Native
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.ServiceModel

Imports LineWin.CloudRM

Public Class RMStanjeMaterijala
    Public Sub New(ByVal Sklad As Short, naDan As DateTime, WithDnevna As Boolean, VrstaJM As Short)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim NDS As DataSet = New DataSet("Izvjestaji1")

        With New CloudRMClient

            .ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            .ClientCredentials.UserName.Password = gAutoLoginPassword
            .Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Dim sErrorMessage As String = ""
            ' The warehouse object is created before the call so its name is available for the
            ' subtitle. It is disposed on every exit path, including both early exits.
            Dim tklSad = New classSklad(Sklad)

            Try
                ' The service reports failures through sErrorMessage instead of throwing. A
                ' non-empty message leaves the report unpopulated.
                NDS = .Report_StanjeMaterijala(gFirmaGUID, gLanguage, Sklad, naDan, WithDnevna, VrstaJM, sErrorMessage)
                .Close()

                If Not String.IsNullOrEmpty(sErrorMessage) Then
                    WarningMessage(sErrorMessage)
                    tklSad.Dispose()
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a faulted WCF channel cannot be closed
                ' normally.
                .Abort()
                GlobalServiceMessage("RMStanjeMaterijalaReport", ex.ToString())
                tklSad.Dispose()
                Exit Sub
            End Try


            ' Existing tables are cleared and a copy is added, so the report keeps its data after
            ' NDS is disposed on the next lines.
            RmIzvjestaji1.Tables.Clear()
            RmIzvjestaji1.Tables.Add(NDS.Tables("RobnoTablica").Copy)
            NDS.Dispose()


            txtTitle.Text = LR(1617).ToUpper
            txtSubTitle.Text = LR(1040) + ": " & Sklad & " - " + tklSad.NazivSkladista + "   " + LR(104) + ":" + FormatDateTime(naDan, vbShortDate)

            lblSifra.Text = LR(181) '"Šifra"
            lblKatBr.Text = LR(340) '"Kat.Br" 
            lblNaziv.Text = LR(1118) '"Naziv" 
            lblStanje.Text = LR(921) + " " + LR(1342)   '"Stanje neutrošeno"


            lblPUK.Text = LR(1371)  ' JIBPDV 
            lblUlaz.Text = LR(921)  '"Ulaz"
            lblUtroseno.Text = LR(2172)  '"Utroseno" 
            lblNeutroseno.Text = LR(1619)  '"Neutroseno" 
            lblRaspolozivno.Text = LR(2252)  '"Raspolozivno"

            FixedResursi()

            ' Stavio u code behind reporta, da bi se update-ao globalni parametar gK 
            fldUlaz_Stanje.DataBindings(0).FormatString = "{0:n" & gK & "}"
            ' These format strings are set at run time so the current gK applies. For example, gK
            ' = 2 gives "{0:n2}", printing 1234.5 as 1,234.50 in an en-US culture.
            fldFC_Ulaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
            fldZav_Utoseno.DataBindings(0).FormatString = "{0:n" & gK & "}"
            flsUdio_Neutroseno.DataBindings(0).FormatString = "{0:n" & gK & "}"
            fldIzlaz_Raspolozivno.DataBindings(0).FormatString = "{0:n" & gK & "}"


            tklSad.Dispose()

            ' Runs after the labels above, so it overrides the default stock heading. Values
            ' outside 1 to 4 keep that default.
            Select Case VrstaJM
                Case 1
                    lblStanje.Text = LR(778) + " " + LR(783) ' Stanje u kg X
                Case 2
                    lblStanje.Text = LR(824) + " " + LR(783)  ' Stanje u tonama x 
                Case 3
                    lblStanje.Text = LR(1779) '"kom"
                    ' For one specific company JIB the heading becomes "m2" instead of the pieces
                    ' label.
                    If GetFirma.JIB = "4202001540005" Then
                        lblStanje.Text = "m2"
                    End If
                Case 4
                    lblStanje.Text = LR(2038)  ' Stanje m2 za četverouglasto stanje....
            End Select

        End With
    End Sub

#Region "Fiksni Resursi"

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The current timestamp is appended only when the company enables dates on documents. The
        ' user always appears as first name plus surname initial.
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now()
        Else
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If
    End Sub
#End Region

End Class
