' Lets the user select several partners in a grid and assigns them to the unit in myObrJed through
' the service. IzabraniPartneri turns the selected grid rows into a one-column DataSet. Pridruzi
' sends it and treats any non-blank reply as a refusal. The save button closes the form only when
' Pridruzi succeeds.
Imports System.ServiceModel

''' <summary>
''' Pridruzuje izabrane partnere (aktivni partneri iz cache-a, classPartneri) obracunskoj jedinici
''' myObrJed kroz CloudSifrarnici ObrJed_DodijeliPartnere.
''' </summary>
Public Class PridruziPartnereObrJedForm

    Friend myObrJed As String = ""

    Private Sub PridruziPartnereObrJedForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        lblObrJed.Text = "Obracunska jedinica: " & myObrJed
        GVPartneri.OptionsSelection.MultiSelect = True
        GCPartneri.DataSource = classPartneri.PopulateGridLINQ()
    End Sub

    ''' <summary>The selected partners' codes (P_SIFRA) as the DataSet the service takes.</summary>
    Friend Function IzabraniPartneri() As DataSet
        Dim dt As New DataTable("Partneri")
        dt.Columns.Add("P_SIFRA", GetType(String))
        ' Handles that yield no data row are skipped, so the table holds one code per real
        ' selected row.
        For Each h As Integer In GVPartneri.GetSelectedRows
            Dim r As DataRow = GVPartneri.GetDataRow(h)
            If r IsNot Nothing Then dt.Rows.Add(NullToPrazno(r("P_SIFRA")))
        Next
        Dim ds As New DataSet
        ds.Tables.Add(dt)
        Return ds
    End Function

    Friend Function Pridruzi() As Boolean
        Dim ds As DataSet = IzabraniPartneri()
        ' An empty unit or an empty selection returns False without calling the service or showing
        ' any message.
        If myObrJed = "" OrElse ds.Tables(0).Rows.Count = 0 Then Return False
        Try
            SetHourGlass(True)
            Dim xws As New CloudSifrarnici.CloudSifrarniciClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
            Dim poruka As String = xws.ObrJed_DodijeliPartnere(gFirmaGUID, myObrJed, ds)
            xws.Close()
            ' The service signals failure by returning text. A blank or Nothing reply means the
            ' partners were assigned.
            If Not String.IsNullOrWhiteSpace(poruka) Then
                WarningMessage(poruka)
                Return False
            End If
            Return True
        Catch ex As Exception
            GlobalServiceMessage("PridruziPartnereObrJedForm-Pridruzi", ex.ToString)
            Return False
        Finally
            ' Finally runs on every exit path, including the returns inside the Try, so the wait
            ' cursor is cleared after success, refusal or exception.
            SetHourGlass(False)
        End Try
    End Function

    Private Sub btnPrenesi_Click(sender As Object, e As EventArgs) Handles btnPrenesi.Click
        If Pridruzi() Then
            Sviraj("SNIMI")
            Close()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
