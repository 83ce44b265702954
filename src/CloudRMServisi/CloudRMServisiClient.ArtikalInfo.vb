' Calls a group of WCF service operations whose replies are DataTables or DataSets, and reshapes
' their inputs and outputs for callers. Each operation appears in layers. A contract method
' forwards a prepared request message to the base channel. A flattened overload builds that
' message from loose arguments and splits the reply into a DataTable plus a ByRef message string.
' There are also Begin/End pairs for the IAsyncResult pattern and an event-based XxxAsync pair.
' The event-based path runs through ClientBase.InvokeAsync, which calls an OnBegin helper with a
' boxed argument array, then an OnEnd helper that packs results into an object array, then an
' OnCompleted helper that raises the matching Completed event. Both arrays are positional, so the
' order used when boxing in XxxAsync must equal the order used when unboxing in OnBegin.
Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Finishes the asynchronous ArtikalInfo call on the channel. It must receive the
        ''' IAsyncResult that the matching Begin call returned, and it yields the whole response
        ''' wrapper rather than its parts.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfo(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndArtikalInfo
            Return MyBase.Channel.EndArtikalInfo(result)
        End Function
        
        ''' <summary>
        ''' Convenience End that unwraps the response: the message string goes out through sOdgovor
        ''' and the DataTable is returned, so callers never handle ServisiResponseDT themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfo(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            ' Casting Me to the interface routes the call to the Implements method above instead
            ' of back into this overload, since both share the name EndArtikalInfo.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndArtikalInfo(result)
            ' sOdgovor is written before the table is returned, so the caller's variable is set
            ' even when XDT is Nothing.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin step handed to InvokeAsync. It unboxes the fourteen values in the exact positions
        ''' ArtikalInfoAsync packed them (0 FirmaID through 13 Brend), then starts the call through
        ''' the flattened BeginArtikalInfo overload with the callback and state that InvokeAsync
        ''' supplies.
        ''' </summary>
        Private Function OnBeginArtikalInfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim KataloskiBr As String = CType(inValues(2),String)
            Dim NazivArtikla As String = CType(inValues(3),String)
            Dim Grupe As String = CType(inValues(4),String)
            ' Value-type slots (Boolean at 5, Guid at 6, Short at 7, Boolean at 8, Byte at 10) are
            ' unboxed here, so a reordered array in ArtikalInfoAsync would fail these casts or put
            ' values in the wrong fields.
            Dim JeZbirno_JeKupac As Boolean = CType(inValues(5),Boolean)
            Dim Juzer As System.Guid = CType(inValues(6),System.Guid)
            Dim VrstaDok As Short = CType(inValues(7),Short)
            Dim SamoValidniPredRn As Boolean = CType(inValues(8),Boolean)
            Dim Kupac_Primalac As String = CType(inValues(9),String)
            Dim StatusKnjizeno As Byte = CType(inValues(10),Byte)
            Dim ZamjenskaGrupa As String = CType(inValues(11),String)
            Dim Proizvodjac As String = CType(inValues(12),String)
            Dim Brend As String = CType(inValues(13),String)
            Return Me.BeginArtikalInfo(FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync: completes the call and returns the results as an array. Its
        ''' order, message first and table second, is what ArtikalInfoCompletedEventArgs receives as
        ''' its Results.
        ''' </summary>
        Private Function OnEndArtikalInfo(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the default for String, which is Nothing. The
            ' variable only needs an initial value to be passed ByRef, and EndArtikalInfo
            ' overwrites it.
            Dim sOdgovor As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndArtikalInfo(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        Private Sub OnArtikalInfoCompleted(ByVal state As Object)
            ' ArtikalInfoCompletedEvent is the backing delegate Visual Basic generates for the
            ' ArtikalInfoCompleted event. When no handler is attached, the finished results are
            ' dropped without building event args.
            If (Not (Me.ArtikalInfoCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completion state as Object, so it is cast back to the
                ' base class's InvokeAsyncCompletedEventArgs to reach Results, Error, Cancelled
                ' and UserState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' The error and cancel flags are passed along unchanged, so a failed or cancelled
                ' call still raises this event with those flags set.
                RaiseEvent ArtikalInfoCompleted(Me, New LineWin.CloudRMServisi.ArtikalInfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. It passes Nothing, so completions of several outstanding
        ''' calls cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub ArtikalInfoAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String)
            Me.ArtikalInfoAsync(FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call. The three delegates are created on first use and stored in
        ''' fields, so later calls on the same client reuse them; the fourteen arguments are boxed
        ''' in the order OnBeginArtikalInfo unboxes them.
        ''' </summary>
        Public Overloads Sub ArtikalInfoAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal userState As Object)
            If (Me.onBeginArtikalInfoDelegate Is Nothing) Then
                Me.onBeginArtikalInfoDelegate = AddressOf Me.OnBeginArtikalInfo
            End If
            If (Me.onEndArtikalInfoDelegate Is Nothing) Then
                Me.onEndArtikalInfoDelegate = AddressOf Me.OnEndArtikalInfo
            End If
            If (Me.onArtikalInfoCompletedDelegate Is Nothing) Then
                Me.onArtikalInfoCompletedDelegate = AddressOf Me.OnArtikalInfoCompleted
            End If
            ' InvokeAsync runs the begin delegate with the boxed array, then the end delegate when
            ' the reply arrives, and finally the completed delegate with userState. This method
            ' returns before the service replies.
            MyBase.InvokeAsync(Me.onBeginArtikalInfoDelegate, New Object() {FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend}, Me.onEndArtikalInfoDelegate, Me.onArtikalInfoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract method for the variant with a date range. It forwards the prepared
        ''' ServisiRequest15 to the channel unchanged and blocks until the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArtikalInfo_Datumi(ByVal request As LineWin.CloudRMServisi.ServisiRequest15) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.ArtikalInfo_Datumi
            Return MyBase.Channel.ArtikalInfo_Datumi(request)
        End Function
        
        ''' <summary>
        ''' Synchronous flattened call: copies all sixteen arguments into a new ServisiRequest15,
        ''' sends it, then splits the reply into sOdgovor and the returned DataTable. OdDat and
        ''' DoDat are the only values beyond the fourteen that ArtikalInfo sends.
        ''' </summary>
        Public Function ArtikalInfo_Datumi(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sOdgovor As String) As System.Data.DataTable
            ' A new request object is built on every call, so no request state carries over
            ' between calls on the same client.
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest15 = New LineWin.CloudRMServisi.ServisiRequest15()
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.KataloskiBr = KataloskiBr
            inValue.NazivArtikla = NazivArtikla
            inValue.Grupe = Grupe
            inValue.JeZbirno_JeKupac = JeZbirno_JeKupac
            inValue.Juzer = Juzer
            inValue.VrstaDok = VrstaDok
            inValue.SamoValidniPredRn = SamoValidniPredRn
            inValue.Kupac_Primalac = Kupac_Primalac
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.ZamjenskaGrupa = ZamjenskaGrupa
            inValue.Proizvodjac = Proizvodjac
            inValue.Brend = Brend
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            ' The interface cast makes the target the contract method that takes the request
            ' object, not this flattened overload.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).ArtikalInfo_Datumi(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Starts the date-range call on the channel with an already built request; finish it with
        ''' EndArtikalInfo_Datumi using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfo_Datumi(ByVal request As LineWin.CloudRMServisi.ServisiRequest15, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginArtikalInfo_Datumi
            Return MyBase.Channel.BeginArtikalInfo_Datumi(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the flattened ArtikalInfo_Datumi. It fills the same sixteen
        ''' request fields, so both paths send identical messages for identical arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfo_Datumi(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest15 = New LineWin.CloudRMServisi.ServisiRequest15()
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.KataloskiBr = KataloskiBr
            inValue.NazivArtikla = NazivArtikla
            inValue.Grupe = Grupe
            inValue.JeZbirno_JeKupac = JeZbirno_JeKupac
            inValue.Juzer = Juzer
            inValue.VrstaDok = VrstaDok
            inValue.SamoValidniPredRn = SamoValidniPredRn
            inValue.Kupac_Primalac = Kupac_Primalac
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.ZamjenskaGrupa = ZamjenskaGrupa
            inValue.Proizvodjac = Proizvodjac
            inValue.Brend = Brend
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            ' callback and asyncState are passed through untouched. When reached from
            ' OnBeginArtikalInfo_Datumi, they are the ones InvokeAsync supplied rather than the
            ' caller's own.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginArtikalInfo_Datumi(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfo_Datumi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndArtikalInfo_Datumi
            Return MyBase.Channel.EndArtikalInfo_Datumi(result)
        End Function
        
        ''' <summary>
        ''' Pairs with either BeginArtikalInfo_Datumi overload, since both return the channel's
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfo_Datumi(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndArtikalInfo_Datumi(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Unboxes the sixteen values packed by ArtikalInfo_DatumiAsync. Positions 0 to 13 match
        ''' OnBeginArtikalInfo, and the two dates follow at 14 and 15.
        ''' </summary>
        Private Function OnBeginArtikalInfo_Datumi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim KataloskiBr As String = CType(inValues(2),String)
            Dim NazivArtikla As String = CType(inValues(3),String)
            Dim Grupe As String = CType(inValues(4),String)
            Dim JeZbirno_JeKupac As Boolean = CType(inValues(5),Boolean)
            Dim Juzer As System.Guid = CType(inValues(6),System.Guid)
            Dim VrstaDok As Short = CType(inValues(7),Short)
            Dim SamoValidniPredRn As Boolean = CType(inValues(8),Boolean)
            Dim Kupac_Primalac As String = CType(inValues(9),String)
            Dim StatusKnjizeno As Byte = CType(inValues(10),Byte)
            Dim ZamjenskaGrupa As String = CType(inValues(11),String)
            Dim Proizvodjac As String = CType(inValues(12),String)
            Dim Brend As String = CType(inValues(13),String)
            Dim OdDat As Date = CType(inValues(14),Date)
            Dim DoDat As Date = CType(inValues(15),Date)
            Return Me.BeginArtikalInfo_Datumi(FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend, OdDat, DoDat, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results array is message then table, the same layout as OnEndArtikalInfo.
        ''' </summary>
        Private Function OnEndArtikalInfo_Datumi(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndArtikalInfo_Datumi(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises ArtikalInfo_DatumiCompleted only when a handler is attached, wrapping the base
        ''' completion state in the args type for this operation.
        ''' </summary>
        Private Sub OnArtikalInfo_DatumiCompleted(ByVal state As Object)
            If (Not (Me.ArtikalInfo_DatumiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent ArtikalInfo_DatumiCompleted(Me, New LineWin.CloudRMServisi.ArtikalInfo_DatumiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state.
        ''' </summary>
        Public Overloads Sub ArtikalInfo_DatumiAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal OdDat As Date, ByVal DoDat As Date)
            Me.ArtikalInfo_DatumiAsync(FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend, OdDat, DoDat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as ArtikalInfoAsync. It uses this operation's own three fields,
        ''' so the two operations never share begin, end or completed handlers.
        ''' </summary>
        Public Overloads Sub ArtikalInfo_DatumiAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal userState As Object)
            If (Me.onBeginArtikalInfo_DatumiDelegate Is Nothing) Then
                Me.onBeginArtikalInfo_DatumiDelegate = AddressOf Me.OnBeginArtikalInfo_Datumi
            End If
            If (Me.onEndArtikalInfo_DatumiDelegate Is Nothing) Then
                Me.onEndArtikalInfo_DatumiDelegate = AddressOf Me.OnEndArtikalInfo_Datumi
            End If
            If (Me.onArtikalInfo_DatumiCompletedDelegate Is Nothing) Then
                Me.onArtikalInfo_DatumiCompletedDelegate = AddressOf Me.OnArtikalInfo_DatumiCompleted
            End If
            ' Array order here must match the indexes read in OnBeginArtikalInfo_Datumi. For
            ' example, swapping OdDat and DoDat here would pass both casts but reverse the date
            ' range sent to the service.
            MyBase.InvokeAsync(Me.onBeginArtikalInfo_DatumiDelegate, New Object() {FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend, OdDat, DoDat}, Me.onEndArtikalInfo_DatumiDelegate, Me.onArtikalInfo_DatumiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract method that sends an ArtikalInfoPLUReq, which carries four fields instead of
        ''' the fourteen used by ArtikalInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArtikalInfoPoDokumentu(ByVal request As LineWin.CloudRMServisi.ArtikalInfoPLUReq) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.ArtikalInfoPoDokumentu
            Return MyBase.Channel.ArtikalInfoPoDokumentu(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from FirmaID, PLUovi, JeZbirno and Juzer, calls the contract method
        ''' through the interface, returns the DataTable and writes the message to sOdgovor. PLUovi
        ''' goes out as one String, and nothing here checks or splits its contents.
        ''' </summary>
        Public Function ArtikalInfoPoDokumentu(ByVal FirmaID As String, ByVal PLUovi As String, ByVal JeZbirno As Boolean, ByVal Juzer As System.Guid, ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ArtikalInfoPLUReq = New LineWin.CloudRMServisi.ArtikalInfoPLUReq()
            inValue.FirmaID = FirmaID
            inValue.PLUovi = PLUovi
            inValue.JeZbirno = JeZbirno
            inValue.Juzer = Juzer
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).ArtikalInfoPoDokumentu(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfoPoDokumentu(ByVal request As LineWin.CloudRMServisi.ArtikalInfoPLUReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginArtikalInfoPoDokumentu
            Return MyBase.Channel.BeginArtikalInfoPoDokumentu(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the same four fields as the synchronous flattened overload and starts the call,
        ''' returning the channel's IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfoPoDokumentu(ByVal FirmaID As String, ByVal PLUovi As String, ByVal JeZbirno As Boolean, ByVal Juzer As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ArtikalInfoPLUReq = New LineWin.CloudRMServisi.ArtikalInfoPLUReq()
            inValue.FirmaID = FirmaID
            inValue.PLUovi = PLUovi
            inValue.JeZbirno = JeZbirno
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginArtikalInfoPoDokumentu(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfoPoDokumentu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndArtikalInfoPoDokumentu
            Return MyBase.Channel.EndArtikalInfoPoDokumentu(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the reply of a BeginArtikalInfoPoDokumentu call into message and table, like the
        ''' other flattened End methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfoPoDokumentu(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndArtikalInfoPoDokumentu(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Positions are 0 FirmaID, 1 PLUovi, 2 JeZbirno and 3 Juzer, matching the array built in
        ''' ArtikalInfoPoDokumentuAsync.
        ''' </summary>
        Private Function OnBeginArtikalInfoPoDokumentu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim PLUovi As String = CType(inValues(1),String)
            Dim JeZbirno As Boolean = CType(inValues(2),Boolean)
            Dim Juzer As System.Guid = CType(inValues(3),System.Guid)
            Return Me.BeginArtikalInfoPoDokumentu(FirmaID, PLUovi, JeZbirno, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two results, message first and table second, for
        ''' ArtikalInfoPoDokumentuCompletedEventArgs.
        ''' </summary>
        Private Function OnEndArtikalInfoPoDokumentu(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndArtikalInfoPoDokumentu(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises ArtikalInfoPoDokumentuCompleted only when a handler is attached; otherwise the
        ''' finished results are discarded.
        ''' </summary>
        Private Sub OnArtikalInfoPoDokumentuCompleted(ByVal state As Object)
            If (Not (Me.ArtikalInfoPoDokumentuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent ArtikalInfoPoDokumentuCompleted(Me, New LineWin.CloudRMServisi.ArtikalInfoPoDokumentuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state.
        ''' </summary>
        Public Overloads Sub ArtikalInfoPoDokumentuAsync(ByVal FirmaID As String, ByVal PLUovi As String, ByVal JeZbirno As Boolean, ByVal Juzer As System.Guid)
            Me.ArtikalInfoPoDokumentuAsync(FirmaID, PLUovi, JeZbirno, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates this operation's three delegates on first use and hands the four boxed arguments
        ''' to InvokeAsync. It returns at once and reports through ArtikalInfoPoDokumentuCompleted.
        ''' </summary>
        Public Overloads Sub ArtikalInfoPoDokumentuAsync(ByVal FirmaID As String, ByVal PLUovi As String, ByVal JeZbirno As Boolean, ByVal Juzer As System.Guid, ByVal userState As Object)
            If (Me.onBeginArtikalInfoPoDokumentuDelegate Is Nothing) Then
                Me.onBeginArtikalInfoPoDokumentuDelegate = AddressOf Me.OnBeginArtikalInfoPoDokumentu
            End If
            If (Me.onEndArtikalInfoPoDokumentuDelegate Is Nothing) Then
                Me.onEndArtikalInfoPoDokumentuDelegate = AddressOf Me.OnEndArtikalInfoPoDokumentu
            End If
            If (Me.onArtikalInfoPoDokumentuCompletedDelegate Is Nothing) Then
                Me.onArtikalInfoPoDokumentuCompletedDelegate = AddressOf Me.OnArtikalInfoPoDokumentuCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginArtikalInfoPoDokumentuDelegate, New Object() {FirmaID, PLUovi, JeZbirno, Juzer}, Me.onEndArtikalInfoPoDokumentuDelegate, Me.onArtikalInfoPoDokumentuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the operations above, this contract takes loose parameters and returns a DataSet
        ''' directly. There is no request wrapper to build and no response message to split.
        ''' </summary>
        Public Function ArtikalInfoEMI(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.ArtikalInfoEMI
            Return MyBase.Channel.ArtikalInfoEMI(FirmaID, Sifra, Juzer)
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel; pair it with EndArtikalInfoEMI using the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfoEMI(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginArtikalInfoEMI
            Return MyBase.Channel.BeginArtikalInfoEMI(FirmaID, Sifra, Juzer, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfoEMI(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndArtikalInfoEMI
            Return MyBase.Channel.EndArtikalInfoEMI(result)
        End Function
        
        ''' <summary>
        ''' Unboxes FirmaID, Sifra and Juzer from positions 0 to 2 of the array built by
        ''' ArtikalInfoEMIAsync.
        ''' </summary>
        Private Function OnBeginArtikalInfoEMI(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Juzer As System.Guid = CType(inValues(2),System.Guid)
            Return Me.BeginArtikalInfoEMI(FirmaID, Sifra, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array because the operation yields only the DataSet.
        ''' ArtikalInfoEMICompletedEventArgs therefore receives a single result rather than the
        ''' message-and-table pair used elsewhere.
        ''' </summary>
        Private Function OnEndArtikalInfoEMI(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndArtikalInfoEMI(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ArtikalInfoEMICompleted when a handler is attached, passing the base completion
        ''' state through.
        ''' </summary>
        Private Sub OnArtikalInfoEMICompleted(ByVal state As Object)
            If (Not (Me.ArtikalInfoEMICompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent ArtikalInfoEMICompleted(Me, New LineWin.CloudRMServisi.ArtikalInfoEMICompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state.
        ''' </summary>
        Public Overloads Sub ArtikalInfoEMIAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid)
            Me.ArtikalInfoEMIAsync(FirmaID, Sifra, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup and InvokeAsync call as the other operations, here with three
        ''' boxed arguments.
        ''' </summary>
        Public Overloads Sub ArtikalInfoEMIAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal userState As Object)
            If (Me.onBeginArtikalInfoEMIDelegate Is Nothing) Then
                Me.onBeginArtikalInfoEMIDelegate = AddressOf Me.OnBeginArtikalInfoEMI
            End If
            If (Me.onEndArtikalInfoEMIDelegate Is Nothing) Then
                Me.onEndArtikalInfoEMIDelegate = AddressOf Me.OnEndArtikalInfoEMI
            End If
            If (Me.onArtikalInfoEMICompletedDelegate Is Nothing) Then
                Me.onArtikalInfoEMICompletedDelegate = AddressOf Me.OnArtikalInfoEMICompleted
            End If
            MyBase.InvokeAsync(Me.onBeginArtikalInfoEMIDelegate, New Object() {FirmaID, Sifra, Juzer}, Me.onEndArtikalInfoEMIDelegate, Me.onArtikalInfoEMICompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract method taking a ServisiRequest2, which carries only FirmaID and xNiz. It
        ''' forwards the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArtikalInfoNabavka(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.ArtikalInfoNabavka
            Return MyBase.Channel.ArtikalInfoNabavka(request)
        End Function
        
        ''' <summary>
        ''' Packs FirmaID and xNiz into a ServisiRequest2, calls the contract method through the
        ''' interface, and splits the reply. xNiz is sent as one String, whatever it holds.
        ''' </summary>
        Public Function ArtikalInfoNabavka(ByVal FirmaID As String, ByVal xNiz As String, ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).ArtikalInfoNabavka(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel with an already built request; finish it with
        ''' EndArtikalInfoNabavka.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfoNabavka(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginArtikalInfoNabavka
            Return MyBase.Channel.BeginArtikalInfoNabavka(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same two-field request as the synchronous overload and starts the call
        ''' asynchronously.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfoNabavka(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginArtikalInfoNabavka(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfoNabavka(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndArtikalInfoNabavka
            Return MyBase.Channel.EndArtikalInfoNabavka(result)
        End Function
        
        ''' <summary>
        ''' Unwraps a finished ArtikalInfoNabavka call: the message goes to sOdgovor and the table
        ''' is the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfoNabavka(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndArtikalInfoNabavka(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Unboxes FirmaID at 0 and xNiz at 1. Both are strings, so a swapped order in
        ''' ArtikalInfoNabavkaAsync would not fail a cast but would send each value in the other's
        ''' field.
        ''' </summary>
        Private Function OnBeginArtikalInfoNabavka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Return Me.BeginArtikalInfoNabavka(FirmaID, xNiz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message then table, matching the other operations that use a request wrapper.
        ''' </summary>
        Private Function OnEndArtikalInfoNabavka(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndArtikalInfoNabavka(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises ArtikalInfoNabavkaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnArtikalInfoNabavkaCompleted(ByVal state As Object)
            If (Not (Me.ArtikalInfoNabavkaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent ArtikalInfoNabavkaCompleted(Me, New LineWin.CloudRMServisi.ArtikalInfoNabavkaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state.
        ''' </summary>
        Public Overloads Sub ArtikalInfoNabavkaAsync(ByVal FirmaID As String, ByVal xNiz As String)
            Me.ArtikalInfoNabavkaAsync(FirmaID, xNiz, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates this operation's three delegates and starts the call through InvokeAsync
        ''' with the two boxed arguments.
        ''' </summary>
        Public Overloads Sub ArtikalInfoNabavkaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
            If (Me.onBeginArtikalInfoNabavkaDelegate Is Nothing) Then
                Me.onBeginArtikalInfoNabavkaDelegate = AddressOf Me.OnBeginArtikalInfoNabavka
            End If
            If (Me.onEndArtikalInfoNabavkaDelegate Is Nothing) Then
                Me.onEndArtikalInfoNabavkaDelegate = AddressOf Me.OnEndArtikalInfoNabavka
            End If
            If (Me.onArtikalInfoNabavkaCompletedDelegate Is Nothing) Then
                Me.onArtikalInfoNabavkaCompletedDelegate = AddressOf Me.OnArtikalInfoNabavkaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginArtikalInfoNabavkaDelegate, New Object() {FirmaID, xNiz}, Me.onEndArtikalInfoNabavkaDelegate, Me.onArtikalInfoNabavkaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards directly to the channel. sMessage is ByRef, so whatever the channel writes into
        ''' it reaches the caller along with the returned DataSet.
        ''' </summary>
        Public Function PopulateGridNaloga_RobnoVN(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridNaloga_RobnoVN
            Return MyBase.Channel.PopulateGridNaloga_RobnoVN(FirmaID, Period, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel with the same FirmaID, Period and ByRef sMessage
        ''' parameters as the synchronous contract method, plus callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNaloga_RobnoVN(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridNaloga_RobnoVN
            Return MyBase.Channel.BeginPopulateGridNaloga_RobnoVN(FirmaID, Period, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
