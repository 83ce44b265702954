' Posting form for a customer's summary invoice. The caller fills the Friend fields before showing
' it. The user adds the order type, order number, order date, accounts and the update flag. Knjizi
' sends all of these to the service. An empty reply closes the form, and any other reply is shown
' while the form stays open.
Imports System.ServiceModel

''' <summary>
''' Knjizenje zbirne fakture kupca za period (FakturaZbirna_Knjizi): pozivalac daje kupca, period, DPO,
''' dokument, obracunsku jedinicu, skladista, grupe i tipove primalaca; ovdje se upisuju nalog i konta.
''' </summary>
Public Class RMZbirneFaktureKnjiziForm
    Friend myKupac As String
    Friend myodDat As Date
    Friend mydoDat As Date
    Friend myDPO As Date
    Friend myDokument As String
    Friend myObrJed As String
    Friend myNizSkladista As String
    Friend myNizGrupa As String
    Friend myNizTipovaPrimalaca As String
    Friend myPosiljalac As Short

    Private Sub RMZbirneFaktureKnjiziForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        lblNalog.Text = LR(489)
        lueVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(True, False)
        lueVN.Properties.DisplayMember = "DM"
        lueVN.Properties.ValueMember = "VM"
        ' Date.MinValue means the caller left mydoDat unset, so today is used. Otherwise the order
        ' date defaults to the end of the period.
        dtDatNalog.DateTime = If(mydoDat = Date.MinValue, Now.Date, mydoDat)
    End Sub

    ''' <summary>Knjizi zbirnu fakturu; vraca poruku servisa ("" kad je proknjizeno).</summary>
    Friend Function Knjizi() As String
        Dim ws As New CloudRM.CloudRMClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
        ' Knjizi catches nothing. Its exceptions reach btnKnjizi_Click, which shows them and
        ' resets the hourglass.
        Dim sMess As String = ws.FakturaZbirna_Knjizi(gFirmaGUID, myNizSkladista, myKupac, myodDat, mydoDat, myDPO, myDokument, txtKontoPrelazni.Text.Trim, myObrJed,
                                                      NullToPrazno(lueVN.EditValue), txtNalog.Text.Trim, dtDatNalog.DateTime.Date, txtKontoKupca.Text.Trim, txtKIF.Text.Trim,
                                                      myNizGrupa, myNizTipovaPrimalaca, chkUpdatePrelazni.Checked)
        ws.Close()
        ' A null reply becomes "", so "" means the posting succeeded.
        Return NullToPrazno(sMess)
    End Function

    Private Sub btnKnjizi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKnjizi.Click
        ' Both the order type and the order number are required before posting.
        If lueVN.EditValue Is Nothing OrElse txtNalog.Text.Trim = "" Then
            WarningMessage(LR(450, -1) & " / " & LR(489, -1))
            Exit Sub
        End If
        Dim sMess As String
        SetHourGlass(True)
        Try
            sMess = Knjizi()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("FakturaZbirna_Knjizi", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' On a service message the form stays open so the user can correct the input and retry.
        If sMess <> "" Then
            WarningMessage(sMess)
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
