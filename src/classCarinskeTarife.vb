Imports System.IO
Public Class classCarinskeTarife
    Implements IDisposable


    ''' <summary>
    ''' Shared by every instance and thread that reads or refreshes tariffs.
    ''' </summary>
    Public Shared cacheCarinskeTarife As New DataTable
    Public Shared cacheCarinskeTarife_Datum As Date 'datum zadnjeg refresha XML objekta
    Public Shared cacheCarinskeTarife_Constructed As Boolean = False 'True ako je cache popunjen, False ako nije
    Public Shared cacheCarinskeTarife_ExpireInDays As Integer = 2 'Koliko puta na dan se dozvoljava refresh cache-a
    Public Shared cacheCarinskeTarife_Tip As Integer = 0 'Tip refresha
    Public Shared cacheCarinskeTarife_IdleMinutes As Integer = 1 'Koliko minuta nakon zadnjeg refresha se može ponovno pozvati refresh
    Public Shared cacheCarinskeTarife_Nacin As Short = 0 'Nacin refresha (offline ili cloud)
    Private Shared ReadOnly cacheCarinskeTarife_Lock As New Object

    Private _CT_ID As String
    Private _CT_NAZIV As String
    Private _CT_STOPA As Decimal
    Private _CT_NACIN As Byte
    Private _CT_JM As String

    Public Sub New(ByVal Tar As String)
        GetTarifa(Tar)
    End Sub

#Region "PROPERTIES"
    Public Property CT_ID() As String
        Get
            Return _CT_ID
        End Get
        Set(ByVal value As String)
            _CT_ID = value
        End Set
    End Property

    Public Property CT_NAZIV() As String
        Get
            Return _CT_NAZIV
        End Get
        Set(ByVal value As String)
            _CT_NAZIV = value
        End Set
    End Property

    Public Property CT_STOPA() As Decimal
        Get
            Return _CT_STOPA
        End Get
        Set(ByVal value As Decimal)
            _CT_STOPA = value
        End Set
    End Property

    Public Property CT_NACIN As Byte
        Get
            Return _CT_NACIN
        End Get
        Set(value As Byte)
            _CT_NACIN = value
        End Set
    End Property

    Public Property CT_JM As String
        Get
            Return _CT_JM
        End Get
        Set(value As String)
            _CT_JM = value
        End Set
    End Property
#End Region

#Region "CRUD FUNCTIONS"
    Friend Shared Function Brisi(ID As String) As Boolean
        Dim ret As Boolean = True
        Dim cc As New CloudSifrarnici.CloudSifrarniciClient

        cc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cc.ClientCredentials.UserName.Password = gAutoLoginPassword
        cc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))

        Try
            Dim result As String = cc.Brisi_CarinskeTarife(gFirmaGUID, ID)
            cc.Close()
            ' An empty reply means the delete succeeded. A reply starting with "ERROR:" is shown
            ' as is; any other reply is a "|"-separated list of message IDs.
            If Not String.IsNullOrWhiteSpace(result) Then
                ret = False
                If result.StartsWith("ERROR:") Then
                    ErrorMessage(result)
                Else
                    Dim TempArrayError() As String = result.Split("|"c)
                    Dim i As Integer = 0
                    Dim sb As New Text.StringBuilder
                    For i = 0 To TempArrayError.GetLength(0) - 1
                        If TempArrayError(i).ToString = "2229" Then
                            ' Code 2229 gets extra detail from ProvjeraBrisanjaDetaljiZaRobno for
                            ' this tariff. A non-numeric part makes CInt throw, which ends in the
                            ' Catch with False.
                            sb.AppendLine(" - " & LR(CInt(TempArrayError(i).ToString), -1) & " (" & ProvjeraBrisanjaDetaljiZaRobno("TARIFA", ID) & ")")
                        Else
                            sb.AppendLine(" - " & LR(CInt(TempArrayError(i).ToString), -1))
                        End If
                    Next
                    WarningMessage(LR(432, -1) & vbNewLine & sb.ToString & vbNewLine & LR(433, -1))
                End If
                System.Threading.ThreadPool.QueueUserWorkItem(AddressOf QueueCarinskeTarife, 2)
            Else
                SyncLock cacheCarinskeTarife_Lock
                    ' Find relies on the primary key set in Constructor_CarinskeTarife.
                    Dim objToRemove As DataRow = cacheCarinskeTarife.Rows.Find(ID)
                    If objToRemove IsNot Nothing Then
                        cacheCarinskeTarife.Rows.Remove(objToRemove)
                        cacheCarinskeTarife.AcceptChanges()
                        ' The file is rewritten even when the last row is removed.
                        WriteCacheXML_Async(cacheCarinskeTarife, "tblTarifeCarina", Now())
                    End If
                End SyncLock
            End If
        Catch ex As Exception
            ret = False
            cc.Abort()
            GlobalServiceMessage("classCarinskeTarife-Brisi", ex.ToString)
        End Try
        Return ret
    End Function

    Friend Shared Function Snimi(ByVal isNew As Boolean, ByVal drow As DataRow) As Boolean
        Dim cc As New CloudSifrarnici.CloudSifrarniciClient
        cc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cc.ClientCredentials.UserName.Password = gAutoLoginPassword
        cc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Dim snimiDelegat = New AsyncCallback(AddressOf SnimiCallBack)
        Try
            ' The save runs asynchronously. The row is added to or accepted in the cache at once,
            ' before the server answers, and SnimiCallBack handles the outcome.
            SyncLock cacheCarinskeTarife_Lock
                cc.BeginSnimi_CarinskeTarife(gFirmaGUID, isNew, Drow_DS(drow, False), snimiDelegat, cc)
                If isNew = True Then
                    ' Rows.Add accepts drow only if it belongs to no table yet.
                    cacheCarinskeTarife.Rows.Add(drow)
                Else
                    drow.AcceptChanges()
                End If
            End SyncLock
            Return True
        Catch ex As Exception
            ' An exception here comes from the Begin call, before Rows.Add, so only an edited row
            ' has anything to undo.
            If Not isNew Then drow.RejectChanges()
            cc.Abort()
            GlobalServiceMessage("classCarinskeTarife-Snimi", ex.ToString)
            Return False
        End Try
    End Function

    Private Shared Sub SnimiCallBack(resault As IAsyncResult)
        Dim client As CloudSifrarnici.CloudSifrarniciClient = CType(resault.AsyncState, CloudSifrarnici.CloudSifrarniciClient)
        Dim rowID As String = String.Empty
        Try
            client.EndSnimi_CarinskeTarife(resault, rowID)
            client.Close()
            ' An empty rowID means success. A numeric value is a message ID for LR; anything else
            ' is shown as text.
            If Not String.IsNullOrWhiteSpace(rowID) Then
                If IsNumeric(rowID) Then
                    ErrorMessage(LR(CInt(rowID), -1))
                Else
                    ErrorMessage(rowID)
                End If
                ' On a server error, a full refresh is queued on a pool thread so the optimistic
                ' local change is brought back in line with the server.
                System.Threading.ThreadPool.QueueUserWorkItem(AddressOf QueueCarinskeTarife, 1)
            Else
                SyncLock cacheCarinskeTarife_Lock
                    WriteCacheXML_Async(cacheCarinskeTarife, "tblTarifeCarina", Now())
                End SyncLock
            End If
        Catch ex As Exception
            client.Abort()
            ' Tip 0 reloads the saved copy from disk before refreshing from the cloud.
            System.Threading.ThreadPool.QueueUserWorkItem(AddressOf QueueCarinskeTarife, 0)
            GlobalServiceMessage("classCarinskeTarife-Callb", ex.ToString)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "OSTALE FUNKCIJE"

    ''' <summary>
    ''' If the code is not found, only the name is cleared and the other fields keep their defaults.
    ''' With an empty cache, all fields stay at their defaults.
    ''' </summary>
    Private Sub GetTarifa(ByVal Tar As String)
        Dim dr As DataRow

        If Not cacheCarinskeTarife Is Nothing AndAlso cacheCarinskeTarife.Rows.Count > 0 Then
            dr = cacheCarinskeTarife.Rows.Find(Tar)
            If Not dr Is Nothing Then
                _CT_NAZIV = CType(dr("CT_NAZIV"), String)
                _CT_STOPA = CType(dr("CT_STOPA"), Decimal)
                _CT_NACIN = CType(dr("CT_NACIN"), Byte)
                _CT_JM = NullToPrazno(dr("CT_JM"))
            Else
                _CT_NAZIV = String.Empty
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns 0 for an unknown code or an empty cache.
    ''' </summary>
    Friend Shared Function GetTarifaPosto(Tarifa As String) As Decimal
        Dim gpDec As Decimal = 0
        If Not cacheCarinskeTarife Is Nothing AndAlso cacheCarinskeTarife.Rows.Count > 0 Then
            Dim rowTmp As DataRow = cacheCarinskeTarife.Rows.Find(Tarifa)
            Dim objTmp As Object = Nothing
            If rowTmp IsNot Nothing Then objTmp = rowTmp("CT_STOPA")
            If Not objTmp Is Nothing Then gpDec = CDec(objTmp.ToString)
        End If
        Return gpDec
    End Function

    ''' <summary>
    ''' Returns Nothing when the cache is empty. ToTable works on a sorted copy, so renaming columns
    ''' here leaves the cache untouched.
    ''' </summary>
    Friend Shared Function PopulateLookUpTarife() As DataTable
        Dim table As DataTable = Nothing
        Dim dv As DataView


        If Not cacheCarinskeTarife Is Nothing AndAlso cacheCarinskeTarife.Rows.Count > 0 Then
            dv = New DataView(cacheCarinskeTarife)
            dv.Sort = "CT_ID"
            table = dv.ToTable()


            Dim i As Integer = 0
            For i = 0 To table.Rows.Count - 1
                ' For example, CT_ID "01" with CT_NAZIV "X" becomes "01 - X".
                table.Rows(i)("CT_NAZIV") = table.Rows(i)("CT_ID") & " - " & table.Rows(i)("CT_NAZIV")
            Next

            ' Walk backwards because columns are removed inside the loop.
            For i = table.Columns.Count - 1 To 0 Step -1
                Dim CNAME As String = table.Columns(i).ColumnName
                If CNAME <> "CT_ID" AndAlso CNAME <> "CT_NAZIV" AndAlso CNAME <> "CT_STOPA" Then
                    table.Columns.Remove(table.Columns(i).ColumnName)
                End If
            Next
            table.Columns("CT_ID").ColumnName = "VM"
            table.Columns("CT_NAZIV").ColumnName = "DM"

            dv.Dispose()
        End If

        Return table

    End Function

#End Region

#Region "Queueing"


    Public Shared Sub QueueCarinskeTarife(ByVal Tip As Integer)
        Dim LASTREFRESH As DateTime
        Dim counter As Integer = 0
        Dim ULCONVERSIONDATE As Date = DateTime.MinValue
        Dim IsNadodani As Boolean = False

        ' One refresh at a time, and none while Snimi, SnimiCallBack or Brisi change the cache.
        SyncLock cacheCarinskeTarife_Lock
        cacheCarinskeTarife_Tip = Tip

        Select Case cacheCarinskeTarife_Tip


            ' At startup a saved copy is used as is, and the service is not contacted. Without a
            ' saved copy, this falls through as a full refresh from an unbuilt cache.
            Case 3  'Inicijalni refresh client programa

                cacheCarinskeTarife = ReadCacheXML("tblTarifeCarina") 'Pokušavamo prvo učitati lokalni cache

                'Ako postoji lokalni cache, popunjavamo cache (preko ReadCacheXML) i radimo full refresh
                If Not cacheCarinskeTarife Is Nothing Then
                    Constructor_CarinskeTarife()
                    cacheCarinskeTarife_Constructed = True
                    cacheCarinskeTarife_Nacin = 1
                    Exit Sub
                Else
                    cacheCarinskeTarife_Tip = 1
                    cacheCarinskeTarife_Nacin = 0
                    cacheCarinskeTarife_Constructed = False
                End If

            ' A background refresh reloads from disk first. With a file it asks only for changes
            ' since cacheCarinskeTarife_Datum; without one it does a full refresh.
            Case 0  'refresh u pozadini

                cacheCarinskeTarife_Tip = 1
                cacheCarinskeTarife = ReadCacheXML("tblTarifeCarina")

                If Not cacheCarinskeTarife Is Nothing Then
                    cacheCarinskeTarife_Tip = 2
                    Constructor_CarinskeTarife()
                Else
                    cacheCarinskeTarife_Constructed = False
                End If

        End Select

        ' Offline, the service is never called. Lookups run on whatever ReadCacheXML returned,
        ' which may be Nothing, and the readers below check for that.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheCarinskeTarife_Constructed = True
            Exit Sub
        End If


        ' Tip 4 does nothing if a cloud refresh has already set Nacin to 2. Otherwise it makes
        ' sure keys exist and then runs as a full refresh.
        If cacheCarinskeTarife_Tip = 4 Then
            If cacheCarinskeTarife_Nacin = 2 Then
                Exit Sub
            Else
                If Not cacheCarinskeTarife_Constructed Then
                    Constructor_CarinskeTarife()
                End If
                cacheCarinskeTarife_Tip = 1
            End If

        End If

        ' Set before the service call, so a later Tip 4 call sees 2 and returns without starting a
        ' second cloud refresh. A failed call restores the previous value.
        Dim prevNacin As Short = cacheCarinskeTarife_Nacin
        cacheCarinskeTarife_Nacin = 2

        If cacheCarinskeTarife_Tip = 2 Then
            ' Only a delta refresh sends a date; every other type sends DateTime.MinValue.
            ULCONVERSIONDATE = cacheCarinskeTarife_Datum
            Del_CheckSum_Create(cacheCarinskeTarife, "CT_ID", "CT") 'Brise sve checksume koji postoje, odnosno kreira ih na temelju trenutne slike keša
        End If


        '1) Ucitavanjem WCF servisa klijent javlja Cloudu do kuda je dosao sa refreshom
        '2) Cloud provjerava nakon kojega datuma se isti cache (slika tablice) mijenjao
        '3) Ako se slika cachea mijenjala, vraca sve podatke (izmjenjene ili nove) sa svojeg cache-a
        '4) Ako se nije mijenjala, snima se lokalna slika i onda provjerava checksume
        '5) Ako se slika i checksumi poklapaju, nema povratnih podataka. Ako ne poklapaju, salje se izmjena
        '6) Prije slanja podatka cloud radi compress proces

        Dim cc As New CloudRefreshByte.CloudRefreshByteClient
        cc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cc.ClientCredentials.UserName.Password = gAutoLoginPassword
        cc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim result As String = ""
        Dim OutBytes() As Byte = Nothing

        Try
            ' If the call throws, result carries the exception text, the block below is skipped
            ' and the cache stays unchanged.
            OutBytes = cc.Refresh_CarinskeTarife(gFirmaGUID, ULCONVERSIONDATE, cacheCarinskeTarife_Tip, LASTREFRESH, result)
            cc.Close()
        Catch ex As Exception
            cc.Abort()
            result = ex.ToString()
        End Try

        If result = "" Then

            Dim Podaci As DataSet = UnZip_MS_HDD(New IO.MemoryStream(OutBytes))

            ' Both tables get CT_ID as their key so that Rows.Contains and Merge below match rows
            ' by tariff code.
            If Podaci.Tables.Count > 0 Then Podaci.Tables(0).PrimaryKey = New DataColumn() {Podaci.Tables(0).Columns("CT_ID")}
            If Podaci.Tables.Count > 1 Then Podaci.Tables(1).PrimaryKey = New DataColumn() {Podaci.Tables(1).Columns("CT_ID")}

            'Ako postoji secnd tabela (isključivo u slučaju DeltaRefresha, brišu se redovi koji nisu u Podaci.Tables(1)
            If cacheCarinskeTarife_Tip = 2 And Not Podaci.Tables.Count <= 1 Then
                ' Walk backwards so RemoveAt does not shift rows not yet checked. In delta mode
                ' the second table lists every CT_ID the server still holds, so any cached row
                ' missing from it is deleted locally.
                For counter = (cacheCarinskeTarife.Rows.Count - 1) To 0 Step -1
                    If Not Podaci.Tables(1).Rows.Contains(cacheCarinskeTarife.Rows(counter)("CT_ID")) Then
                        cacheCarinskeTarife.Rows.RemoveAt(counter)
                        IsNadodani = True
                    End If
                Next
            End If

            'U slučaju FullRefresha - potrebno je sve očistiti
            If Not cacheCarinskeTarife_Constructed Then 'dakle ako se client tek uključio

                cacheCarinskeTarife = Nothing

                ' Copy detaches the data from Podaci, which is disposed further down.
                cacheCarinskeTarife = Podaci.Tables(0).Copy 'klasični refresh svega nakon konstruiranja svat(ico)ri
                Constructor_CarinskeTarife() 'izvršava se samo kod prvog refresha 

                IsNadodani = True
            ElseIf cacheCarinskeTarife_Tip = 1 Then 'dakle ako se traži FullRefresh svih podataka

                cacheCarinskeTarife.Rows.Clear()

                Try
                    cacheCarinskeTarife.Merge(Podaci.Tables(0).Copy)

                    ' Drop cached columns the server no longer sends, so the cache schema follows
                    ' the server table.
                    For counter = (cacheCarinskeTarife.Columns.Count - 1) To 0 Step -1
                        If Not Podaci.Tables(0).Columns.Contains(cacheCarinskeTarife.Columns(counter).ColumnName) Then
                            cacheCarinskeTarife.Columns.RemoveAt(counter)
                        End If
                    Next
                Catch ex As Exception
                    ' If the merge fails, for example on a schema clash, the whole table is
                    ' replaced and its keys are rebuilt.
                    cacheCarinskeTarife = Nothing
                    cacheCarinskeTarife = Podaci.Tables(0).Copy
                    Constructor_CarinskeTarife()
                End Try

                IsNadodani = True
            Else    'ovo je DeltaRefresh mode

                If Podaci.Tables(0).Rows.Count > 0 Then
                    Try
                        cacheCarinskeTarife.Merge(Podaci.Tables(0).Copy)
                    Catch ex As Exception
                        'ako dodje do greske - potreban je FullRefresh
                        QueueCarinskeTarife(1)
                        Exit Sub
                    End Try


                    For counter = (cacheCarinskeTarife.Columns.Count - 1) To 0 Step -1
                        If Not Podaci.Tables(0).Columns.Contains(cacheCarinskeTarife.Columns(counter).ColumnName) Then
                            cacheCarinskeTarife.Columns.RemoveAt(counter)
                        End If
                    Next

                    IsNadodani = True

                End If
            End If

            Try
                ' LASTREFRESH becomes the base date for the next delta request.
                cacheCarinskeTarife_Datum = LASTREFRESH
            Catch ex As Exception
                cacheCarinskeTarife_Datum = Date.Now
            End Try

            If IsNadodani Then
                ' The saved file is rewritten only when rows were added, changed or removed.
                WriteCacheXML(cacheCarinskeTarife, "tblTarifeCarina", LASTREFRESH)  'spasiti napunjeni cache
            End If

            Podaci.Dispose()

            ' Shown from another pool thread: its Invoke waits for the UI thread, which may itself
            ' be waiting for the lock held here.
            If Not fmain Is Nothing Then System.Threading.ThreadPool.QueueUserWorkItem(Sub(o) fmain.PrikazProgresaOsvjezavanja("Carinske tarife"))

        Else
            cacheCarinskeTarife_Nacin = prevNacin
            GlobalServiceMessage("classCarinskeTarife-Queue", result)
        End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Constructed is set to True even when the key or default setup throws.
    ''' </summary>
    Private Shared Sub Constructor_CarinskeTarife()
        Try
            cacheCarinskeTarife.PrimaryKey() = New DataColumn() {cacheCarinskeTarife.Columns("CT_ID")}
            cacheCarinskeTarife.Columns("CT_STOPA").DefaultValue = 0
            cacheCarinskeTarife.Columns("CT_NACIN").DefaultValue = 0
            cacheCarinskeTarife.Columns("CT_DATUM_VRIJEME").DefaultValue = Now()
        Catch ex As Exception
            MsgBox("Construtor CarinskeTarife " & ex.Message)
        End Try
        cacheCarinskeTarife_Constructed = True
    End Sub
    '''''''''''''''''''''''''''''''''DISPOSE'''''''''''''''''''''

    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    Private disposedValue As Boolean
    Public Overloads Sub Dispose() Implements System.IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
