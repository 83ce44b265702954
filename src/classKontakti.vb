' Wraps the CloudKlubPotrosaca service calls for contacts. It also keeps a shared contact cache
' that QueueKontakti refreshes from the service online, or from XML offline. An instance built
' with New(iID) holds one contact's fields, filled by Load. IzmjeniBrojKarticeKontakta later sends
' those fields back to the service. An instance built with New(ClientApp) is bound to a
' MALKorisniciKartica form: PopulateGridASYNC fetches the contact list, fills in city names from
' classDrzaveKantoniOpcine.cacheGradovi, and hands the table to the form's PopulateGridCallback.
' Each call opens its own client with the global credentials, closes it on success and, in most
' methods, aborts it on failure.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class classKontakti
    Implements IDisposable

    ''' <summary>
    ''' Holds the shared contact list once QueueKontakti has run; that method keys it by KontaktID
    ''' so Rows.Find can look up a contact by its id.
    ''' </summary>
    Public Shared cacheKontakti As DataTable
    Public Shared cacheKontakti_Constructed As Boolean = False

    ''' <summary>
    ''' Set only by New(ClientApp), so PopulateGridASYNC must be called on an instance built that
    ''' way.
    ''' </summary>
    Private _callClient As ReturnDTDelegat
    Private _clientApp As XtraForm

    Private _kontaktID As Integer
    Private _ime As String
    Private _prezime As String
    Private _eMail As String
    Private _mobitel As String
    Private _adresa As String
    Private _gradID As Integer
    Private _napomena As String
    Private _lozinka As String
    Private _Admin As Int16
    Private _kodKartice As String
    Private _brojKartice As String
    Private _spol As String
    Private _vrstaKartice As Int16
    Private _grupaKartice As Int16
    Private _aktivna As Boolean
    Private _newsletter As Byte

    Public Property KontaktID() As Integer
        Get
            Return _kontaktID
        End Get
        Set(ByVal value As Integer)
            _kontaktID = value
        End Set
    End Property
    Public Property Ime() As String
        Get
            Return _ime
        End Get
        Set(ByVal value As String)
            _ime = value
        End Set
    End Property
    Public Property Prezime() As String
        Get
            Return _prezime
        End Get
        Set(ByVal value As String)
            _prezime = value
        End Set
    End Property
    Public Property EMail() As String
        Get
            Return _eMail
        End Get
        Set(ByVal value As String)
            _eMail = value
        End Set
    End Property
    Public Property Mobitel() As String
        Get
            Return _mobitel
        End Get
        Set(ByVal value As String)
            _mobitel = value
        End Set
    End Property
    Public Property Adresa() As String
        Get
            Return _adresa
        End Get
        Set(ByVal value As String)
            _adresa = value
        End Set
    End Property
    Public Property GradID() As Integer
        Get
            Return _gradID
        End Get
        Set(ByVal value As Integer)
            _gradID = value
        End Set
    End Property
    Public Property Napomena() As String
        Get
            Return _napomena
        End Get
        Set(ByVal value As String)
            _napomena = value
        End Set
    End Property
    Public Property Lozinka() As String
        Get
            Return _lozinka
        End Get
        Set(ByVal value As String)
            _lozinka = value
        End Set
    End Property
    Public Property Admin() As Int16
        Get
            Return _Admin
        End Get
        Set(ByVal value As Int16)
            _Admin = value
        End Set
    End Property
    Public Property KodKartice() As String
        Get
            Return _kodKartice
        End Get
        Set(ByVal value As String)
            _kodKartice = value
        End Set
    End Property
    Public Property BrojKartice() As String
        Get
            Return _brojKartice
        End Get
        Set(ByVal value As String)
            _brojKartice = value
        End Set
    End Property
    Public Property Spol() As String
        Get
            Return _spol
        End Get
        Set(ByVal value As String)
            _spol = value
        End Set
    End Property
    Public Property VrstaKartice() As Int16
        Get
            Return _vrstaKartice
        End Get
        Set(ByVal value As Int16)
            _vrstaKartice = value
        End Set
    End Property
    Public Property GrupaKartice() As Int16
        Get
            Return _grupaKartice
        End Get
        Set(ByVal value As Int16)
            _grupaKartice = value
        End Set
    End Property
    Public Property Aktivna() As Boolean
        Get
            Return _aktivna
        End Get
        Set(ByVal value As Boolean)
            _aktivna = value
        End Set
    End Property
    Public Property Newsletter() As Byte
        Get
            Return _newsletter
        End Get
        Set(ByVal value As Byte)
            _newsletter = value
        End Set
    End Property


    ''' <summary>
    ''' Matches the form's PopulateGridCallback. On success it receives the fetched table and an
    ''' empty message. If the fetch failed it receives Nothing or a partly processed table, together
    ''' with the exception message.
    ''' </summary>
    Private Delegate Sub ReturnDTDelegat(myDT As DataTable, sMessage As String)

    Public Sub New()

    End Sub
    ''' <summary>
    ''' Fills the properties at once from the service; on failure they keep whatever Load assigned
    ''' before the error.
    ''' </summary>
    Public Sub New(iID As Integer)
        Load(iID)
    End Sub
    Public Sub New(ClientApp As XtraForm)
        ' CType throws InvalidCastException when the form is not a MALKorisniciKartica.
        _clientApp = CType(ClientApp, MALKorisniciKartica)
        _callClient = New ReturnDTDelegat(AddressOf CType(ClientApp, MALKorisniciKartica).PopulateGridCallback)
    End Sub

    ''' <summary>
    ''' Fetches the contact with DajKontakt and copies its columns into the properties. KontaktID is
    ''' taken from iID, not from the row. With zero rows nothing is assigned; with several rows the
    ''' last one wins.
    ''' </summary>
    Private Sub Load(ByVal iID As Integer)
        Dim CloudKlubPotrosacaWS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        CloudKlubPotrosacaWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudKlubPotrosacaWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudKlubPotrosacaWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

        Dim sMessage As String
        Dim myDT As DataTable = Nothing

        Try
            myDT = CloudKlubPotrosacaWS.DajKontakt(gFirmaGUID, iID, False).Tables(0)
            CloudKlubPotrosacaWS.Close()

            For i As Integer = 0 To myDT.Rows.Count - 1
                KontaktID = iID
                KodKartice = NullToPrazno(myDT.Rows(i)("KodKartice"))
                BrojKartice = NullToPrazno(myDT.Rows(i)("BrojKartice"))
                ' Ime, Prezime, GradID, Lozinka and the later numeric and Boolean columns skip
                ' NullToPrazno. A DBNull there fails conversion and ends in the Catch.
                Ime = myDT.Rows(i)("Ime")
                Prezime = myDT.Rows(i)("Prezime")
                eMail = NullToPrazno(myDT.Rows(i)("eMail"))
                Mobitel = NullToPrazno(myDT.Rows(i)("Mobitel"))
                Adresa = NullToPrazno(myDT.Rows(i)("Adresa"))

                ' Only the text before the first "|" is kept: "Main 5|B" becomes "Main 5", and
                ' text without "|" is unchanged.
                Dim ap_index As Integer = Adresa.IndexOf("|")
                If ap_index <> -1 Then
                    Adresa = Adresa.Substring(0, ap_index)
                End If

                GradID = myDT.Rows(i)("GradID")
                Napomena = NullToPrazno(myDT.Rows(i)("Napomena"))
                Lozinka = myDT.Rows(i)("Lozinka")

                ' Only a non-blank stored value is passed to DecryptString.
                If (Not String.IsNullOrWhiteSpace(Lozinka)) Then
                    Lozinka = DecryptString(Lozinka)
                End If
                Admin = myDT.Rows(i)("Admin")
                Spol = NullToPrazno(myDT.Rows(i)("Spol"))
                VrstaKartice = myDT.Rows(i)("VrstaKartice")
                GrupaKartice = myDT.Rows(i)("GrupaKartice")
                Aktivna = myDT.Rows(i)("Aktivna")
                Newsletter = myDT.Rows(i)("Newsletter")

            Next i

        Catch ex As Exception
            sMessage = ex.Message
            CloudKlubPotrosacaWS.Abort()
        End Try
    End Sub
    ''' <summary>
    ''' Runs synchronously; Invoke at the end marshals the result to the form's UI thread and waits
    ''' for the callback. This lets the method run on a worker thread.
    ''' </summary>
    Friend Sub PopulateGridASYNC()
        Dim CloudKlubPotrosacaWS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        CloudKlubPotrosacaWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudKlubPotrosacaWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudKlubPotrosacaWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

        Dim sMessage As String = ""
        Dim myDT As DataTable = Nothing

        Try
            myDT = CloudKlubPotrosacaWS.DajKontakte(gFirmaGUID).Tables(0)
            CloudKlubPotrosacaWS.Close()

            Dim ap_index As Integer = 0
            Dim grad_index As Integer = -1
            Dim gradRow As DataRow

            For i As Integer = 0 To myDT.Rows.Count - 1
                ' Rows.Find needs a primary key on cacheGradovi; without it the call throws into
                ' the Catch. An unmatched GradID leaves GRAD as delivered.
                gradRow = classDrzaveKantoniOpcine.cacheGradovi.Rows.Find(myDT.Rows(i)("GradID"))
                If Not gradRow Is Nothing Then
                    myDT.Rows(i)("GRAD") = gradRow.Item("G_GRADIME")
                End If

                ap_index = myDT.Rows(i)("Adresa").ToString.IndexOf("|")
                If ap_index <> -1 Then
                    myDT.Rows(i)("Adresa") = myDT.Rows(i)("Adresa").ToString.Substring(0, ap_index)
                End If
            Next i
            ' Marks the GRAD and trimmed Adresa edits as accepted, so the rows reach the form as
            ' Unchanged rather than modified.
            myDT.AcceptChanges()
        Catch ex As Exception
            sMessage = ex.Message
            CloudKlubPotrosacaWS.Abort()

        End Try

        ' Called in both the success and the failure case, so the form always gets a callback.
        _clientApp.Invoke(_callClient, New System.Object() {myDT, sMessage})
        System.Threading.Thread.Sleep(1)
    End Sub
    ''' <summary>
    ''' Sends the row, converted by Drow_DT, to the service and returns the service's result, or -1
    ''' when the call throws. A non-empty sMessage after the call is shown as a warning. Exceptions
    ''' go to GlobalServiceMessage under "classKontakti-Snimi".
    ''' </summary>
    Friend Function SnimiKontakt(isNew As Boolean, dRow As DataRow) As Integer
        Dim retVal As Integer = -1
        Dim CloudKlubPotrosacaWS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        CloudKlubPotrosacaWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudKlubPotrosacaWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudKlubPotrosacaWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

        Dim sMessage As String = ""
        Try
            retVal = CloudKlubPotrosacaWS.SnimiKontakt(gFirmaGUID, Drow_DT(dRow, False), isNew, sMessage)
            CloudKlubPotrosacaWS.Close()

            If Not String.IsNullOrEmpty(sMessage) Then
                WarningMessage(sMessage)
            End If
        Catch ex As Exception
            retVal = -1
            CloudKlubPotrosacaWS.Abort()
            GlobalServiceMessage("classKontakti-Snimi", ex.ToString)
        End Try

        Return retVal
    End Function
    ''' <summary>
    ''' Sends the instance's current KontaktID and BrojKartice with the new number, so the instance
    ''' must first hold that contact, for example through New(iID). Returns the service's string, or
    ''' the exception message on failure. The local BrojKartice is left unchanged.
    ''' </summary>
    Friend Function IzmjeniBrojKarticeKontakta(noviBrojKartice As String) As String
        Dim CloudKlubPotrosacaWS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        CloudKlubPotrosacaWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudKlubPotrosacaWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudKlubPotrosacaWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))

        Dim retVal As String = ""
        Try
            retVal = CloudKlubPotrosacaWS.PromjenaBrojaKartice(gFirmaGUID, Me.KontaktID, Me.BrojKartice, noviBrojKartice)
            CloudKlubPotrosacaWS.Close()

        Catch ex As Exception
            retVal = ex.Message
            CloudKlubPotrosacaWS.Abort()
            GlobalServiceMessage("classKontakti-IzmjeniBrojKartice", ex.ToString)

        End Try

        Return retVal
    End Function

    Public Shared Sub QueueKontakti()
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            ' The cache is dropped before the service call, so a failing call leaves cacheKontakti
            ' Nothing, and that value is then passed to WriteCacheXML.
            If Not cacheKontakti Is Nothing Then
                cacheKontakti.Rows.Clear()
                cacheKontakti = Nothing
            End If

            Dim CloudKlubPotrosacaWS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
            CloudKlubPotrosacaWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CloudKlubPotrosacaWS.ClientCredentials.UserName.Password = gAutoLoginPassword
            CloudKlubPotrosacaWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
            Dim sMessage As String

            Try
                cacheKontakti = CloudKlubPotrosacaWS.DajKontakte(gFirmaGUID).Tables(0)
                CloudKlubPotrosacaWS.Close()

            Catch ex As Exception
                sMessage = ex.Message
                CloudKlubPotrosacaWS.Abort()

            End Try

            WriteCacheXML(cacheKontakti, "tblKontakti", Now)
        Else
            ' Offline, the cache is replaced only when tblKontakti.xml exists; otherwise it keeps
            ' its current value.
            If System.IO.File.Exists(String.Format("{0}{1}\{2}.xml", gMyDocFolder, gFirmaGUID, "tblKontakti")) Then

                If Not cacheKontakti Is Nothing Then
                    cacheKontakti.Rows.Clear()
                    cacheKontakti = Nothing
                End If

                cacheKontakti = ReadCacheXML("tblKontakti")
            End If

        End If

        ' Applied on both paths whenever a table is present.
        If Not cacheKontakti Is Nothing Then
            cacheKontakti.PrimaryKey = {cacheKontakti.Columns("KontaktID")}
        End If

    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If

        ' Dispose(Boolean) only records the call; repeated calls just set the flag again.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic To correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do Not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
