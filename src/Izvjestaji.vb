' Client-side wrappers around the remote CloudReal service for business premises, real-estate
' objects and contracts. Every service-calling method follows one pattern. It creates a fresh
' CloudRealClient, sets the username and password from gAutoLoginKorisnik and gAutoLoginPassword,
' points the endpoint at the address from Get_BL_Service_URI("CloudReal"), and makes exactly one
' call with gFirmaGUID. It then closes the channel, or aborts it in Finally if anything failed.
' Exceptions are reported through GlobalServiceMessage rather than rethrown, so callers get a
' default result: an empty DataSet, 0 or "". The delete methods also decode a text reply: empty
' means deleted, an "ERROR" prefix is shown as an error, and anything else is a pipe-separated
' list of numbers turned into a warning.
Imports System.ServiceModel
Imports LineWin.CloudRealEstate

Public Class classPoslovniProstori
    ''' <summary>
    ''' Fetches the grid DataSet for one ObjekatID within the current firm. If the call throws, the
    ''' error is reported and the empty DataSet created above is returned, so an empty result alone
    ''' does not distinguish failure from no rows.
    ''' </summary>
    Friend Shared Function PopulateGrid(ObjekatID As String) As DataSet
        Dim ds As New DataSet
        Dim sMessage As String = ""
        ' The client is built and its endpoint resolved before the Try, so an exception from the
        ' constructor or from Get_BL_Service_URI reaches the caller unreported, and no Abort is
        ' attempted.
        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        ' success becomes True only after Close returns, so Finally aborts the channel when either
        ' the service call or Close itself threw, and never aborts a channel that closed normally.
        Dim success As Boolean = False

        Try
            ds = client.PP_PopulateGrid(gFirmaGUID, ObjekatID, sMessage)
            client.Close()
            success = True
        Catch ex As Exception
            GlobalServiceMessage("classPoslovniProstori_PopulateGrid", ex.ToString())
        Finally
            If Not success Then
                client.Abort()
            End If
        End Try

        Return ds
    End Function

    ''' <summary>
    ''' Loads the field values of one premises record by integer ID. It uses the same
    ''' open-call-close-or-abort sequence, and an empty DataSet is returned when the call fails.
    ''' </summary>
    Friend Shared Function LoadFields(ID As Integer) As DataSet
        Dim ds As New DataSet
        Dim sMessage As String = ""
        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim success As Boolean = False

        Try
            ds = client.PP_LoadFields(gFirmaGUID, ID, sMessage)
            client.Close()
            success = True
        Catch ex As Exception
            GlobalServiceMessage("classPoslovniProstori_LoadFields", ex.ToString())
        Finally
            If Not success Then
                client.Abort()
            End If
        End Try

        Return ds
    End Function

    Friend Shared Sub UpdateManagerGuid(PoslovniID As Integer, DMID As Integer)

    End Sub

    ''' <summary>
    ''' Saves the DataSet as a new or existing record depending on isNew and returns the ID the
    ''' service reports. The result is 0 when the call throws, because ID keeps its initial value.
    ''' </summary>
    Friend Shared Function Snimi(isNew As Boolean, DS As DataSet) As Integer
        Dim ID As Integer = 0
        Dim message As String = ""
        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim success As Boolean = False

        Try
            ID = client.PP_Snimi(gFirmaGUID, DS, isNew, message)
            ' A non-empty message from the service is logged, but the returned ID is still passed
            ' back and the channel is still closed normally.
            If Not message = "" Then
                GlobalServiceMessage("classPoslovniProstori_Snimi", message)
            End If
            client.Close()
            success = True
        Catch ex As Exception
            ' The "Local:" prefix separates an exception raised on this side from a message
            ' returned by the service, which is logged under the same source name above.
            GlobalServiceMessage("classPoslovniProstori_Snimi", "Local:" + ex.ToString())
        Finally
            If Not success Then
                client.Abort()
            End If
        End Try

        Return ID
    End Function

    ''' <summary>
    ''' Deletes one premises record and returns True only when the service reply is empty. Any
    ''' non-empty reply or any exception yields False after the user has been shown an error or
    ''' warning.
    ''' </summary>
    Friend Shared Function Brisi(ID As Integer) As Boolean
        ' Success is the value handed back to the caller, while success2 only tracks whether the
        ' channel was closed cleanly. A refused delete therefore returns False yet still closes
        ' the channel normally.
        Dim Success As Boolean = True
        Dim Message As String = ""
        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim success2 As Boolean = False

        Try
            Message = client.PP_Brisi(gFirmaGUID, ID)

            ' In Visual Basic, comparing Nothing with "" using "=" is True, so a Nothing reply is
            ' treated the same as an empty one, meaning the record was deleted.
            If Not Message = "" Then
                Success = False

                ' A reply starting with "ERROR" is displayed whole as an error. Any other reply is
                ' taken as a list of numeric codes for the reasons the delete was refused.
                If Message.StartsWith("ERROR") Then
                    ErrorMessage(Message)
                Else
                    Dim msgArray() As String
                    Dim i As Integer = 0

                    ' For a reply "12|15", Split gives {"12","15"}, and each piece becomes its own
                    ' " - " line from LR(12) and LR(15), placed between LR(432) and LR(433) in the
                    ' warning.
                    msgArray = Message.Split("|")
                    Dim builder As New System.Text.StringBuilder()
                    For i = 0 To msgArray.GetLength(0) - 1
                        ' CInt throws on a piece that is not a number, such as an empty piece from
                        ' "12|". That exception lands in Catch, which sets Success to False, logs
                        ' it and aborts the channel.
                        builder.AppendLine(" - " + LR(CInt(msgArray(i).ToString)))
                    Next

                    WarningMessage(LR(432) + Chr(13) + Chr(10) + builder.ToString + Chr(13) + Chr(10) + LR(433))
                End If
            End If
            client.Close()
            success2 = True
        Catch ex As Exception
            Success = False
            GlobalServiceMessage("classPoslovniProstori_Brisi", ex.ToString())
        Finally
            If Not success2 Then
                client.Abort()
            End If
        End Try

        Return Success
    End Function
End Class

Public Class classRealObjekti
    ''' <summary>
    ''' Loads the object list for the current firm from the service. An empty DataSet is returned
    ''' when any step fails.
    ''' </summary>
    Friend Shared Function PopulateGrid(Optional ByVal sFilter As String = "") As DataSet
        Dim tblRealObjekti As New DataSet
        Dim sMessage As String = ""

        Dim success As Boolean = False

        ' Unlike the other methods, here the client is created inside the Try, so a failure while
        ' constructing it or resolving its address is also caught and reported.
        Dim client2 As CloudRealClient = Nothing
        Try
            client2 = New CloudRealClient()
            client2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client2.ClientCredentials.UserName.Password = gAutoLoginPassword
            client2.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))

            tblRealObjekti = client2.Objekti_PopulateGrid(gFirmaGUID, sMessage)

            client2.Close()
            success = True
        Catch ex As Exception
            GlobalServiceMessage("classRealObjekti_PopulateGrid", ex.ToString())
        Finally
            ' client2 can still be Nothing if the constructor threw, so Abort is attempted only on
            ' a client that actually exists.
            If Not success AndAlso client2 IsNot Nothing Then
                client2.Abort()
            End If
        End Try

        Return tblRealObjekti
    End Function

    ''' <summary>
    ''' Saves an object and returns its identifier as a string. The result is "" when the call
    ''' throws.
    ''' </summary>
    Friend Shared Function Snimi(isNew As Boolean, DS As DataSet) As String
        Dim ID As String = ""

        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim success As Boolean = False
        Try
            ID = client.Objekti_Snimi(gFirmaGUID, DS, isNew)
            client.Close()
            success = True
        Catch ex As Exception
            GlobalServiceMessage("classRealObjekti_Snimi", ex.ToString())
        Finally
            If Not success Then
                client.Abort()
            End If
        End Try

        Return ID
    End Function

    ''' <summary>
    ''' Deletes an object by its string ID using the same reply protocol as the premises delete:
    ''' empty means success, "ERROR…" is an error, and anything else is a pipe-separated list of
    ''' codes.
    ''' </summary>
    Friend Shared Function Brisi(ID As String) As Boolean

        Dim Success As Boolean = True

        Dim Message As String = ""


        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim success2 As Boolean = False

        Try
            Message = client.Objekti_Brisi(gFirmaGUID, ID)
            ' IsNullOrWhiteSpace also treats a reply made only of spaces as success, whereas the
            ' other delete methods accept only an empty reply or Nothing.
            If Not String.IsNullOrWhiteSpace(Message) Then
                Success = False

                If Message.StartsWith("ERROR") Then
                    ErrorMessage(Message)
                Else
                    Dim msgArray() As String
                    Dim i As Integer = 0

                    msgArray = Message.Split("|")
                    Dim builder As New System.Text.StringBuilder()
                    For i = 0 To msgArray.GetLength(0) - 1
                        builder.AppendLine(" - " + LR(CInt(msgArray(i).ToString)))
                    Next

                    WarningMessage(LR(432) + Chr(13) + Chr(10) + builder.ToString + Chr(13) + Chr(10) + LR(433))
                End If
            End If
            client.Close()
            success2 = True
        Catch ex As Exception
            Success = False
            GlobalServiceMessage("classRealObjekti_Snimi", ex.ToString())
        Finally
            If Not success2 Then
                client.Abort()
            End If
        End Try

        Return Success
    End Function
End Class

Public Class classRealServisi
    Friend Shared Function Vrati_UslugaVecFakturirana(UslugaID As String, UgovorID As Guid, Mjesec As Integer, Godina As Integer, Optional PPID As Guid = Nothing) As Boolean

    End Function

    Friend Shared Function VratiUkupnuPovrsinuUgovora(UgovorID As Guid) As Decimal

    End Function
End Class

Public Class classRealUgovor
    ''' <summary>
    ''' Fetches the contract grid for one ObjekatID. gLanguage is passed along with the firm GUID,
    ''' so the service receives the current language with the request.
    ''' </summary>
    Friend Shared Function PopulateGrid(ObjekatID As String) As DataSet
        Dim tblRealUgovori As New DataSet
        Dim sMessage As String = ""
        Dim success As Boolean = False

        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))


        Try
            tblRealUgovori = client.Ugovori_PopulateGrid(gFirmaGUID, ObjekatID, gLanguage, sMessage)
            client.Close()
            success = True
        Catch ex As Exception
            GlobalServiceMessage("classRealUgovor_PopulateGrid", ex.ToString())
        Finally
            If Not success Then
                client.Abort()
            End If
        End Try

        Return tblRealUgovori
    End Function


    ''' <summary>
    ''' Maps status numbers 0 to 4 onto LR(536) through LR(540). Any other StatusID, such as 5 or
    ''' -1, falls through the Select and returns "".
    ''' </summary>
    Private Function GetStatusOpis(StatusID As Integer) As String
        Dim Opis As String = ""

        Select Case StatusID
            Case 0
                Opis = LR(536)
            Case 1
                Opis = LR(537)
            Case 2
                Opis = LR(538)
            Case 3
                Opis = LR(539)
            Case 4
                Opis = LR(540)
        End Select

        Return Opis
    End Function

    ''' <summary>
    ''' Saves a contract and returns the integer ID from the service, or 0 when the call throws.
    ''' </summary>
    Friend Shared Function Snimi(isNew As Boolean, DS As DataSet) As Integer
        Dim ID As Integer = 0
        Dim Message As String = ""

        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))

        Dim success As Boolean = False
        Try
            ID = client.Ugovori_Snimi(gFirmaGUID, DS, isNew, Message)
            client.Close()
            success = True
            ' Here Close runs and success is set before the service message is checked, so a
            ' non-empty message is logged after the channel is already closed, and the returned ID
            ' is kept.
            If Not Message = "" Then
                GlobalServiceMessage("classRealUgovor_Snimi", Message)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classRealUgovor_Snimi", ex.ToString())
        Finally
            If Not success Then
                client.Abort()
            End If
        End Try

        Return ID
    End Function

    ''' <summary>
    ''' Deletes one contract by ID and returns False on any non-empty reply or exception. Replies
    ''' are decoded exactly as in the other delete methods, through the same LR(432)/LR(433) warning
    ''' frame.
    ''' </summary>
    Friend Shared Function Brisi(ID As Integer) As Boolean
        Dim msg As String = ""
        Dim Success As Boolean = True

        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim success2 As Boolean = False

        Try
            msg = client.Ugovori_Brisi(gFirmaGUID, ID)

            If Not msg = "" Then
                Success = False

                If msg.StartsWith("ERROR") Then
                    ErrorMessage(msg)
                Else
                    Dim msgArray() As String
                    Dim i As Integer = 0

                    msgArray = msg.Split("|")
                    Dim builder As New System.Text.StringBuilder()
                    For i = 0 To msgArray.GetLength(0) - 1
                        builder.AppendLine(" - " + LR(CInt(msgArray(i).ToString)))
                    Next

                    WarningMessage(LR(432) + Chr(13) + Chr(10) + builder.ToString + Chr(13) + Chr(10) + LR(433))
                End If
            End If
            client.Close()
            success2 = True
        Catch ex As Exception
            Success = False
            GlobalServiceMessage("classUgovori_Brisi", ex.ToString())
        Finally
            If Not success2 Then
                client.Abort()
            End If
        End Try

        Return Success
    End Function

    ''' <summary>
    ''' Loads one contract's data in the current language. A non-empty service message is logged
    ''' after the channel closes, but the DataSet is still returned.
    ''' </summary>
    Friend Shared Function LoadFields(UgovorID As Integer) As DataSet
        Dim tblUgovori As New DataSet
        Dim sMessage As String = ""

        Dim client As CloudRealClient = New CloudRealClient()
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim success As Boolean = False

        Try
            tblUgovori = client.Ugovori_Load(gFirmaGUID, UgovorID, gLanguage, sMessage)
            client.Close()
            success = True
            If Not sMessage = "" Then
                GlobalServiceMessage("classRealUgovor_LoadFields", sMessage)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classRealUgovor_LoadFields", ex.ToString())
        Finally
            If Not success Then
                client.Abort()
            End If
        End Try

        Return tblUgovori
    End Function
End Class
