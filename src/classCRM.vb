' Wraps calls to the CloudAlati service for CRM data: partner, journal, contact, task and type
' grids, loading, saving and deleting tasks, and maintaining types, plus local helpers that map
' task types and statuses to localized names. Every service method builds a new client, takes its
' credentials from gAutoLoginKorisnik and gAutoLoginPassword and its endpoint from
' Get_BL_Service_URI("CloudAlati"), and passes gFirmaGUID as the first service argument.
' Exceptions are caught and shown through WarningMessage rather than passed to the caller. A
' Closed flag is set only after a successful Close, so each Finally block aborts the client after
' an exception or an early return. Task rows are then changed locally, with user and partner keys
' replaced by names from mColUsers and classPartneri.cachePartneri.
Imports System.ServiceModel

Public Class classCRM

    ''' <summary>
    ''' Returns the first table of the service's partner grid for the current firm and language. If
    ''' the call fails, the caller gets the empty table created below, not Nothing.
    ''' </summary>
    Friend Shared Function CRM_PopulateGridPartneri() As DataTable

        Dim dt As New DataTable

        Dim Closed As Boolean = False
        Dim BL As New CloudAlati.CloudAlatiClient

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            dt = BL.CRM_PopulateGridPartneri(gFirmaGUID, gLanguage).Tables(0)

            BL.Close()

            ' This is set only after Close succeeds. If Close throws, Finally still calls Abort on
            ' the half-closed channel.
            Closed = True
        Catch ex As Exception
            WarningMessage(ex.Message)
        Finally
            ' Abort drops the channel without the closing handshake, so a faulted client cannot
            ' throw again here.
            If Not Closed Then BL.Abort()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Same pattern as the partner grid, filtered by PartnerID. A failed call yields an empty
    ''' table.
    ''' </summary>
    Friend Shared Function CRM_PopulateGridJournal(ByVal PartnerID As String) As DataTable

        Dim dt As New DataTable

        Dim Closed As Boolean = False
        Dim BL As New CloudAlati.CloudAlatiClient

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            dt = BL.CRM_PopulateGridJournal(gFirmaGUID, PartnerID, gLanguage).Tables(0)

            BL.Close()

            Closed = True
        Catch ex As Exception
            WarningMessage(ex.Message)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Unlike the grid methods above, this returns Nothing on any failure, so callers must test for
    ''' Nothing before binding.
    ''' </summary>
    Friend Shared Function CRM_BA_PopusteGRID(OdDat As Date, Dodat As Date, NizUsers As String, IncludeKG As Short) As DataTable
        Dim ds As New DataSet

        Dim Closed As Boolean = False
        Dim BL As New CloudAlati.CloudAlatiClient

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Dim Odgovor = ""

        Try

            ' The service reports problems by filling Odgovor instead of faulting. Any non-empty
            ' text is treated as an error.
            ds = BL.CRMBA_PopulateGRID(gFirmaGUID, OdDat, Dodat, NizUsers, gLanguage, IncludeKG, Odgovor)

            BL.Close()

            Closed = True

            ' This check runs after the client is closed, so an early return here does not trigger
            ' Abort.
            If Odgovor <> "" Then
                WarningMessage(Odgovor)
                Return Nothing
            End If


        Catch ex As Exception
            WarningMessage(ex.Message)
            Return Nothing
        Finally
            If Not Closed Then BL.Abort()
        End Try

        Return ds.Tables(0)

    End Function

    ''' <summary>
    ''' Slobodni is passed to the service unchanged. A failed call yields an empty table.
    ''' </summary>
    Friend Shared Function CRM_PopulateGridKonakti(PartnerID As String, Slobodni As Short) As DataTable

        Dim dt As New DataTable

        Dim Closed As Boolean = False
        Dim BL As New CloudAlati.CloudAlatiClient

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try

            dt = BL.CRM_PopulateGridKontakti(gFirmaGUID, PartnerID, gLanguage, Slobodni).Tables(0)

            BL.Close()

            Closed = True
        Catch ex As Exception
            WarningMessage(ex.Message)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        Return dt
    End Function

    ''' <summary>
    ''' Returns the task table with USERNAME filled and CRM_ID as primary key, so callers can use
    ''' Rows.Find. If the service call throws, dt is still Nothing and Nothing is returned.
    ''' </summary>
    Friend Shared Function CRM_PopulateGridTasks(PartnerID As String) As DataTable

        Dim dt As New DataTable
        Dim ds As New DataSet

        Dim Odgovor = ""
        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            dt = Nothing

            ds = BL.CRM_PopulateGridTasks(gFirmaGUID, PartnerID, gLanguage, Odgovor)
            If ds IsNot Nothing Then
                If ds.Tables.Count > 0 Then
                    dt = ds.Tables(0)

                    ' Each USERNAME becomes "Ime Prezime" of the mColUsers entry keyed by the
                    ' row's CRM_USERID as a string. For example, CRM_USERID 7 looks up key "7".
                    For i = 0 To dt.Rows.Count - 1
                        dt.Rows(i)("USERNAME") = mColUsers.Item(dt.Rows(i)("CRM_USERID").ToString()).Ime & " " & mColUsers.Item(dt.Rows(i)("CRM_USERID").ToString()).Prezime
                    Next
                    ' Without AcceptChanges, the local name fill would show up as pending row
                    ' modifications.
                    dt.AcceptChanges()
                End If
            End If
            ds.Dispose()

            If Odgovor <> "" Then
                WarningMessage("Service: " & Odgovor)
                ' Returning before Close leaves Closed false, so Finally aborts the client.
                Return Nothing
            End If

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        ' The key is set only when a table came back. It requires CRM_ID values to be unique.
        If dt IsNot Nothing Then dt.PrimaryKey = New DataColumn() {dt.Columns("CRM_ID")}

        Return dt

    End Function

    ''' <summary>
    ''' Tip selects which kind of types the service lists. dt is cleared first so that a failed call
    ''' returns Nothing, not an empty table.
    ''' </summary>
    Friend Shared Function CRM_GetVrstaDS(Tip As Short) As DataTable

        Dim dt As New DataTable

        Dim Odgovor = ""
        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            dt = Nothing
            dt = BL.CRM_GetVrstaDS(gFirmaGUID, Tip, gLanguage).Tables(0)

            If Odgovor <> "" Then
                WarningMessage("Service: " & Odgovor)
                Return Nothing
            End If

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Odgovor is ByRef and is passed straight to the service, so the caller receives the service's
    ''' message text. A failed call returns Nothing.
    ''' </summary>
    Friend Shared Function CRM_Load(ID As Integer, ByRef Odgovor As String) As DataSet

        Dim ds As New DataSet

        Dim lOdgovor = ""
        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            ds = Nothing
            ds = BL.CRM_LoadFields(gFirmaGUID, ID, GetUser.UserID, Odgovor)

            If lOdgovor <> "" Then
                WarningMessage("Service: " & lOdgovor)
                Return Nothing
            End If

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        Return ds

    End Function

    ''' <summary>
    ''' Returns the ID the server assigned or kept for the task, or 0 if the call throws. A service
    ''' message is shown, but the returned ID is still used.
    ''' </summary>
    Friend Shared Function CRM_SnimiTask(isNew As Boolean, DS As DataSet, Tip As Integer) As Integer

        Dim IDnaServeru = 0
        Dim Odgovor = ""

        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            IDnaServeru = BL.CRM_SnimiTask(gFirmaGUID, isNew, DS, Tip, Odgovor)

            If Odgovor <> "" Then
                WarningMessage("Service: " & Odgovor)
            End If

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        Return IDnaServeru

    End Function

    ''' <summary>
    ''' Returns only the first row of the service result, after resolving display names, or Nothing
    ''' when no row came back or the call failed.
    ''' </summary>
    Friend Shared Function CRM_TaskGetRow(ID As Integer) As DataRow

        Dim Odgovor = ""
        Dim Closed As Boolean = False
        Dim dt As New DataTable
        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            dt = BL.CRM_TaskGetRow(gFirmaGUID, ID, gLanguage, Odgovor).Tables(0)

            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    dt.Rows(i)("USERNAME") = mColUsers.Item(dt.Rows(i)("CRM_USERID").ToString()).Ime & " " & mColUsers.Item(dt.Rows(i)("CRM_USERID").ToString()).Prezime

                    ' How KORISNIK2 is read depends on TIP_ID: for 1 and 2 it holds a user key,
                    ' for 0 and 4 a partner key. For other types it is left as stored.
                    If dt.Rows(i)("TIP_ID") = 1 Or dt.Rows(i)("TIP_ID") = 2 Then
                        If NullToPrazno(dt.Rows(i)("KORISNIK2")) <> "" Then
                            ' For example, for a TIP_ID of 2 with KORISNIK2 "12", the value is
                            ' replaced by the name of mColUsers item "12".
                            dt.Rows(i)("KORISNIK2") = mColUsers.Item(dt.Rows(i)("KORISNIK2").ToString()).Ime & " " & mColUsers.Item(dt.Rows(i)("KORISNIK2").ToString()).Prezime
                        End If
                    ElseIf dt.Rows(i)("TIP_ID") = 0 Or dt.Rows(i)("TIP_ID") = 4 Then
                        If NullToPrazno(dt.Rows(i)("KORISNIK2")) <> "" Then
                            ' Rows.Find needs the partner cache to have a primary key on the
                            ' partner ID. The key is overwritten with that partner's P_NAZIV.
                            dt.Rows(i)("KORISNIK2") = classPartneri.cachePartneri.Rows.Find(dt.Rows(i)("KORISNIK2"))("P_NAZIV")
                        End If
                    End If


                Next
                dt.AcceptChanges()
            End If

            If Odgovor <> "" Then
                WarningMessage("Service: " & Odgovor)
            End If

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        ' An empty table means either no task with this ID or a failed call, and the two cases
        ' look the same to the caller.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)

    End Function

    ''' <summary>
    ''' Deletes the task by ID. Errors are only shown, so the caller cannot tell whether the delete
    ''' succeeded.
    ''' </summary>
    Friend Shared Sub CRM_BrisiTask(ID As Integer)

        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            BL.CRM_BrisiTask(gFirmaGUID, ID)

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

    End Sub

    ''' <summary>
    ''' Saves a type and returns the VrstaID reported by the service, or 0 if the call throws.
    ''' </summary>
    Friend Shared Function CRM_Vrste_Snimi(VrstaID As Integer, TipID As Integer, Naziv As String, Naziv2 As String) As Integer

        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim lVrstaID = 0
        Try
            lVrstaID = BL.CRM_Vrste_Snimi(gFirmaGUID, VrstaID, TipID, Naziv, Naziv2)
            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

        Return lVrstaID
    End Function

    ''' <summary>
    ''' Deletes the type by ID. Failures are reported only through WarningMessage.
    ''' </summary>
    Friend Shared Sub CRM_Vrste_Brisi(VrstaID As Integer)

        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            BL.CRM_Vrste_Brisi(gFirmaGUID, VrstaID)

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

    End Sub

    ''' <summary>
    ''' Passes Partner and Centrala to the service unchanged. The warning prefix names this method
    ''' so its errors can be told apart from the generic "Local:" messages.
    ''' </summary>
    Friend Shared Sub CRM_Kontakti_ZaduziRazduzi(Partner As String, Centrala As String)

        Dim Closed As Boolean = False

        Dim BL As New CloudAlati.CloudAlatiClient
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))

        Try

            BL.CRM_Kontakti_ZaduziRazduzi(gFirmaGUID, Partner, Centrala)

            BL.Close()

            Closed = True

        Catch ex As Exception
            WarningMessage("Local_CRM_Kontakti_ZaduziRazduzi: " & ex.ToString)
        Finally
            If Not Closed Then BL.Abort()
        End Try

    End Sub

    ''' <summary>
    ''' Maps Tip onto consecutive LR entries starting at 2992. Tip 0 gives LR(2992) and Tip 3 gives
    ''' LR(2995), upper-cased.
    ''' </summary>
    Friend Shared Function CRM_TipNaziv(Tip As Short) As String
        Return LR(2992 + Tip).ToUpper
    End Function

    ''' <summary>
    ''' This is the inverse of CRM_TipNaziv for types 0 through 6. Because the cases are
    ''' upper-cased, Naziv must be upper-case to match. Any unmatched name returns 0, the same as
    ''' the first type.
    ''' </summary>
    Friend Shared Function CRM_TipID(Naziv As String) As Integer
        Select Case Naziv
            Case LR(2992).ToUpper
                Return 0
            Case LR(2993).ToUpper
                Return 1
            Case LR(2994).ToUpper
                Return 2
            Case LR(2995).ToUpper
                Return 3
            Case LR(2996).ToUpper
                Return 4
            Case LR(2997).ToUpper
                Return 5
            Case LR(2998).ToUpper
                Return 6
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Builds a three-row lookup table of status IDs "0" to "2" with their localized names. It is
    ''' suitable as a combo or grid lookup source.
    ''' </summary>
    Friend Shared Function GetStatusDT() As DataTable

        Dim DT As New DataTable
        DT.Columns.Add("ID", GetType(String))
        DT.Columns.Add("NAZIV", GetType(String))
        Dim DR As DataRow
        For i = 0 To 2
            DR = DT.NewRow
            ' IDs are stored as strings so they match the string keys that GetStatusNaziv selects
            ' on.
            DR("ID") = i.ToString
            ' The integer i is converted implicitly to the String parameter, for example 1 becomes
            ' "1".
            DR("NAZIV") = GetStatusNaziv(i)
            DT.Rows.Add(DR)
        Next
        DT.AcceptChanges()

        Return DT

    End Function

    ''' <summary>
    ''' Status is normalized with NullToPrazno before the Select. Any value other than "1" or "2"
    ''' gets the same text as "0".
    ''' </summary>
    Friend Shared Function GetStatusNaziv(Status As String) As String

        Status = NullToPrazno(Status)

        Select Case Status
            Case "0"
                Return LR(3000)

            Case "1"
                Return LR(538)

            Case "2"
                Return LR(1765)
            Case Else
                Return LR(3000)
        End Select

    End Function

End Class
