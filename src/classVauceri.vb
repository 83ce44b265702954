' Wraps the voucher service calls for a form. The shared methods fetch or delete voucher headers
' and items through a new CloudRMServisi4 client on each call. The instance methods save a header
' or an item, or import serial numbers, and then report the outcome back to the owning form. Every
' call sets the auto-login credentials and the endpoint before use, closes the client on success
' and aborts it otherwise. The constructor decides which form method receives the result, so an
' instance must be built with the mode that matches the method it will run.
Imports DevExpress.XtraEditors

Public Class classVauceri

    ''' <summary>
    ''' Set by the constructor only when the mode is 0 or 1. SnimiZaglavlje and SnimiStavku invoke
    ''' it with the old ID, the ID the service returned and the error text.
    ''' </summary>
    Private _callClient As CallClientSync
    ''' <summary>
    ''' Set only when the mode is neither 0 nor 1. ImportSerijskihBrojeva invokes it with the error
    ''' text alone.
    ''' </summary>
    Private _callSimple As CallSimple
    ''' <summary>
    ''' Form whose Invoke runs the callbacks on its UI thread. The constructor casts it to
    ''' VauceriForm to bind those callbacks.
    ''' </summary>
    Private _ClientForm As XtraForm

    Private Delegate Sub CallClientSync(ByVal oldID As Integer, ByVal NewID As Integer, ByVal Message As String)

    Private Delegate Sub CallSimple(ByVal Message As String)


    ''' <summary>
    ''' Leaves every instance field Nothing, so only the shared members have what they need when an
    ''' instance is built this way.
    ''' </summary>
    Sub New()
        'dummy constructor
    End Sub


    ''' <summary>
    ''' PosebnaAkcija picks the callback. 0 binds SnimiZagEnd, 1 binds SnimiStaEnd, and any other
    ''' value, for example 2 or -1, binds ImportCallback to the single-string delegate. The cast
    ''' throws if _Forma is not a VauceriForm. ImeForme is not read here.
    ''' </summary>
    Sub New(_Forma As XtraForm, PosebnaAkcija As Short, ByVal ImeForme As String)
        _ClientForm = _Forma
        If PosebnaAkcija = 0 Then
            _callClient = New CallClientSync(AddressOf CType(_ClientForm, VauceriForm).SnimiZagEnd)
        ElseIf PosebnaAkcija = 1 Then
            _callClient = New CallClientSync(AddressOf CType(_ClientForm, VauceriForm).SnimiStaEnd)
        Else
            _callSimple = New CallSimple(AddressOf CType(_ClientForm, VauceriForm).ImportCallback)
        End If

    End Sub

    ''' <summary>
    ''' Shared by all instances and filled once by CreateVauceriStructure. The fetch methods below
    ''' declare locals with the same name, so they never read or change this cache.
    ''' </summary>
    Friend Shared cachoVauceri As New DataSet("Vauceri")
    ''' <summary>
    ''' Guard flag, set to True only after both tables and the relation have been added.
    ''' </summary>
    Friend Shared cachoVauceheri_Created As Boolean = False

    ''' <summary>
    ''' Builds an empty header table and an empty item table, keyed on VZ_ID and VS_ID, and links
    ''' them by VZ_ID. Later calls return at once, so the schema is added to the shared DataSet only
    ''' once per process.
    ''' </summary>
    Friend Shared Sub CreateVauceriStructure()
        If cachoVauceheri_Created = True Then
            Exit Sub

        End If

        Dim tblVauceriZag As New DataTable("tblVauceriZag")
        Dim tblVauceriSta As New DataTable("tblVauceriSta")

        tblVauceriZag.Columns.Add("VZ_ID", GetType(Integer))
        tblVauceriZag.Columns.Add("VZ_NAZIV", GetType(String))
        tblVauceriZag.Columns.Add("VZ_IZDAVACID", GetType(String))
        tblVauceriZag.Columns.Add("VZ_VRIJEDIOD", GetType(Date))
        tblVauceriZag.Columns.Add("VZ_VRIJEDIDO", GetType(Date))
        tblVauceriZag.Columns.Add("VZ_TIP", GetType(Byte))
        tblVauceriZag.Columns.Add("VZ_SKLADISTA", GetType(String))
        tblVauceriZag.Columns.Add("Partner", GetType(String))
        tblVauceriZag.PrimaryKey = New DataColumn() {tblVauceriZag.Columns("VZ_ID")}

        tblVauceriSta.Columns.Add("VS_ID", GetType(Integer))
        tblVauceriSta.Columns.Add("VZ_ID", GetType(Integer))
        tblVauceriSta.Columns.Add("VS_SERBR", GetType(String))
        tblVauceriSta.Columns.Add("VS_KOLICINA", GetType(Decimal))
        tblVauceriSta.PrimaryKey = New DataColumn() {tblVauceriSta.Columns("VS_ID")}

        ' New item rows default to header 0 and quantity 0 when the caller leaves those columns
        ' unset.
        tblVauceriSta.Columns("VZ_ID").DefaultValue = 0
        tblVauceriSta.Columns("VS_KOLICINA").DefaultValue = 0D

        cachoVauceri.Tables.Add(tblVauceriZag)
        cachoVauceri.Tables.Add(tblVauceriSta)

        Dim parentColumn As DataColumn = tblVauceriZag.Columns("VZ_ID")
        Dim childColumn As DataColumn = tblVauceriSta.Columns("VZ_ID")
        ' The last argument False creates no constraints, so an item may carry a VZ_ID with no
        ' matching header, such as the default 0, without raising an exception.
        Dim ZaglavljeStavke As New DataRelation("ZaglavljeStavke", parentColumn, childColumn, False)

        cachoVauceri.Relations.Add(ZaglavljeStavke)

        ' Marks the empty structure as unchanged, so later edits are the only pending changes.
        cachoVauceri.AcceptChanges()

        cachoVauceheri_Created = True
    End Sub

    ''' <summary>
    ''' Returns the first table of the service's header list for the current firm. It returns
    ''' Nothing when offline or when the call fails, because the local DataSet then stays empty with
    ''' zero tables.
    ''' </summary>
    Friend Shared Function PopulateGridZag() As DataTable
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        ' Becomes True only after Close succeeds. In every other case the Finally block aborts the
        ' channel, including when Close itself throws.
        Dim Closed = False

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The address is looked up through Get_BL_Service_URI on every call rather than stored on
        ' the class.
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim cachoVauceri As New DataSet("VauceriZag")

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                cachoVauceri = objRemote_service.Vauceri_PopulateGridZag(gFirmaGUID)
                objRemote_service.Close()
                Closed = True
            Catch ex As Exception
                ' The error is logged with the class and method name and then swallowed. The
                ' caller sees only the Nothing result.
                GlobalServiceMessage("classVauceri" & "_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Closed = False Then
                    objRemote_service.Abort()
                End If
            End Try
        End If

        ' Example: offline, the DataSet created above has no tables, so Count is 0 and the
        ' function returns Nothing.
        If cachoVauceri.Tables.Count > 0 Then
            PopulateGridZag = cachoVauceri.Tables(0)
        Else
            PopulateGridZag = Nothing
        End If
    End Function

    ''' <summary>
    ''' Same flow as PopulateGridZag, but the service is asked only for the items of header ZagID.
    ''' </summary>
    Friend Shared Function PopulateGridSta(ZagID As Integer) As DataTable
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Closed = False

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim cachoVauceri As New DataSet("VauceriSta")

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                cachoVauceri = objRemote_service.Vauceri_PopulateGridSta(gFirmaGUID, ZagID)
                objRemote_service.Close()
                Closed = True
            Catch ex As Exception
                GlobalServiceMessage("classVauceri" & "_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Closed = False Then
                    objRemote_service.Abort()
                End If
            End Try
        End If

        If cachoVauceri.Tables.Count > 0 Then
            PopulateGridSta = cachoVauceri.Tables(0)
        Else
            PopulateGridSta = Nothing
        End If
    End Function

    ''' <summary>
    ''' Same flow, returning the first table for the single header zagID, or Nothing.
    ''' </summary>
    Friend Shared Function LoadZaglavlje(zagID As Integer) As DataTable
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Closed = False

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim cachoVauceri As New DataSet("Zaglavlje")

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                cachoVauceri = objRemote_service.Vauceri_LoadZaglavlje(gFirmaGUID, zagID)
                objRemote_service.Close()
                Closed = True
            Catch ex As Exception
                GlobalServiceMessage("classVauceri" & "_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Closed = False Then
                    objRemote_service.Abort()
                End If
            End Try
        End If

        If cachoVauceri.Tables.Count > 0 Then
            LoadZaglavlje = cachoVauceri.Tables(0)
        Else
            LoadZaglavlje = Nothing
        End If
    End Function

    ''' <summary>
    ''' Same flow, returning the first table for the single item staID, or Nothing.
    ''' </summary>
    Friend Shared Function LoadStavku(staID As Integer) As DataTable
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Closed = False

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim cachoVauceri As New DataSet("Stavka")

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                cachoVauceri = objRemote_service.Vauceri_LoadStavku(gFirmaGUID, staID)
                objRemote_service.Close()
                Closed = True
            Catch ex As Exception
                GlobalServiceMessage("classVauceri" & "_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Closed = False Then
                    objRemote_service.Abort()
                End If
            End Try
        End If

        If cachoVauceri.Tables.Count > 0 Then
            LoadStavku = cachoVauceri.Tables(0)
        Else
            LoadStavku = Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the service's reply text for deleting header zagID. It stays empty when offline and
    ''' holds the exception message when the call fails, so the caller gets an empty string only
    ''' when nothing was sent or the service itself replied with one.
    ''' </summary>
    Friend Shared Function BrisiZaglavlje(zagID As Integer) As String
        BrisiZaglavlje = ""
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Closed = False

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                BrisiZaglavlje = objRemote_service.Vauceri_BrisiZaglavlje(gFirmaGUID, zagID)
                objRemote_service.Close()
                Closed = True
            Catch ex As Exception
                BrisiZaglavlje = ex.Message
                GlobalServiceMessage("classVauceri" & "_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Closed = False Then
                    objRemote_service.Abort()
                End If
            End Try
        End If
    End Function

    ''' <summary>
    ''' Same contract as BrisiZaglavlje, applied to the single item staID.
    ''' </summary>
    Friend Shared Function BrisiStavku(staID As Integer) As String
        BrisiStavku = ""
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Closed = False

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                BrisiStavku = objRemote_service.Vauceri_BrisiStavku(gFirmaGUID, staID)
                objRemote_service.Close()
                Closed = True
            Catch ex As Exception
                BrisiStavku = ex.Message
                GlobalServiceMessage("classVauceri" & "_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Closed = False Then
                    objRemote_service.Abort()
                End If
            End Try
        End If
    End Function

    ''' <summary>
    ''' Sends the header fields and the isNew flag to the service, which returns the stored ID. The
    ''' result then goes to the callback bound in the constructor, so this method needs an instance
    ''' built with mode 0.
    ''' </summary>
    Friend Sub SnimiZaglavlje(isNew As Boolean, zagID As Integer, Naziv As String, izdavacID As String, vrijediOd As Date, vrijediDo As Date, vrijednost As Decimal, tip As Short, nizSkladista As String)
        Dim NewID As Integer
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Greska As String = String.Empty

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim Closed = False

        Try
            ' Greska starts empty and is passed along with the other arguments. Whatever it holds
            ' afterwards goes to the form as the error text.
            NewID = objRemote_service.Vauceri_SnimiZaglavlje(gFirmaGUID, zagID, Naziv, izdavacID, vrijediOd, vrijediDo, vrijednost, tip, nizSkladista, isNew, Greska)
            objRemote_service.Close()
            Closed = True
        Catch ex As Exception
            ' After a failure NewID keeps its default 0. The form is still called afterwards
            ' through Invoke, which runs the callback on the form's thread and waits for it, and
            ' it receives zagID, 0 and the current Greska.
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        Finally
            If Closed = False Then
                objRemote_service.Abort()
            End If
        End Try
        '' na kraju updejtanje formi 
        _ClientForm.Invoke(_callClient, zagID, NewID, Greska)

        Threading.Thread.Sleep(1)

    End Sub


    ''' <summary>
    ''' Same flow as SnimiZaglavlje: the callback receives the item's temporary staID and the new item ID.
    ''' </summary>
    Friend Sub SnimiStavku(isNew As Boolean, staID As Integer, zagID As Integer, SerBr As String, Kolicina As Decimal)
        ' Needs an instance built with mode 1, so that _callClient points to SnimiStaEnd.
        Dim NewID As Integer
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Greska As String = String.Empty

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim Closed = False

        Try
            ' If this throws, NewID stays 0 and the form still receives staID, 0 and Greska once
            ' the Try block ends.
            NewID = objRemote_service.Vauceri_SnimiStavku(gFirmaGUID, staID, zagID, SerBr, Kolicina, isNew, Greska)
            objRemote_service.Close()
            Closed = True
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        Finally
            If Closed = False Then
                objRemote_service.Abort()
            End If
        End Try

        '' na kraju updejtanje formi 
        _ClientForm.Invoke(_callClient, staID, NewID, Greska)

        Threading.Thread.Sleep(1)

    End Sub

    ''' <summary>
    ''' Sends the raw bytes for header zagID and hands the service's reply text to ImportCallback.
    ''' It needs an instance built with any mode other than 0 or 1.
    ''' </summary>
    Friend Sub ImportSerijskihBrojeva(zagID As Integer, data As Byte())
        Dim objRemote_service As New CloudRMServisi4.CloudRMServisi4Client
        Dim Greska As String = String.Empty

        objRemote_service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objRemote_service.ClientCredentials.UserName.Password = gAutoLoginPassword
        objRemote_service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim Closed = False

        Try
            ' The service's reply replaces the empty Greska. If the call throws, Greska stays
            ' empty, because the exception is only logged.
            Greska = objRemote_service.Vauceri_ImportSerijskih(gFirmaGUID, zagID, data)
            objRemote_service.Close()
            Closed = True
        Catch ex As Exception
            GlobalServiceMessage(Me.GetType().Name & "-" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
        Finally
            If Closed = False Then
                objRemote_service.Abort()
            End If
        End Try

        ' Runs ImportCallback on the form's UI thread and blocks until it returns. A failed call
        ' still reaches this line with an empty message.
        _ClientForm.Invoke(_callSimple, Greska)

        Threading.Thread.Sleep(1)

    End Sub
End Class
