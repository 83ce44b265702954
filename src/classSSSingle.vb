' Each method handles one journal order or item in one of two modes. When gOnlineOffLine is
' OnLine, it calls the matching _Stalna operation on a CloudGKClient set up with the auto-login
' credentials and the CloudGK endpoint. Otherwise it reads or edits the in-memory table
' classSSDnevni.cachoSSMaster, and every offline write calls XML_Sync("tblSSMaster"). Synchronous
' online calls close the client on success, abort it and rethrow on failure, and show any text the
' service returns in its message parameter. Saving online is split: Snimi starts the call and
' SnimiCallBack finishes it later, updating the fSSDnevni grid on the control's thread.
Imports LineWin.CloudGK
Public Class classSSSingle

    ''' <summary>
    ''' Offline, the result starts as _datum, or today when _datum keeps its default. FormatDateTime
    ''' turns it into short-date text and back to a Date, so the time of day is dropped. That value
    ''' then gives way to the stored SSM_DATNALOG if the order exists in that year. For example,
    ''' with no matching row and no _datum, the result is today at midnight.
    ''' </summary>
    Friend Shared Function GetNalogDatum(ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, Optional ByVal _datum As Date = #1/1/1905#) As Date
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sFunctionString As String = String.Empty
            Try
                ' sFunctionString is checked after the call, and any text in it is shown to the
                ' user; the returned date is still used.
                GetNalogDatum = client.GetNalogDatum_Stalna(gFirmaGUID, _vn, _nalog, Godina, _datum, sFunctionString)
                client.Close()
            Catch
                client.Abort()
                Throw
            End Try
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
            End If
        Else
            If _datum = #1/1/1905# Then
                GetNalogDatum = FormatDateTime(Now, DateFormat.ShortDate)
            Else
                GetNalogDatum = FormatDateTime(_datum, DateFormat.ShortDate)
            End If
            ' Order type and number are matched as text, and the year condition comes from
            ' RowFilterGodina on SSM_DATNALOG.
            Dim findView As DataView = New DataView(classSSDnevni.cachoSSMaster) With {.RowFilter = "SSM_VN='" & _vn & "' AND SSM_NALOG='" & _nalog & "' AND " & RowFilterGodina("SSM_DATNALOG", Godina)}
            ' The first matching row of the year wins, as in ProvjeraDatumaNaloga.
            If findView.Count > 0 Then GetNalogDatum = CDate(findView(0).Item("SSM_DATNALOG").ToString)
        End If
    End Function

    ''' <summary>
    ''' Returns "" when offline and the cache is missing, empty or has no order of this type in the
    ''' user's year, so callers must handle an empty number.
    ''' </summary>
    Friend Shared Function GetZadnjiNalog(ByVal vrstaNaloga As String) As String
        ' Every path that finds nothing leaves this empty value, which is why the summary warns
        ' callers.
        GetZadnjiNalog = ""
        'Svaki raèun ima vrstu koja se može mijenjati (Np. privremeni raèun, predraèun, ...) i svaka raèunska operacija vrsta ima neku predefiniranu zadanu vrstu raèuna.
        'Te vrste raèuna se koriste prilikom prijenosa i sl.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sFunctionString As String = String.Empty
            Try
                GetZadnjiNalog = client.GetZadnjiNalog_Stalna(gFirmaGUID, vrstaNaloga, gUserGodina, sFunctionString)
                client.Close()
            Catch
                client.Abort()
                Throw
            End Try
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
            End If
        Else
            If classSSDnevni.cachoSSMaster IsNot Nothing AndAlso classSSDnevni.cachoSSMaster.Rows.Count > 0 Then
                ' Only the user's year counts, as online. The sort is on text, so the highest
                ' number comes first only while all numbers are six digits wide.
                Dim findView As DataView = New DataView(classSSDnevni.cachoSSMaster) With {.RowFilter = "SSM_VN='" & vrstaNaloga & "' AND " & RowFilterGodina("SSM_DATNALOG", gUserGodina), .Sort = "SSM_NALOG DESC"}
                ' Worked example: if the top row holds "000041", then 41 + 1 = 42, giving "42".
                ' Two characters means four zeros are taken from the pad, so the result is
                ' "000042".
                If findView.Count > 0 Then
                    GetZadnjiNalog = findView(0).Item("SSM_NALOG").ToString
                    GetZadnjiNalog = CStr(CInt(GetZadnjiNalog) + 1)
                    GetZadnjiNalog = Left("000000", 6 - GetZadnjiNalog.Length) & GetZadnjiNalog
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' The result is True only when the order exists and its stored date differs from
    ''' kontrolniDatum. It is False when the order is missing, when the dates are equal, and online
    ''' whenever the service sends back a message.
    ''' </summary>
    Friend Shared Function ProvjeraDatumaNaloga(ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date) As Boolean
        ProvjeraDatumaNaloga = False
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sFunctionString As String = String.Empty
            Dim novaVrijednost As Boolean
            Try
                novaVrijednost = client.ProvjeraDatumaNaloga_Stalna(gFirmaGUID, VN, Nalog, GODINA, kontrolniDatum, sFunctionString)
                client.Close()
            Catch
                client.Abort()
                Throw
            End Try
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
                ' A service message overrides the service's answer, so a failed check reads as "no
                ' difference".
                ProvjeraDatumaNaloga = False
            Else
                ProvjeraDatumaNaloga = novaVrijednost
            End If
        Else
            Dim findView As DataView = New DataView(classSSDnevni.cachoSSMaster) With {.RowFilter = "SSM_VN='" & VN & "' AND SSM_NALOG='" & Nalog & "' AND " & RowFilterGodina("SSM_DATNALOG", GODINA)}
            ' Under late binding any nonzero count counts as True, so this means "at least one
            ' match".
            If findView.Count Then
                Dim rowDatumNaloga As Object = findView(0).Item("SSM_DATNALOG")
                ' The stored value is an Object, so it is compared as a date including its time of
                ' day; a stored time other than midnight differs from a date-only kontrolniDatum.
                If rowDatumNaloga <> kontrolniDatum Then
                    ProvjeraDatumaNaloga = True
                End If
            End If
            findView.Dispose()
        End If
    End Function

    ''' <summary>
    ''' Online, the result is the service's message, and an empty string means success. Offline it
    ''' always stays empty.
    ''' </summary>
    Friend Shared Function PromjeniDatumNaloga(ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date) As String
        PromjeniDatumNaloga = String.Empty
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Try
                PromjeniDatumNaloga = client.PromjeniDatumNaloga_Stalna(gFirmaGUID, VN, Nalog, GODINA, kontrolniDatum)
                client.Close()
            Catch
                client.Abort()
                Throw
            End Try
            If PromjeniDatumNaloga <> String.Empty Then
                MsgBox(PromjeniDatumNaloga)
            End If
        Else
            ' The date is written to every row of that order in that year, so all of its rows keep
            ' one date.
            Dim u() As DataRow = classSSDnevni.cachoSSMaster.Select("SSM_VN='" & VN & "' AND SSM_NALOG='" & Nalog & "' AND " & RowFilterGodina("SSM_DATNALOG", GODINA))
            If u.Count > 0 Then
                For Each urow As DataRow In u
                    urow.Item("SSM_DATNALOG") = kontrolniDatum
                Next
                ' Accepting the edits first means the cached rows no longer count as modified when
                ' XML_Sync runs.
                classSSDnevni.cachoSSMaster.AcceptChanges()
                XML_Sync("tblSSMaster")
            End If
        End If
    End Function


#Region "    LOAD_Create_Items_XY"

    ''' <summary>
    ''' Both paths return a table named "Stavka" holding the item's row.
    ''' </summary>
    Friend Shared Function LoadStavku(ByVal stavkaID As Integer) As DataTable
        LoadStavku = New DataTable("Stavka")
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            'Prebaèeno je složeno te Èitanje jedne stavke je zamjenjeno sa funkcijom Koja puni jedan red
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sFunctionString As String = String.Empty
            Try
                LoadStavku = client.LoadStavku_Stalna(gFirmaGUID, stavkaID, sFunctionString)
                client.Close()
            Catch
                client.Abort()
                Throw
            End Try
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
            End If
        Else
            ' Rows.Find searches the cache's primary key, so the table must have one set.
            Dim SingleRow As DataRow = classSSDnevni.cachoSSMaster.Rows.Find(stavkaID)
            ' Only column names and types are copied, not keys or constraints, so that ImportRow
            ' has matching columns to fill.
            For Each col As DataColumn In SingleRow.Table.Columns
                LoadStavku.Columns.Add(col.ColumnName, col.DataType)
            Next
            LoadStavku.ImportRow(SingleRow)
        End If
    End Function

#End Region 'If snimi not ok ->  cancelchanges ->Back to old Function in load () -> find row by primary key and Return

#Region "    Snimi_1_XY"

    ''' <summary>
    ''' The result is True once the save has started online or finished offline. It is False only
    ''' when starting the online call throws; the real online outcome arrives later in
    ''' SnimiCallBack.
    ''' </summary>
    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Snimi = True
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim WCFDelegat As New CloudGKClient
            WCFDelegat.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            WCFDelegat.ClientCredentials.UserName.Password = gAutoLoginPassword
            WCFDelegat.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020
            Dim callBackDelegat As New AsyncCallback(AddressOf SnimiCallBack)
            Try
                ' The client itself is passed as the async state so the callback can end the call
                ' and close it.
                WCFDelegat.BeginSnimiStavku_Stalna(gFirmaGUID, isNew, Drow_DS(drow, False), callBackDelegat, WCFDelegat)
            Catch ex As System.Exception
                WCFDelegat.Abort()
                Snimi = False
                ' After a failed start, an edited row gets its edits rolled back and a new row is
                ' removed from the grid's table, so the grid does not keep an unsaved row.
                If Not isNew Then
                    drow.RejectChanges()
                Else
                    CType(fSSDnevni.GCC.DataSource, DataTable).Rows.Remove(drow)
                End If
                GlobalServiceMessage("classGKSingle-snimiasync", ex.ToString)
            End Try
        Else
            If isNew Then
                ' ImportRow copies the new row's values and row state into the cache.
                classSSDnevni.cachoSSMaster.ImportRow(drow)
            Else
                Dim rowToUpdate As DataRow = classSSDnevni.cachoSSMaster.Rows.Find(drow.Item("SSM_ID"))
                ' Each cache column is copied by name from drow, so drow must contain every column
                ' of the cache.
                For i As Integer = 0 To rowToUpdate.Table.Columns.Count - 1
                    rowToUpdate.Item(rowToUpdate.Table.Columns(i).ColumnName) = drow.Item(rowToUpdate.Table.Columns(i).ColumnName)
                Next
                ' The saved row is found in the grid by its SSM_ID, then selected and focused in
                ' place of the previous focus.
                Dim r As Integer = fSSDnevni.GView.LocateByValue(0, fSSDnevni.colSSM_ID, drow.Item("SSM_ID"))
                fSSDnevni.GView.UnselectRow(fSSDnevni.GView.FocusedRowHandle)
                fSSDnevni.GView.SelectRow(r)
                fSSDnevni.GView.FocusedRowHandle = r
            End If
            XML_Sync("tblSSMaster")
        End If
    End Function

    ''' <summary>
    ''' This runs when the asynchronous save completes, which may be on a thread other than the
    ''' form's.
    ''' </summary>
    Private Shared Sub SnimiCallBack(ByVal resault As IAsyncResult)

        Dim WCFDelegat As CloudGKClient = resault.AsyncState '  Update 24.11.2020
        Dim newID As Integer = 0
        Dim sFunctionString As String = String.Empty
        Try
            ' The return value is the ID the service assigned. newID is used as the key to find
            ' the row in the grid's table.
            Dim novaVrijednost As Integer = WCFDelegat.EndSnimiStavku_Stalna(resault, newID, sFunctionString)
            WCFDelegat.Close()

            Dim posao As New Action(Sub()
            If Not String.IsNullOrWhiteSpace(sFunctionString) Then
                ' Numeric text is taken as a message number and looked up through LR; any other
                ' text is shown as it is.
                If IsNumeric(sFunctionString) Then
                    ErrorMessage(LR(CInt(sFunctionString), -1))
                Else
                    ErrorMessage(sFunctionString)
                End If
                'Ukoliko se dogodila greška treba uraditi ili undo data changes ili delete to thth row.
                CType(fSSDnevni.GCC.DataSource, DataTable).Rows.Find(newID).RejectChanges()
            Else
                Dim rowToUpdate As DataRow = CType(fSSDnevni.GCC.DataSource, DataTable).Rows.Find(newID)
                ' The row takes the ID from the service, and accepting it clears its pending state
                ' so it no longer counts as unsaved.
                rowToUpdate.Item("SSM_ID") = novaVrijednost
                rowToUpdate.AcceptChanges()
            End If
                                            End Sub)
            ' Invoke runs the grid work on the control's thread. Without a handle there is no such
            ' thread to reach, so the work runs directly.
            If fSSDnevni.GCC.IsHandleCreated Then fSSDnevni.GCC.Invoke(posao) Else posao()
        Catch ex As System.Exception
            WCFDelegat.Abort()
            GlobalServiceMessage("classGKSingle-snimicallback", ex.ToString)
        End Try
    End Sub

#End Region


End Class
