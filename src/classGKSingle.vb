Imports LineWin.CloudGK

''' <summary>
''' One general-ledger journal entry: the journal number and date look-ups, the entry's load and the
''' date change of a journal through CloudGK, or on the local journal (cachoGKMaster) when offline,
''' as classSSSingle does for the fixed-asset journal; the VAT books for the entry forms; and the
''' check, on a background thread, whether a supplier's invoice is already posted.
''' </summary>
Public Class classGKSingle
    Implements IDisposable

    Private _clientApp As Windows.Forms.Form
    Private _imeForme As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' For the invoice check: ClientApp's DaLiJeVecKnjizenDokumentCallback(msg) gets the answer on
    ''' its own thread.
    ''' </summary>
    Public Sub New(ByVal ClientApp As Windows.Forms.Form, ByVal ImeForme As String)
        _clientApp = ClientApp
        _imeForme = ImeForme
    End Sub


    ''' <summary>
    ''' Returns the order's date. #1/1/1905# means no date was passed. Offline, a cached order's
    ''' date wins over the passed date.
    ''' </summary>
    Friend Shared Function GetNalogDatum(ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, Optional ByVal _datum As Date = #1/1/1905#) As Date
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sFunctionString As String = String.Empty
            GetNalogDatum = client.GetNalogDatum(gFirmaGUID, _vn, _nalog, _datum, Godina, sFunctionString)
            client.Close()
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
            End If
        Else
            ' The sentinel falls back to today. Any other passed date is used only when the cache
            ' has no matching order.
            If _datum = #1/1/1905# Then
                GetNalogDatum = FormatDateTime(Now, DateFormat.ShortDate)
            Else
                GetNalogDatum = FormatDateTime(_datum, DateFormat.ShortDate)
            End If
            Dim findView As DataView = New DataView(classGKDnevni.cachoGKMaster) With {.RowFilter = "GKM_VN='" & _vn & "' AND GKM_NALOG='" & _nalog & "'"}
            ' The first matching row wins. Unlike ProvjeraDatumaNaloga, this filter has no year
            ' condition.
            If findView.Count > 0 Then GetNalogDatum = CDate(findView(0).Item("GKM_DATNALOG").ToString)
        End If
    End Function

    ''' <summary>
    ''' Returns "" when offline and the cache is missing, empty or has no order of this type, so
    ''' callers must handle an empty number.
    ''' </summary>
    Friend Shared Function GetZadnjiNalog(ByVal vrstaNaloga As String) As String
        GetZadnjiNalog = ""
        'Svaki raèun ima vrstu koja se može mijenjati (Np. privremeni raèun, predraèun, ...) i svaka raèunska operacija vrsta ima neku predefiniranu zadanu vrstu raèuna.
        'Te vrste raèuna se koriste prilikom prijenosa i sl.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sFunctionString As String = String.Empty
            GetZadnjiNalog = client.GetZadnjiNalog(gFirmaGUID, vrstaNaloga, gUserGodina, sFunctionString)
            client.Close()
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
            End If
        Else
            If classGKDnevni.cachoGKMaster IsNot Nothing AndAlso classGKDnevni.cachoGKMaster.Rows.Count > 0 Then
                ' The sort is on text, so the highest number comes first only while all numbers
                ' are six digits wide.
                Dim findView As DataView = New DataView(classGKDnevni.cachoGKMaster) With {.RowFilter = "GKM_VN='" & vrstaNaloga & "'", .Sort = "GKM_NALOG DESC"}
                If findView.Count > 0 Then
                    GetZadnjiNalog = findView(0).Item("GKM_NALOG").ToString
                    ' The number must be numeric or CInt throws. For example, "000041" becomes 42
                    ' and is padded back to "000042".
                    GetZadnjiNalog = CStr(CInt(GetZadnjiNalog) + 1)
                    ' A result longer than six digits gives Left a negative length, which throws.
                    GetZadnjiNalog = Left("000000", 6 - GetZadnjiNalog.Length) & GetZadnjiNalog
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' True only when the stored date differs from kontrolniDatum. No matching order, an equal date
    ''' or a service message all give False.
    ''' </summary>
    Friend Shared Function ProvjeraDatumaNaloga(ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date) As Boolean
        ProvjeraDatumaNaloga = False
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sFunctionString As String = String.Empty
            Dim novaVrijednost As Boolean = client.ProvjeraDatumaNaloga(gFirmaGUID, VN, Nalog, GODINA, kontrolniDatum, sFunctionString)
            client.Close()
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
                ProvjeraDatumaNaloga = False
            Else
                ProvjeraDatumaNaloga = novaVrijednost
            End If
        Else
            Dim findView As DataView = New DataView(classGKDnevni.cachoGKMaster) With {.RowFilter = "GKM_VN='" & VN & "' AND GKM_NALOG='" & Nalog & "' AND " & RowFilterGodina("GKM_DATNALOG", GODINA)}
            If findView.Count Then
                Dim rowDatumNaloga As Object = findView(0).Item("GKM_DATNALOG")
                If rowDatumNaloga <> kontrolniDatum Then
                    ProvjeraDatumaNaloga = True
                End If
            End If
            findView.Dispose()
        End If
    End Function

    ''' <summary>
    ''' Returns the service's message, where empty means success. Offline it always returns empty.
    ''' </summary>
    Friend Shared Function PromjeniDatumNaloga(ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date) As String
        PromjeniDatumNaloga = String.Empty
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK")) ' = EndPAdd Update 24.11.2020

            Dim sPoruka As String = String.Empty
            PromjeniDatumNaloga = client.PromjeniDatumNaloga(gFirmaGUID, VN, Nalog, GODINA, kontrolniDatum, sPoruka)
            client.Close()
            If PromjeniDatumNaloga = String.Empty Then PromjeniDatumNaloga = sPoruka
            If PromjeniDatumNaloga <> String.Empty Then
                MsgBox(PromjeniDatumNaloga)
            End If
        Else
            Dim u() As DataRow = classGKDnevni.cachoGKMaster.Select("GKM_VN='" & VN & "' AND GKM_NALOG='" & Nalog & "' AND " & RowFilterGodina("GKM_DATNALOG", GODINA))
            If u.Count > 0 Then
                For Each urow As DataRow In u
                    urow.Item("GKM_DATNALOG") = kontrolniDatum
                Next
                ' Accepting changes before syncing leaves the cache with no pending edits to roll
                ' back.
                classGKDnevni.cachoGKMaster.AcceptChanges()
                XML_Sync("tblGKMaster")
            End If
        End If
    End Function


#Region "    LOAD_Create_Items_XY"

    ''' <summary>
    ''' Offline, Rows.Find needs a primary key on the cache. An unknown ID leaves SingleRow Nothing
    ''' and the loop throws.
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
            LoadStavku = client.LoadStavku(gFirmaGUID, stavkaID, sFunctionString)
            client.Close()
            If sFunctionString <> String.Empty Then
                MsgBox(sFunctionString)
            End If
        Else
            Dim SingleRow As DataRow = classGKDnevni.cachoGKMaster.Rows.Find(stavkaID)
            ' Only column names and types are copied, not keys or constraints.
            For Each col As DataColumn In SingleRow.Table.Columns
                LoadStavku.Columns.Add(col.ColumnName, col.DataType)
            Next
            LoadStavku.ImportRow(SingleRow)
        End If
    End Function


#End Region

    ''' <summary>
    ''' The VAT books for an entry: the active accounts of type 152 (output, KIF) or 153 (input, KUF)
    ''' as VM (the book number, K_PLUKASE, which partners store), DM ("account - name") and TIP;
    ''' SaPraznim puts an empty entry first.
    ''' </summary>
    Friend Shared Function PopulateKUFKIF(ByVal JeLiKIF As Boolean, ByVal SaPraznim As Boolean) As DataTable
        Dim dt As New DataTable("KufKif")
        dt.Columns.Add("VM", GetType(Short))
        dt.Columns.Add("DM", GetType(String))
        dt.Columns.Add("TIP", GetType(String))
        If SaPraznim Then dt.Rows.Add(0, "", "")
        Dim tip As String = If(JeLiKIF, "152", "153")
        Dim dv As New DataView(classKonta.cacheKonta)
        dv.RowFilter = "K_Aktivno <> 0 AND K_TIPKONTA = '" & tip & "'"
        dv.Sort = "K_KONTO"
        For Each r As DataRowView In dv
            dt.Rows.Add(CShort(NullToNula(r("K_PLUKASE"))), r("K_KONTO") & " - " & NullToPrazno(r("K_OPISKONTA")), tip)
        Next
        dv.Dispose()
        Return dt
    End Function

    ''' <summary>
    ''' Asks the service whether the supplier's document is already posted in the document's year
    ''' and hands the answer (empty when not) to the form's DaLiJeVecKnjizenDokumentCallback.
    ''' </summary>
    Friend Sub DaLiJeVecKnjizenDokument(ByVal BrojDokumenta As String, ByVal DatumDokumenta As Date, ByVal Dobavljac As String)
        Dim poruka As String = String.Empty
        If gOnlineOffLine = OnlineOffLine.OnLine AndAlso BrojDokumenta <> "" Then
            Dim client As New CloudGKClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
            Try
                poruka = client.DaLiJeVecKnjizenDokument(gFirmaGUID, BrojDokumenta, Dobavljac, CShort(DatumDokumenta.Year))
                client.Close()
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("classGKSingle-DaLiJeVecKnjizenDokument", ex.ToString)
                Exit Sub
            End Try
        End If
        If _clientApp IsNot Nothing Then
            Dim forma As Object = _clientApp
            _clientApp.Invoke(New MethodInvoker(Sub() forma.DaLiJeVecKnjizenDokumentCallback(poruka)))
        End If
    End Sub

    ''' <summary>
    ''' Thread start of the same check, reading the document number, date and partner from the
    ''' form's txtDokument, deDatumDok and txtPartner on the form's thread.
    ''' </summary>
    Friend Sub DaLiPostojiOvaUlaznaFakturaThredStart()
        If _clientApp Is Nothing Then Exit Sub
        Dim forma As Object = _clientApp
        Dim broj As String = "", partner As String = ""
        Dim datum As Date = Now
        _clientApp.Invoke(New MethodInvoker(Sub()
                                                broj = forma.txtDokument.Text
                                                partner = forma.txtPartner.Text
                                                If IsDate(forma.deDatumDok.EditValue) Then datum = CDate(forma.deDatumDok.EditValue)
                                            End Sub))
        DaLiJeVecKnjizenDokument(broj, datum, partner)
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
