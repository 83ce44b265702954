' Saves a classRMSta object, or whole tables of them, through the CloudRM3, CloudRM4 and CloudRM7
' services. The five-argument constructor binds the instance to one form and that form's
' SnimiStaEnd. SnimiSta copies the object into the service proxy's own classRMSta type, adds iTip,
' the new-item flag, pomocniDS and the company GUID, and starts an asynchronous SaveSta call; the
' completion handlers pass old ID, new ID and message back to the form through Javi. SnimiStaInv
' builds the same kind of request with five extra decimals for SaveStaInvAsync. SnimiStaPrekoCopy
' and the two table methods are synchronous on CloudRM4 and return their answer directly.
Imports DevExpress.XtraEditors

Public Class classRMSnimiStaAsync
    ''' <summary>
    ''' Built in the constructor from the form's SnimiStaEnd and run by Javi on the form's thread.
    ''' </summary>
    Private _callClient As CallClientSync
    ''' <summary>
    ''' Javi reads IsDisposed on this form, so it must be set by the five-argument constructor
    ''' before any asynchronous save completes.
    ''' </summary>
    Private _clientApp As Form
    Private _IsNew As Boolean
    ''' <summary>
    ''' The object whose public properties are copied into the proxy type before each asynchronous
    ''' save.
    ''' </summary>
    Private _instancaKlase As classRMSta
    Private _pomocniDS As DataSet
    Private _oldID As Integer
    Private _iTip As Byte

    ''' <summary>
    ''' Leaves the form and the callback unset, so such an instance suits only SnimiStaPrekoCopy and
    ''' the two table methods, which never touch them.
    ''' </summary>
    Sub New()

    End Sub

    Sub New(_Forma As XtraForm, isNew As Boolean, PosebnaAkcija As String, Klasa As classRMSta, ImeForme As String)
        _IsNew = isNew
        _instancaKlase = Klasa

        ' Matching ignores case, so "FaktureForm" lowercases to "faktureform". A name outside
        ' these eleven leaves _clientApp and _callClient unset, and a form whose type does not
        ' match its name makes CType throw InvalidCastException.
        Select Case ImeForme.ToLower
            Case "faktureform"
                _clientApp = CType(_Forma, FaktureForm)
                _callClient = AddressOf CType(_Forma, FaktureForm).SnimiStaEnd
            Case "fufaktureform"
                _clientApp = CType(_Forma, FUFaktureForm)
                _callClient = AddressOf CType(_Forma, FUFaktureForm).SnimiStaEnd
            Case "kalkulacijeform"
                _clientApp = CType(_Forma, KalkulacijeForm)
                _callClient = AddressOf CType(_Forma, KalkulacijeForm).SnimiStaEnd
            Case "ostaliform"
                _clientApp = CType(_Forma, OstaliForm)
                _callClient = AddressOf CType(_Forma, OstaliForm).SnimiStaEnd
            Case "radninalogform"
                _clientApp = CType(_Forma, RadniNalogForm)
                _callClient = AddressOf CType(_Forma, RadniNalogForm).SnimiStaEnd
            Case "prijenosniceform"
                _clientApp = CType(_Forma, PrijenosniceForm)
                _callClient = AddressOf CType(_Forma, PrijenosniceForm).SnimiStaEnd
            Case "inventuraform"
                _clientApp = CType(_Forma, InventuraForm)
                _callClient = AddressOf CType(_Forma, InventuraForm).SnimiStaEnd
            Case "nivelacijaform"
                _clientApp = CType(_Forma, NivelacijaForm)
                _callClient = AddressOf CType(_Forma, NivelacijaForm).SnimiStaEnd
            Case "rmnarudzbekupacaform"
                _clientApp = CType(_Forma, RMNarudzbeKupacaForm)
                _callClient = AddressOf CType(_Forma, RMNarudzbeKupacaForm).SnimiStaEnd
            Case "narudzbedobavform"
                _clientApp = CType(_Forma, NarudzbeDobavForm)
                _callClient = AddressOf CType(_Forma, NarudzbeDobavForm).SnimiStaEnd
            Case "radninalogservisaform"
                _clientApp = CType(_Forma, RadniNalogServisaForm)
                _callClient = AddressOf CType(_Forma, RadniNalogServisaForm).SnimiStaEnd
        End Select
    End Sub

    Public Function SnimiStaPrekoCopy(stariid As Integer, noviZagID As Integer, Koeficijent As Decimal) As String
        Dim Odgovor As String = String.Empty
        Dim wsvc4 = New CloudRM4.CloudRM4Client
        Dim bSucceeded As Boolean = False
        wsvc4.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsvc4.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsvc4.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))
        Try
            ' The Guid is built inside the Try, so a user ID it cannot parse ends up as exception
            ' text returned in place of the service's answer, just like a service failure.
            Odgovor = wsvc4.SnimiStaPrekoCopy(gFirmaGUID, stariid, noviZagID, Koeficijent, New Guid(GetUser.UserID))
            wsvc4.Close()
            bSucceeded = True
        Catch ex As Exception
            Odgovor = ex.ToString
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString)
        Finally
            ' bSucceeded is set only after Close returns, so Abort runs both when the call failed
            ' and when Close itself threw.
            If Not bSucceeded Then
                wsvc4.Abort()
            End If
        End Try
        Return Odgovor
    End Function

    Friend Sub SnimiSveStavkePrekoDT_SaBrisanjemPostojecih(DT As DataTable, ZagID As Integer, ByRef sOdgovor As String)
        Dim wsvc4 = New CloudRM4.CloudRM4Client
        Dim bSucceeded As Boolean = False
        wsvc4.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsvc4.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsvc4.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))
        Try
            ' Clearing the primary key first means no removal can be refused because the column
            ' belongs to the key.
            DT.PrimaryKey = Nothing
            ' These removals are unconditional and change the caller's own table. If a column is
            ' missing, Remove throws ArgumentException, the columns removed before it stay
            ' removed, and the service is never called. sOdgovor then gets only ex.Message, and
            ' nothing reaches GlobalServiceMessage.
            DT.Columns.Remove("ART_NAZIV")
            DT.Columns.Remove("ART_KATBR")
            DT.Columns.Remove("ART_JM")
            DT.Columns.Remove("ART_GRUPA")
            DT.Columns.Remove("ART_POS_PLUKASE")
            DT.Columns.Remove("AGP_NAZIV")
            DT.Columns.Remove("DoktorIme")
            DT.Columns.Remove("RMS_MARZAPOS")
            DT.Columns.Remove("ART_PROIZVID")
            DT.Columns.Remove("CUSTOMSUMMPV")

            sOdgovor = wsvc4.SnimiStaDT_SaBrisanjem(gFirmaGUID, DT, ZagID)
            wsvc4.Close()
            bSucceeded = True
        Catch ex As Exception
            sOdgovor = ex.Message
        Finally
            If Not bSucceeded Then
                wsvc4.Abort()
            End If
        End Try
    End Sub


    Friend Sub SnimiSveStavkePrekoDT(DT As DataTable, ByRef sOdgovor As String)
        Dim wsvc4 = New CloudRM4.CloudRM4Client
        Dim bSucceeded As Boolean = False
        wsvc4.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsvc4.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsvc4.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))
        Try
            DT.PrimaryKey = Nothing
            ' Here each column is removed only if it is present, so a table that is already
            ' trimmed passes unchanged; the caller's table still loses whichever of these columns
            ' it had.
            If DT.Columns.Contains("ART_NAZIV") Then
                DT.Columns.Remove("ART_NAZIV")
            End If
            If DT.Columns.Contains("ART_KATBR") Then
                DT.Columns.Remove("ART_KATBR")
            End If
            If DT.Columns.Contains("ART_JM") Then
                DT.Columns.Remove("ART_JM")
            End If
            If DT.Columns.Contains("ART_GRUPA") Then
                DT.Columns.Remove("ART_GRUPA")
            End If
            If DT.Columns.Contains("ART_POS_PLUKASE") Then
                DT.Columns.Remove("ART_POS_PLUKASE")
            End If
            If DT.Columns.Contains("AGP_NAZIV") Then
                DT.Columns.Remove("AGP_NAZIV")
            End If
            If DT.Columns.Contains("DoktorIme") Then
                DT.Columns.Remove("DoktorIme")
            End If
            If DT.Columns.Contains("ART_PROIZVID") Then
                DT.Columns.Remove("ART_PROIZVID")
            End If
            If DT.Columns.Contains("RMS_MARZAPOS") Then
                DT.Columns.Remove("RMS_MARZAPOS")
            End If
            If DT.Columns.Contains("CUSTOMSUMMPV") Then
                DT.Columns.Remove("CUSTOMSUMMPV")
            End If

            ' Unlike SnimiStaDT_SaBrisanjem, this call gets no header ID, only the company GUID
            ' and the trimmed table.
            sOdgovor = wsvc4.SnimiStaDT(gFirmaGUID, DT)
            wsvc4.Close()
            bSucceeded = True
        Catch ex As Exception
            sOdgovor = ex.Message
        Finally
            If Not bSucceeded Then
                wsvc4.Abort()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' WithEvents ties the Handles clauses to whichever client the field currently holds. Assigning
    ''' a new client unhooks the previous one, so the handlers only hear from the call most recently
    ''' started on each field.
    ''' </summary>
    Private WithEvents wSVC3 As CloudRM3.CloudRM3Client
    Private WithEvents wSVC7 As CloudRM7.CloudRM7Client

    Public Sub SnimiStaInv(decSerBr As Decimal, decGarancija As Decimal, decDodatni As Decimal, decDoktor As Decimal, decRok As Decimal)
        ' A thread's Name can be set only once and a second set throws InvalidOperationException,
        ' hence the check; an already named thread keeps its name.
        If Threading.Thread.CurrentThread.Name = Nothing Then
            Threading.Thread.CurrentThread.Name = "SnimiRMSta"
        End If
        wSVC3 = New CloudRM3.CloudRM3Client()
        Dim Parametar As New CloudRM3.RobnoSnimiStaInventure
        wSVC3.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC3.ClientCredentials.UserName.Password = gAutoLoginPassword
        wSVC3.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM3"))

        Dim clSta = New CloudRM3.classRMSta
        Dim s As String = String.Empty
        ' Copies by matching property names: for each property of the local object, the first
        ' proxy property with the same name receives its value, and names found on only one side
        ' are skipped. This runs before the Try, so a failing SetValue, for example on mismatched
        ' types, reaches the caller instead of GlobalServiceMessage.
        For Each item In _instancaKlase.GetType.GetProperties
            For Each it In clSta.GetType.GetProperties
                If it.Name = item.Name Then
                    it.SetValue(clSta, item.GetValue(_instancaKlase, Nothing), Nothing)
                    Exit For
                End If
            Next
        Next
        Try
            Parametar.TipStavke = _iTip
            Parametar.isNewSta = _IsNew
            Parametar.clSta = clSta
            Parametar.xDS = _pomocniDS
            Parametar.DecSerBr = decSerBr
            Parametar.DecGarancija = decGarancija
            Parametar.DecDodatniOpis = decDodatni
            Parametar.DecDoktor = decDoktor
            Parametar.DecRok = decRok
            Parametar.Firma = gFirmaGUID

            ' The client itself travels as the user state, so a completion can close the exact
            ' client that started the call even after the field has been replaced.
            wSVC3.SaveStaInvAsync(Parametar, wSVC3)
        Catch ex As Exception
            Dim s1 As String = ex.ToString
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
        End Try
    End Sub


    Public Sub SnimiSta()
        If Threading.Thread.CurrentThread.Name = Nothing Then
            Threading.Thread.CurrentThread.Name = "SnimiRMSta"
        End If

        ' True sends the request to CloudRM7 and False to CloudRM3. Both branches build the same
        ' request from their own proxy types and copy the object the same way.
        If ImaEnterpriseLicencu() Then
            wSVC7 = New CloudRM7.CloudRM7Client()
            Dim Parametar As New CloudRM7.RobnoSnimiStaRequest
            wSVC7.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            wSVC7.ClientCredentials.UserName.Password = gAutoLoginPassword
            wSVC7.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM7"))

            Dim clSta = New CloudRM7.classRMSta
            Dim s As String = String.Empty
            For Each item In _instancaKlase.GetType.GetProperties
                For Each it In clSta.GetType.GetProperties
                    If it.Name = item.Name Then
                        it.SetValue(clSta, item.GetValue(_instancaKlase, Nothing), Nothing)
                        Exit For
                    End If
                Next
            Next
            Try
                Parametar.TipStavke = _iTip
                Parametar.isNewSta = _IsNew
                Parametar.clSta = clSta
                Parametar.xDS = _pomocniDS
                Parametar.Firma = gFirmaGUID

                ' This only starts the call; the answer arrives in wSVC7_SaveStaCompleted, which
                ' reads the client back from e.UserState.
                wSVC7.SaveStaAsync(Parametar, wSVC7)
            Catch ex As Exception
                Dim s1 As String = ex.ToString
                GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
            End Try

        Else
            wSVC3 = New CloudRM3.CloudRM3Client()
            Dim Parametar As New CloudRM3.RobnoSnimiStaRequest
            wSVC3.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            wSVC3.ClientCredentials.UserName.Password = gAutoLoginPassword
            wSVC3.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM3"))

            Dim clSta = New CloudRM3.classRMSta
            Dim s As String = String.Empty
            For Each item In _instancaKlase.GetType.GetProperties
                For Each it In clSta.GetType.GetProperties
                    If it.Name = item.Name Then
                        it.SetValue(clSta, item.GetValue(_instancaKlase, Nothing), Nothing)
                        Exit For
                    End If
                Next
            Next
            Try
                Parametar.TipStavke = _iTip
                Parametar.isNewSta = _IsNew
                Parametar.clSta = clSta
                Parametar.xDS = _pomocniDS
                Parametar.Firma = gFirmaGUID

                wSVC3.SaveStaAsync(Parametar, wSVC3)
            Catch ex As Exception
                Dim s1 As String = ex.ToString
                GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
            End Try
        End If


    End Sub

    Private Sub wSVC3_SaveStaCompleted(sender As Object, e As CloudRM3.SaveStaCompletedEventArgs) Handles wSVC3.SaveStaCompleted
        Dim s As String = ""
        Dim wsvc = CType(e.UserState, CloudRM3.CloudRM3Client)

        If wsvc.State = ServiceModel.CommunicationState.Faulted Then
            s = "Greška u komunikaciji!"
        End If

        Dim btNEW As Integer = 0
        Dim btOldID As Integer = 0
        ' e.Result may be read only when e.Error is Nothing, because it throws otherwise. On error
        ' the form gets 0 for both IDs and the full exception text as the message.
        If e.Error IsNot Nothing Then
            s = e.Error.ToString
        Else
            s = e.Result.sOdgovor
            btNEW = CType(e.Result.newID, Integer)
            btOldID = CType(e.Result.oldID, Integer)
        End If

        ' Invoke runs SnimiStaEnd on the form's UI thread and blocks until it returns; the client is
        ' closed only after the form has handled the result. Arguments follow CallClientSync: old ID,
        ' new ID, message.
        Javi(btOldID, btNEW, s)
        ' A failed Close is reported and followed by Abort, so the client is released either way.
        Try
            wsvc.Close()
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
            wsvc.Abort()
        End Try
        Threading.Thread.Sleep(1)

    End Sub

    ''' <summary>
    ''' Mirrors wSVC3_SaveStaCompleted for the CloudRM7 client, with the same ID, message and close
    ''' handling.
    ''' </summary>
    Private Sub wSVC7_SaveStaCompleted(sender As Object, e As CloudRM7.SaveStaCompletedEventArgs) Handles wSVC7.SaveStaCompleted
        Dim s As String = ""
        Dim wsvc = CType(e.UserState, CloudRM7.CloudRM7Client)

        If wsvc.State = ServiceModel.CommunicationState.Faulted Then
            s = "Greška u komunikaciji!"
        End If

        Dim btNEW As Integer = 0
        Dim btOldID As Integer = 0
        If e.Error IsNot Nothing Then
            s = e.Error.ToString
        Else
            s = e.Result.sOdgovor
            btNEW = CType(e.Result.newID, Integer)
            btOldID = CType(e.Result.oldID, Integer)
        End If

        Javi(btOldID, btNEW, s)
        Try
            wsvc.Close()
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
            wsvc.Abort()
        End Try
        Threading.Thread.Sleep(1)

    End Sub

    ''' <summary>
    ''' Hands the answer to the form's SnimiStaEnd. A form closed before the answer came hears nothing (an Invoke on
    ''' it threw on the pool thread and ended the program).
    ''' </summary>
    Private Sub Javi(ByVal oldID As Integer, ByVal newID As Integer, ByVal poruka As String)
        If _clientApp.IsDisposed Then Exit Sub
        Try
            ' The filter swallows only the two exceptions a closing form raises. Any other
            ' exception thrown by SnimiStaEnd itself is rethrown by Invoke and leaves Javi.
            _clientApp.Invoke(_callClient, New Object() {oldID, newID, poruka})
        Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
            ' closed while the answer was handed on
        End Try
    End Sub

    ''' <summary>
    ''' Sent as xDS with every asynchronous save; set it before calling SnimiSta or SnimiStaInv.
    ''' </summary>
    Public Property pomocniDS As DataSet
        Get
            Return _pomocniDS
        End Get
        Set(value As DataSet)
            _pomocniDS = value
        End Set
    End Property

    Public Property oldID As Integer
        Get
            Return _oldID
        End Get
        Set(value As Integer)
            _oldID = value
        End Set
    End Property

    ''' <summary>
    ''' Sent as TipStavke; it stays 0 unless set before SnimiSta or SnimiStaInv.
    ''' </summary>
    Public Property iTip As Byte
        Get
            Return _iTip
        End Get
        Set(value As Byte)
            _iTip = value
        End Set
    End Property

    ''' <summary>
    ''' Each form's SnimiStaEnd must fit this signature for the AddressOf conversions in the
    ''' constructor, and Javi packs its arguments in this order.
    ''' </summary>
    Private Delegate Sub CallClientSync(oldID As Integer, NewID As Integer, Message As String)

End Class
