' Fetches risk analyses, customer and supplier invoice closing results and manual-linking data
' (partners, their invoices, linked and free payments) from the CloudGK and CloudRMServisi6
' services, and sends link, split and unlink requests back. Each Shared method follows one
' pattern: it creates a new service client, sets the auto-login user name and password, points the
' endpoint at the address from Get_BL_Service_URI, and makes one call for the current firm GUID.
' On success it calls Close. On any exception it calls Abort and reports through
' GlobalServiceMessage. The methods share no state, so they can be called in any order. Results go
' back as a DataSet, DataTable or string, and are empty when the call fails.
Imports System.Linq
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants
''' <summary>
''' Holds no working state, since all work is done through Shared methods; IDisposable is kept only
''' in the standard pattern below.
''' </summary>
Public Class clsZatvaranjeStavki
    Implements IDisposable

#Region " ANALIZA RIZIKA "
    ''' <summary>
    ''' Risk analysis by groups over a date range. The four GrupaDo values go to the service
    ''' unchanged. A warning from the service is shown to the user but does not stop the result from
    ''' being returned.
    ''' </summary>
    Friend Shared Function AnalizaRizikaPoGrupama(KriptiraniNizPartnera As String, sNizObrJedPLU As String, odDatuma As Date, doDatuma As Date, isPoDok As Boolean,
                                                  GrupaDo1 As Short, GrupaDo2 As Short, GrupaDo3 As Short, GrupaDo4 As Short) As DataSet

        ' Starts empty, so a failed call returns an empty DataSet instead of Nothing.
        Dim dsAnaliza As New DataSet
        Dim sMsgW As String = String.Empty

        Dim AnaliticClient As New CloudRMServisi6.CloudRMServisi6Client

        ' The credentials are read from modConstants on every call, so a change there takes effect
        ' on the next request.
        AnaliticClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        AnaliticClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ' Replaces the address the client was built with, so the URI for the named service from
        ' Get_BL_Service_URI is the one actually used.
        AnaliticClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi6"))

        Try

            ' sMsgW goes in empty and is read after the call for any message the service returned.
            dsAnaliza = AnaliticClient.GK_AnalizaRizikaPoGrupama(modConstants.gFirmaGUID, KriptiraniNizPartnera, sNizObrJedPLU, odDatuma, doDatuma, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4, sMsgW)

            ' Closed before any message box is shown, so the channel is not held open while a
            ' dialog waits for the user.
            AnaliticClient.Close()
            If Not String.IsNullOrWhiteSpace(sMsgW) Then
                ' This one known message becomes a fixed error. It says the invoice table and the
                ' finance-to-goods link cannot be arranged because one partner has several
                ' invoices with the same number. The same text is checked in the Catch, so the
                ' fixed error appears whether it arrives as a returned message or inside an
                ' exception.
                If sMsgW.Contains("Ne može se urediti tablica računa") Then
                    ErrorMessage("Ne može se urediti tablica računa i veza između finansija i robnog." & vbNewLine & _
                                "Postoje računi sa istim brojem za jednog partnera i dalja obrada nije moguća.")
                Else
                    WarningMessage(sMsgW)
                End If

            End If
        Catch ex As Exception
            ' Abort is used instead of Close because Close throws on a faulted channel. Abort also
            ' releases the client when Close in the Try is what failed.
            AnaliticClient.Abort()
            If ex.ToString.Contains("Ne može se urediti tablica računa") Then
                ErrorMessage("Ne može se urediti tablica računa i veza između finansija i robnog." & vbNewLine & _
                            "Postoje računi sa istim brojem za jednog partnera i dalja obrada nije moguća.")
            Else
                ' Any other failure goes to GlobalServiceMessage with the full exception text,
                ' tagged with the class and method.
                GlobalServiceMessage("clsZatvaranjeStavki-AnalizaRizika", ex.ToString)
            End If


        End Try


        Return dsAnaliza

    End Function

    ''' <summary>
    ''' Risk analysis on the single day NaDan, for customers or suppliers as chosen by isKupci. It
    ''' goes through the CloudGK service, not CloudRMServisi6.
    ''' </summary>
    Friend Shared Function AnalizaRizika(KriptiraniNizPartnera As String, NaDan As Date, isKupci As Boolean, isPoDok As Boolean, _
                                         GrupaDo1 As Short, GrupaDo2 As Short, GrupaDo3 As Short, GrupaDo4 As Short) As DataSet

        Dim dsAnaliza As New DataSet
        Dim sMsgW As String = String.Empty

        Dim AnaliticClient As New CloudGK.CloudGKClient

        AnaliticClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        AnaliticClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        AnaliticClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try

            dsAnaliza = AnaliticClient.GK_AnalizaRizika(modConstants.gFirmaGUID, KriptiraniNizPartnera, NaDan, isKupci, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4)

            AnaliticClient.Close()
            If Not String.IsNullOrWhiteSpace(sMsgW) Then WarningMessage(sMsgW)
        Catch ex As Exception
            AnaliticClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-AnalizaRizika", ex.ToString)
        End Try


        Return dsAnaliza

    End Function

#End Region

#Region "Zatvaranja Računa Kupaca/Dobavljača"

    ''' <summary>
    ''' Closing of customer or supplier invoices as of NaDan. Only the first table of the returned
    ''' DataSet is kept.
    ''' </summary>
    Friend Shared Function ZatvaranjeRacunaKupDob(NaDan As Date, _
                                                  KriptNizPartnera As String, isKupci As Boolean, isPoDok As Boolean, _
                                                  isIOS As Boolean, isSamoNule As Boolean, Knjizeno As Short, BrojDana As Integer) As DataTable

        Dim dtZaklj As New DataTable
        Dim sMsgW As String = String.Empty

        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try

            ' If the returned DataSet has no tables, Tables(0) throws, and the Catch leaves
            ' dtZaklj as the empty table created above.
            dtZaklj = ZaklClient.GK_ZatvaranjeRacuna(modConstants.gFirmaGUID, NaDan, KriptNizPartnera, _
                                                     isKupci, isIOS, isSamoNule, isPoDok, Knjizeno, BrojDana, 0, sMsgW).Tables(0)

            ZaklClient.Close()
            If Not String.IsNullOrWhiteSpace(sMsgW) Then WarningMessage(sMsgW)
        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-ZatvRacunaKupDob", ex.ToString)
        End Try

        Return dtZaklj

    End Function


#End Region

#Region "Ručna Veza"

    ''' <summary>
    ''' Lists partners for manual linking. sTip is passed to the service unchanged.
    ''' </summary>
    Friend Shared Function PopulateGridPartnera(sTip As String) As DataTable

        Dim dtPartneri As New DataTable("ListaPartnera")
        Dim sMsgW As String = String.Empty

        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try

            ' If the call fails, the caller gets the empty table named ListaPartnera.
            dtPartneri = ZaklClient.GK_Rucno_Partneri(modConstants.gFirmaGUID, sTip).Tables(0)

            ZaklClient.Close()
            If Not String.IsNullOrWhiteSpace(sMsgW) Then WarningMessage(sMsgW)
        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-PopulateGridPartnera", ex.ToString)
        End Try

        Return dtPartneri

    End Function

    ''' <summary>
    ''' The single partner code is quoted and encrypted before sending. PopulateGridSlobodneUplate,
    ''' by contrast, sends its Partner as plain text.
    ''' </summary>
    Friend Shared Function PopulateGridRacunaPartnera(Partner As String, isKupci As Boolean, SamoOtvoreni As Boolean) As DataTable

        Dim dtPartRacuni As New DataTable("ListaPartnera")
        Dim sMsgW As String = String.Empty

        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim sPartneriKript As String
        Dim Prefix = String.Empty

        ' Example: partner code ABC becomes 'ABC' before encryption.
        Partner = "'" & Partner & "'"

        ' Prefix, as it stands after EncryptString returns, is put in front of the encrypted text,
        ' so the service receives Prefix followed by the cipher text.
        sPartneriKript = EncryptString(Partner, Prefix)
        sPartneriKript = Prefix & sPartneriKript

        Try

            dtPartRacuni = ZaklClient.GK_Rucno_Racuni(modConstants.gFirmaGUID, sPartneriKript, isKupci, SamoOtvoreni, sMsgW).Tables(0)

            ZaklClient.Close()
            If Not String.IsNullOrWhiteSpace(sMsgW) Then WarningMessage(sMsgW)
        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-PopulateRacunaGrid", ex.ToString)
        End Try

        Return dtPartRacuni

    End Function

    ''' <summary>
    ''' Returns the payments already linked to the link record VezniID, for customers or suppliers.
    ''' </summary>
    Friend Shared Function PopulateGridVezaneUplate(VezniID As Integer, isKupci As Boolean) As DataTable

        Dim dtVezano As New DataTable("VezaneUplate")
        Dim sMsgW As String = String.Empty

        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            dtVezano = ZaklClient.GK_Rucno_Uplate_Vezane(modConstants.gFirmaGUID, VezniID, isKupci).Tables(0)

            ZaklClient.Close()
            If Not String.IsNullOrWhiteSpace(sMsgW) Then WarningMessage(sMsgW)
        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-PopulateVezanih", ex.ToString)
        End Try

        Return dtVezano

    End Function

    ''' <summary>
    ''' Returns one partner's payments that are not yet linked and so are free to be linked.
    ''' </summary>
    Friend Shared Function PopulateGridSlobodneUplate(Partner As String, isKupci As Boolean) As DataTable

        Dim dtSloUp As New DataTable("SlobodneUplate")
        Dim sMsgW As String = String.Empty

        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try

            dtSloUp = ZaklClient.GK_Rucno_Uplate_Slobodne(modConstants.gFirmaGUID, Partner, isKupci).Tables(0)

            ZaklClient.Close()
            If Not String.IsNullOrWhiteSpace(sMsgW) Then WarningMessage(sMsgW)
        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-POpulateSlobodnih", ex.ToString)
        End Try

        Return dtSloUp


    End Function


    ''' <summary>
    ''' Links entry GKM_ID to link record VezniID. Failures are reported here and are not passed on
    ''' to the caller.
    ''' </summary>
    Friend Shared Sub UpdateVezni(GKM_ID As Integer, VezniID As Integer)
        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Try


            ' Waits for the update. The Catch covers errors raised by the service, and the caller
            ' continues only after the service has stored the link.
            ZaklClient.GK_Rucno_Update_Vezni(modConstants.gFirmaGUID, GKM_ID, VezniID)

            ZaklClient.Close()

        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-UpdateVezni", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Splits payment GKM_ID by the amount Iznos against VezniID, passing Vrsta unchanged. It
    ''' returns the service's text, or an empty string when the call fails.
    ''' </summary>
    Friend Shared Function SplitUplate(GKM_ID As Integer, VezniID As Integer, Iznos As Decimal, Vrsta As Short) As String
        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim sMsgW As String = ""

        Try
            ' The service's reply is the return value, so the caller decides what to do with it.
            sMsgW = ZaklClient.GK_Rucno_Split(modConstants.gFirmaGUID, GKM_ID, VezniID, Iznos, Vrsta)

            ZaklClient.Close()

        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-SplitUplate", ex.ToString)
        End Try

        Return sMsgW


    End Function

    ''' <summary>
    ''' Removes the link between GKM_ID and VezniID. Like UpdateVezni, it returns nothing and
    ''' reports its own failures.
    ''' </summary>
    Friend Shared Sub RazduziVezni(GKM_ID As Integer, VezniID As Integer)

        Dim ZaklClient As New CloudGK.CloudGKClient

        ZaklClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        ZaklClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword

        ZaklClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ' Waits for the service, as in UpdateVezni. A grid reloaded right after shows the
            ' removed link.
            ZaklClient.GK_RazduziVezni(modConstants.gFirmaGUID, GKM_ID, VezniID)
            ZaklClient.Close()
        Catch ex As Exception
            ZaklClient.Abort()
            GlobalServiceMessage("clsZatvaranjeStavki-RazduziVezni", ex.ToString)
        End Try


    End Sub


#End Region


#Region " IDisposable Support "
    ''' <summary>
    ''' Set by the first Dispose, so later calls skip the empty cleanup block.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Tells the garbage collector not to run a finaliser, even though the class declares none.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
