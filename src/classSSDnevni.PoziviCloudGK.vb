Imports System.ServiceModel

''' <summary>
''' The fixed-asset journal's service calls (the *_Stalna operations of CloudGK): lines and tree of
''' the journal, deletes, reversal, depreciation and write-off journals, the service lists and the
''' loans (reversi) of small inventory.
''' </summary>
Partial Public Class classSSDnevni

    Private Shared Function GK() As CloudGK.CloudGKClient
        Dim client As New CloudGK.CloudGKClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Return client
    End Function

    Private Shared Function Sifrarnici() As CloudSifrarnici.CloudSifrarniciClient
        Dim client As New CloudSifrarnici.CloudSifrarniciClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Return client
    End Function

    ''' <summary>The first table of a data set, or an empty table.</summary>
    Private Shared Function PrvaTablica(ByVal ds As DataSet) As DataTable
        If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return New DataTable
        Return ds.Tables(0)
    End Function

    ''' <summary>The lines of a journal (Knjizeno: 0 all, else posted only).</summary>
    Friend Shared Function PopulateGrid(ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte) As DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            PopulateGrid = PrvaTablica(client.PopulateGrid_Stalna(gFirmaGUID, VN, Nalog, Godina, Knjizeno))
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSSDnevni-PopulateGrid", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The journals for the tree: iVrsta 0 the daily journal, 1 the months of a year.</summary>
    Friend Shared Function PopulateTreeListView(ByVal Vrsta As Short, ByVal Mjesec As Short, ByVal Godina As Short) As DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = String.Empty
            PopulateTreeListView = PrvaTablica(client.PopulateTreeListView_Stalna(gFirmaGUID, Vrsta, Mjesec, Godina, sMessage))
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSSDnevni-PopulateTreeListView", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The journals of a period (yyyyMM).</summary>
    Friend Shared Function PopulateGridNaloga(ByVal Period As String) As DataSet
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = String.Empty
            PopulateGridNaloga = client.PopulateGridNaloga_Stalna(gFirmaGUID, Period, sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSSDnevni-PopulateGridNaloga", ex.ToString)
            Return New DataSet
        End Try
    End Function

    ''' <summary>Deletes a journal; the service's message is added to Poruka.</summary>
    Friend Shared Function BrisiNalog(ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef Poruka As String) As Boolean
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = String.Empty
            BrisiNalog = client.BrisiNalog_Stalna(gFirmaGUID, VN, Nalog, Godina, sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then Poruka &= sMessage
        Catch ex As Exception
            client.Abort()
            Poruka &= ex.Message
            Return False
        End Try
    End Function

    ''' <summary>Deletes the listed lines ("1,2,3"); isDDC when one of them has an archived document.</summary>
    Friend Shared Function BrisiStavku(ByVal Stavke As String, ByVal isDDC As Boolean, ByRef Poruka As String) As Boolean
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = String.Empty
            BrisiStavku = client.BrisiStavku_Stalna(gFirmaGUID, Stavke, isDDC, sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then Poruka &= sMessage
        Catch ex As Exception
            client.Abort()
            Poruka &= ex.Message
            Return False
        End Try
    End Function

    ''' <summary>Reverses a journal in the year of its date; the service's message is shown.</summary>
    Friend Shared Function SS_StorniranjeNaloga(ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As String
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            SS_StorniranjeNaloga = client.SS_StorniranjeNaloga(gFirmaGUID, VN, Nalog, DatNalog, DatNalog.Year)
            client.Close()
            If Not String.IsNullOrEmpty(SS_StorniranjeNaloga) Then WarningMessage(SS_StorniranjeNaloga)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSSDnevni-SS_StorniranjeNaloga", ex.ToString)
            Return ex.Message
        End Try
    End Function

    ''' <summary>The depreciation journal of the listed assets for the period: its number, or "ERROR:...".</summary>
    Friend Shared Function Amortizacija_Stalna(ByVal NizSifri As String, ByVal OdDat As Date, ByVal DoDat As Date) As String
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Amortizacija_Stalna = client.Amortizacija_Stalna(gFirmaGUID, NizSifri, OdDat, DoDat, String.Empty)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return "ERROR:" & ex.Message
        End Try
    End Function

    ''' <summary>The same, depreciation counted by days.</summary>
    Friend Shared Function AmortizacijaDnevna_Stalna(ByVal NizSifri As String, ByVal OdDat As Date, ByVal DoDat As Date) As String
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            AmortizacijaDnevna_Stalna = client.AmortizacijaDnevna_Stalna(gFirmaGUID, NizSifri, OdDat, DoDat, String.Empty)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return "ERROR:" & ex.Message
        End Try
    End Function

    ''' <summary>The write-off journal of the listed assets on the day: its number, or "ERROR:...".</summary>
    Friend Shared Function Rashos_Stalna(ByVal NizSifri As String, ByVal DoDat As Date) As String
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Rashos_Stalna = client.Rashod_Stalna(gFirmaGUID, NizSifri, DoDat, String.Empty)
            client.Close()
        Catch ex As Exception
            client.Abort()
            Return "ERROR:" & ex.Message
        End Try
    End Function

    ''' <summary>The assets for the service jobs (Tip 0 depreciation, 1 write-off).</summary>
    Friend Shared Function PopulateGrid_Servisi(ByVal Tip As Short) As DataTable
        Dim client As CloudGK.CloudGKClient = GK()
        Try
            Dim sMessage As String = String.Empty
            PopulateGrid_Servisi = PrvaTablica(client.PopulateGW_Stalna_Servisi(gFirmaGUID, Tip, sMessage))
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSSDnevni-PopulateGrid_Servisi", ex.ToString)
            Return New DataTable
        End Try
    End Function

    ''' <summary>The small-inventory items with their loans, for the caller (5 or 6) the form passes.</summary>
    Friend Shared Function PopulateGridReversi(ByVal Posiljalac As Short) As DataSet
        Dim client As CloudSifrarnici.CloudSifrarniciClient = Sifrarnici()
        Try
            Dim sMessage As String = String.Empty
            PopulateGridReversi = client.PopulateGrid_Reversi(gFirmaGUID, CStr(Posiljalac), sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSSDnevni-PopulateGridReversi", ex.ToString)
            Return New DataSet
        End Try
    End Function

    ''' <summary>Saves an item's loan (SS_REV_*); True when the service took it.</summary>
    Friend Shared Function SnimiRevers(ByVal Red As DataRow) As Boolean
        Dim ds As New DataSet
        Dim dt As DataTable = Red.Table.Clone
        dt.ImportRow(Red)
        ds.Tables.Add(dt)
        Dim client As CloudSifrarnici.CloudSifrarniciClient = Sifrarnici()
        Try
            Dim sMessage As String = String.Empty
            SnimiRevers = client.Snimi_Revers(gFirmaGUID, String.Empty, ds, sMessage)
            client.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classSSDnevni-SnimiRevers", ex.ToString)
            Return False
        End Try
    End Function

End Class
