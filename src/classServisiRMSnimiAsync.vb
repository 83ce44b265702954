''' <summary>
''' Background saves of the service documents (norms, auxiliary documents, tenders): one header or
''' line row goes to its CloudRMServisi/CloudRMServisi3 operation, and the owning form hears the
''' outcome through its SnimiZagEnd or SnimiStaEnd(OldID, newID, sMessage) on its own thread.
''' </summary>
Public Class classServisiRMSnimiAsync

    ''' <summary>What the instance saves: a header, a line, or a norm's header (the service's Tip).</summary>
    Public Enum tStavka As Byte
        Zaglavlje = 0
        Stavka = 1
        Normativ = 2
    End Enum

    Private _clientApp As Windows.Forms.Form
    Private _tip As tStavka
    Private _imeForme As String

    ''' <summary>For SnimiStaNormativaPrekoCopy, which reports to nobody.</summary>
    Sub New()
    End Sub

    Sub New(ByVal _Forma As Windows.Forms.Form, ByVal Tip As tStavka, ByVal ImeForme As String)
        _clientApp = _Forma
        _tip = Tip
        _imeForme = ImeForme
    End Sub

    Private Shared Function Servisi() As CloudRMServisi.CloudRMServisiClient
        Dim client As New CloudRMServisi.CloudRMServisiClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Return client
    End Function

    Private Shared Function Servisi3() As CloudRMServisi3.CloudRMServisi3Client
        Dim client As New CloudRMServisi3.CloudRMServisi3Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Return client
    End Function

    ''' <summary>
    ''' The row alone in a table of its own columns, as the operations take it. A new row may still be detached (the
    ''' form adds it to its table while this runs), and ImportRow does not take a detached row: its values are copied.
    ''' </summary>
    Private Shared Function JedanRed(ByVal dRow As DataRow) As DataTable
        Dim dt As DataTable = dRow.Table.Clone
        If dRow.RowState = DataRowState.Detached Then dt.Rows.Add(dRow.ItemArray) Else dt.ImportRow(dRow)
        Return dt
    End Function

    ''' <summary>A row not yet in its table, or added but not accepted, is a new one.</summary>
    Private Shared Function JeLiNov(ByVal dRow As DataRow) As Boolean
        Return dRow.RowState = DataRowState.Detached OrElse dRow.RowState = DataRowState.Added
    End Function

    ''' <summary>Hands the outcome to the form's SnimiZagEnd (Zaglavlje) or SnimiStaEnd.</summary>
    Private Sub Javi(ByVal Zaglavlje As Boolean, ByVal OldID As Integer, ByVal NewID As Integer, ByVal Poruka As String)
        ' A screen closed before the answer came hears nothing.
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then Exit Sub
        ' The forms declare their SnimiZagEnd/SnimiStaEnd Friend, which a late-bound call does not reach.
        Dim metoda = _clientApp.GetType().GetMethod(If(Zaglavlje, "SnimiZagEnd", "SnimiStaEnd"), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        Try
            _clientApp.Invoke(New MethodInvoker(Sub() metoda.Invoke(_clientApp, New Object() {OldID, NewID, Poruka})))
        Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
            ' closed while the answer was handed on
        End Try
    End Sub

    ''' <summary>
    ''' Saves a row through one of the CloudRMServisi operations that take (Tip, isNew, row table)
    ''' and answer with the new id and a message.
    ''' </summary>
    Private Sub SnimiPrekoServisa(ByVal Operacija As String, ByVal isNew As Boolean, ByVal dRow As DataRow, ByVal KolonaID As String, ByVal Zaglavlje As Boolean)
        Dim OldID As Integer = CInt(NullToNula(dRow(KolonaID)))
        Dim NewID As Integer = 0
        Dim poruka As String = String.Empty
        Dim vraceniOld As Integer = 0
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            Select Case Operacija
                Case "SnimiZagNormativi"
                    NewID = client.SnimiZagNormativi(gFirmaGUID, CByte(_tip), isNew, JedanRed(dRow), vraceniOld, poruka)
                Case "SnimiStaNormativi"
                    NewID = client.SnimiStaNormativi(gFirmaGUID, CByte(_tip), isNew, JedanRed(dRow), vraceniOld, poruka)
                Case "Tenderi_SnimiZag"
                    NewID = client.Tenderi_SnimiZag(gFirmaGUID, CByte(_tip), isNew, JedanRed(dRow), vraceniOld, poruka)
                Case "Tenderi_SnimiSta"
                    NewID = client.Tenderi_SnimiSta(gFirmaGUID, CByte(_tip), isNew, JedanRed(dRow), vraceniOld, poruka)
            End Select
            client.Close()
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
            GlobalServiceMessage(Me.GetType().Name & "-" & Operacija, ex.ToString)
        End Try
        Javi(Zaglavlje, OldID, NewID, poruka)
    End Sub

    ''' <summary>A norm header (NOZ_*).</summary>
    Friend Sub SnimiNormZag(ByVal dRow As DataRow)
        SnimiPrekoServisa("SnimiZagNormativi", JeLiNov(dRow), dRow, "NOZ_ID", True)
    End Sub

    ''' <summary>A norm line (NOS_*).</summary>
    Friend Sub SnimiNormSta(ByVal dRow As DataRow)
        SnimiPrekoServisa("SnimiStaNormativi", JeLiNov(dRow), dRow, "NOS_ID", False)
    End Sub

    ''' <summary>A norm header saved from the norm wizard; ZagID is the header's temporary id.</summary>
    Friend Sub SnimiZagNormativi(ByVal isNew As Boolean, ByVal dRow As DataRow, ByVal ZagID As Integer)
        SnimiPrekoServisa("SnimiZagNormativi", isNew, dRow, "NOZ_ID", True)
    End Sub

    ''' <summary>Copies the lines of norm StariID to the new norm NoviZagID; returns the service's message.</summary>
    Friend Function SnimiStaNormativaPrekoCopy(ByVal StariID As Integer, ByVal NoviZagID As Integer) As String
        Dim poruka As String = String.Empty
        Dim client As CloudRMServisi.CloudRMServisiClient = Servisi()
        Try
            poruka = client.SnimiStaNormativiPrekoCopy(gFirmaGUID, StariID, NoviZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
            GlobalServiceMessage(Me.GetType().Name & "-SnimiStaNormativaPrekoCopy", ex.ToString)
        End Try
        Return poruka
    End Function

    ''' <summary>A tender header (UG_*).</summary>
    Friend Sub SnimiZaglavljeASYNC(ByVal dRow As DataRow)
        SnimiPrekoServisa("Tenderi_SnimiZag", JeLiNov(dRow), dRow, "UG_ID", True)
    End Sub

    ''' <summary>A tender line (UGS_*).</summary>
    Friend Sub Tenderi_SnimiSta(ByVal dRow As DataRow, ByVal isNew As Boolean)
        SnimiPrekoServisa("Tenderi_SnimiSta", isNew, dRow, "UGS_ID", False)
    End Sub

    ''' <summary>An auxiliary document's header (PZ_*) through CloudRMServisi3.</summary>
    Friend Sub SnimiPomDokZaglavlje(ByVal dRow As DataRow)
        SnimiPomDok(True, dRow, "PZ_ID")
    End Sub

    ''' <summary>An auxiliary document's line (PS_*) through CloudRMServisi3.</summary>
    Friend Sub SnimiPomDokStavka(ByVal dRow As DataRow)
        SnimiPomDok(False, dRow, "PS_ID")
    End Sub

    Private Sub SnimiPomDok(ByVal Zaglavlje As Boolean, ByVal dRow As DataRow, ByVal KolonaID As String)
        Dim OldID As Integer = CInt(NullToNula(dRow(KolonaID)))
        Dim NewID As Integer = 0
        Dim vraceniOld As Integer = OldID
        Dim poruka As String = String.Empty
        Dim client As CloudRMServisi3.CloudRMServisi3Client = Servisi3()
        Try
            If Zaglavlje Then
                poruka = client.PomDok_SnimiZaglavlje(gFirmaGUID, JeLiNov(dRow), JedanRed(dRow), vraceniOld, NewID)
            Else
                poruka = client.PomDok_SnimiStavku(gFirmaGUID, JeLiNov(dRow), JedanRed(dRow), vraceniOld, NewID)
            End If
            client.Close()
        Catch ex As Exception
            client.Abort()
            poruka = ex.Message
            GlobalServiceMessage(Me.GetType().Name & "-SnimiPomDok", ex.ToString)
        End Try
        Javi(Zaglavlje, OldID, NewID, poruka)
    End Sub

End Class
