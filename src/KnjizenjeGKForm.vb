Imports System.ServiceModel

''' <summary>
''' Knjizenje dokumenata u glavnu knjigu na nalog (vrsta naloga, broj, datum, opis):
''' myPosiljalac 5 nalog stalnih sredstava iz nizKnjizi (VN, nalog, datum; CloudGK Knjizi_Stalna, s
''' procentima iz myDTPosto), 21 fakture usluga ciji su ID u nizKnjizi (CloudAlati FU_Knjizi).
''' Proknjizeno se vraca pozivaocu kroz SetProknjizenoCallBack kao tabela FIELD1, FIELD2, ...
''' </summary>
Public Class KnjizenjeGKForm

    Friend myPosiljalac As Integer
    Friend nizKnjizi As String()
    Friend mySkladiste As Integer
    Friend isFaktureUsluga As Boolean
    Friend PrijedlogGodine As Integer
    Friend myDTPosto As DataTable
    Private _SetProknjizenoCallBack As KnjizenjeDelegat
    Public WriteOnly Property SetProknjizenoCallBack As KnjizenjeDelegat
        Set(value As KnjizenjeDelegat)
            _SetProknjizenoCallBack = value
        End Set
    End Property

    Private Sub KnjizenjeGKForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        lueVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(True, False)
        lueVN.Properties.ValueMember = "VM"
        lueVN.Properties.DisplayMember = "DM"
        ' The suggested year keeps the order in the document's year.
        If PrijedlogGodine > 0 AndAlso PrijedlogGodine <> Now.Year Then
            deDatNalog.EditValue = New Date(PrijedlogGodine, 12, 31)
        Else
            deDatNalog.EditValue = FMDT(Now, DateFormat.ShortDate)
        End If
        chkSaGK.Checked = True
        chkSaGK.Visible = (myPosiljalac = 5)
        ' A fixed-assets order is posted as it is: its VN, number and date are shown, not entered.
        If myPosiljalac = 5 AndAlso nizKnjizi IsNot Nothing AndAlso nizKnjizi.Length > 2 Then
            lueVN.EditValue = nizKnjizi(0)
            txtNalog.Text = nizKnjizi(1)
            If IsDate(nizKnjizi(2)) Then deDatNalog.EditValue = CDate(nizKnjizi(2))
            For Each c As Control In New Control() {lueVN, txtNalog, deDatNalog, txtOpis}
                c.Enabled = False
            Next
        End If
    End Sub

    ''' <summary>What is posted, as the callers read it back: one row of FIELD1..3 for an order, one FIELD1 row per invoice.</summary>
    Friend Function Proknjizeno() As DataTable
        Dim dt As New DataTable("Proknjizeno")
        If nizKnjizi Is Nothing Then Return dt
        If myPosiljalac = 5 Then
            For i As Integer = 1 To nizKnjizi.Length
                dt.Columns.Add("FIELD" & i, GetType(String))
            Next
            dt.Rows.Add(nizKnjizi)
        Else
            dt.Columns.Add("FIELD1", GetType(String))
            For Each s As String In nizKnjizi
                dt.Rows.Add(s)
            Next
        End If
        Return dt
    End Function

    ''' <summary>Posts through the service; True when it took everything.</summary>
    Friend Function Knjizi() As Boolean
        If myPosiljalac <> 5 AndAlso (NullToPrazno(lueVN.EditValue) = "" OrElse txtNalog.Text.Trim = "" OrElse deDatNalog.Text = "") Then
            WarningMessage("Unesite vrstu naloga, broj i datum naloga.")
            Return False
        End If
        Dim poruka As String = String.Empty
        Dim ok As Boolean = False
        Try
            SetHourGlass(True)
            If myPosiljalac = 5 Then
                Dim xws As New CloudGK.CloudGKClient
                xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                xws.ClientCredentials.UserName.Password = gAutoLoginPassword
                xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
                Dim ds As New DataSet
                ds.Tables.Add(Proknjizeno)
                Dim dsPosto As DataSet = Nothing
                If myDTPosto IsNot Nothing Then
                    dsPosto = New DataSet
                    dsPosto.Tables.Add(myDTPosto.Copy)
                End If
                ok = xws.Knjizi_Stalna(gFirmaGUID, ds, chkSaGK.Checked, dsPosto, poruka)
                xws.Close()
            Else
                Dim xws As New CloudAlati.CloudAlatiClient
                xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                xws.ClientCredentials.UserName.Password = gAutoLoginPassword
                xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
                Dim korisnik As Guid = Guid.Empty
                Guid.TryParse(CStr(GetUser.UserID), korisnik)
                poruka = xws.FU_Knjizi(gFirmaGUID, String.Join(",", nizKnjizi), CStr(lueVN.EditValue), txtNalog.Text.Trim, CDate(deDatNalog.EditValue), txtOpis.Text, korisnik, True)
                xws.Close()
                ok = String.IsNullOrWhiteSpace(poruka)
            End If
        Catch ex As Exception
            GlobalServiceMessage("KnjizenjeGKForm-Knjizi", ex.ToString)
            Return False
        Finally
            SetHourGlass(False)
        End Try
        If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Return ok
    End Function

    Private Sub btnKnjizi_Click(sender As Object, e As EventArgs) Handles btnKnjizi.Click
        If Not Knjizi() Then Exit Sub
        Sviraj("SNIMI")
        If _SetProknjizenoCallBack IsNot Nothing Then _SetProknjizenoCallBack.Invoke(Proknjizeno)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
