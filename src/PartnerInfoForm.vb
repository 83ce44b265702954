' Shows a partner's Dug, Pot and balance amounts in a K group and a D group, fetched from the
' CloudRMServisi3 service. On load the six amount labels are zeroed, captions come from LR, and
' PartnerInfo starts one asynchronous PartnerKratkiInfo call on the shared wSVC client. Its
' completion handler fills the groups the user's GK value allows and shows the result or error
' text in lblTip. Closing the form aborts wSVC.
Imports System
Imports LineWin.CloudRMServisi3
Imports DevExpress.XtraCharts
Imports System.ServiceModel
Imports System.Math

Public Class PartnerInfoForm

    ''' <summary>
    ''' The caller sets both fields before the form loads, because PartnerInfo reads them during
    ''' Load.
    ''' </summary>
    Friend myPosiljalac As modConstants.KarticePosiljalac
    Friend myPartner As String

    ''' <summary>
    ''' WithEvents wires the Completed handler to this one instance.
    ''' </summary>
    Dim WithEvents wSVC As New CloudRMServisi3Client

    Private Sub PartnerInfoForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblTip.Text = String.Empty

        ' These zeros stay visible for any group the GK check skips, and after an error.
        lblKDug.Text = FormatNumber(0, 2)
        lblKPot.Text = FormatNumber(0, 2)
        lblKSal.Text = FormatNumber(0, 2)
        lblDDug.Text = FormatNumber(0, 2)
        lblDPot.Text = FormatNumber(0, 2)
        lblDSal.Text = FormatNumber(0, 2)

        Resursi()

        PartnerInfo()

    End Sub

    Private Sub Resursi()
        Me.Text = "Info"
        btnZatvori.Text = LR(244)
        lblRacuni.Text = LR(1438)
        lblUplate.Text = LR(1430)
        lblSaldo.Text = LR(1431)
        lblKaoKupac.Text = LR(1938)
        lblKaoDobavljac.Text = LR(1939)
    End Sub

    Private Sub PartnerInfo()
        wSVC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        ' KarticaKupca is sent as 1; every other value is sent as 0.
        Dim kartica As Byte
        If Me.myPosiljalac = modConstants.KarticePosiljalac.KarticaKupca Then
            kartica = 1
        Else
            kartica = 0
        End If
        ' Exceptions thrown while starting the call are swallowed here; failures of the call
        ' itself arrive later as e.Error.
        Try
            wSVC.PartnerKratkiInfoAsync(gFirmaGUID, myPartner, kartica, gLanguage, wSVC)
        Catch ex As Exception

        End Try


    End Sub

    Private Sub wSVC_PartnerKratkiInfoCompleted(sender As Object, e As PartnerKratkiInfoCompletedEventArgs) Handles wSVC.PartnerKratkiInfoCompleted

        Dim myErr As String = ""

        Dim tempSVC As CloudRMServisi3Client = CType(e.UserState, CloudRMServisi3Client)

        If wSVC.State = CommunicationState.Faulted Then
            myErr = "Greška u komunikaciji!"
        ElseIf e.Error IsNot Nothing Then
            myErr = e.Error.ToString
        Else
            myErr = e.Result.ToString
            Dim tempGK As Int16
            tempGK = modMain.GetUser.UserRights.Item(gFirmaGUID).GK

            ' GK of 3 or more fills both groups, 2 only D, 1 only K, and below 1 neither; with
            ' kDug 150 and kPot 40, lblKSal shows 110 to two decimals.
            If tempGK >= 3 Then
                lblKDug.Text = FormatNumber(e.kDug, 2)
                lblKPot.Text = FormatNumber(e.kPot, 2)
                lblKSal.Text = FormatNumber(e.kDug - e.kPot, 2)
                lblDDug.Text = FormatNumber(e.dDug, 2)
                lblDPot.Text = FormatNumber(e.dPot, 2)
                lblDSal.Text = FormatNumber(e.dDug - e.dPot, 2)
            ElseIf tempGK = 2 Then
                lblDDug.Text = FormatNumber(e.dDug, 2)
                lblDPot.Text = FormatNumber(e.dPot, 2)
                lblDSal.Text = FormatNumber(e.dDug - e.dPot, 2)
            ElseIf tempGK = 1 Then
                lblKDug.Text = FormatNumber(e.kDug, 2)
                lblKPot.Text = FormatNumber(e.kPot, 2)
                lblKSal.Text = FormatNumber(e.kDug - e.kPot, 2)
            End If

        End If

        lblTip.Text = myErr

    End Sub

    Private Sub PartnerInfoForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Abort ends the client at once, even with the call still pending or the channel faulted.
        wSVC.Abort()

    End Sub

    Private Sub btnZatvori_Click(sender As Object, e As EventArgs) Handles btnZatvori.Click

        Me.Close()

    End Sub

End Class
