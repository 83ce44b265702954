' Client-side operations for a WCF service contract, each offered in up to three calling styles: a
' blocking call, a Begin/End pair, and an event-based ...Async method that reports through a
' ...Completed event. Blocking and Begin/End calls forward to MyBase.Channel. Expanded overloads
' first pack loose parameters into a request object (ServisiRequest14, ServisiPovratReq,
' ServisiRequest2), then split the response into an out value and a return value. Each ...Async
' method gives ClientBase.InvokeAsync three delegates: OnBegin unpacks an Object array by position
' and starts the call, OnEnd finishes it and packs the results into a new array, and OnCompleted
' raises the typed event. The array written by one step must keep the layout the next step reads.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Finishes a call started by BeginPopulateGridNaloga_RobnoVN. The channel writes the
        ''' returned message into the ByRef sMessage, so one call yields both the message and the
        ''' DataSet. The Advanced browsable state hides this member from IntelliSense by default, as
        ''' it does the other Begin/End members here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNaloga_RobnoVN(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridNaloga_RobnoVN
            Return MyBase.Channel.EndPopulateGridNaloga_RobnoVN(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin step for InvokeAsync. It reads the arguments back from the array built in
        ''' PopulateGridNaloga_RobnoVNAsync by fixed position, so index 0 must stay FirmaID, index 1
        ''' Period and index 2 sMessage.
        ''' </summary>
        Private Function OnBeginPopulateGridNaloga_RobnoVN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Period As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPopulateGridNaloga_RobnoVN(FirmaID, Period, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPopulateGridNaloga_RobnoVN(ByVal result As System.IAsyncResult) As Object()
            ' Starts at the default for String (Nothing) and is overwritten through ByRef when the
            ' End call completes.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridNaloga_RobnoVN(sMessage, result)
            ' Out value first, return value last, for example {"OK", ds}. This array reaches
            ' PopulateGridNaloga_RobnoVNCompletedEventArgs unchanged as e.Results, so reordering
            ' it changes what that class finds at each index. If the End call throws, InvokeAsync
            ' reports the exception in e.Error instead of building this array.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion step. InvokeAsync runs it through the synchronization context captured when
        ''' the ...Async method was called, which is the UI thread in a forms application.
        ''' PopulateGridNaloga_RobnoVNCompletedEvent is the backing field Visual Basic creates for
        ''' the event. When it is Nothing, no handler is attached and the results are dropped
        ''' without raising anything.
        ''' </summary>
        Private Sub OnPopulateGridNaloga_RobnoVNCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridNaloga_RobnoVNCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that ClientBase builds. On failure,
                ' its Error holds the exception from the End step and Results holds no values, so
                ' handlers need to check Error before reading any result.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNaloga_RobnoVNCompleted(Me, New PopulateGridNaloga_RobnoVNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state. Because it passes Nothing, handlers cannot tell overlapping
        ''' calls apart by e.UserState.
        ''' </summary>
        Public Overloads Sub PopulateGridNaloga_RobnoVNAsync(ByVal FirmaID As String, ByVal Period As String, ByVal sMessage As String)
            Me.PopulateGridNaloga_RobnoVNAsync(FirmaID, Period, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The result arrives only through
        ''' PopulateGridNaloga_RobnoVNCompleted, and service or communication faults come back in
        ''' that event's Error rather than being thrown from here.
        ''' </summary>
        Public Overloads Sub PopulateGridNaloga_RobnoVNAsync(ByVal FirmaID As String, ByVal Period As String, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first call and kept in a field, so
            ' later calls on the same client reuse it.
            If (Me.onBeginPopulateGridNaloga_RobnoVNDelegate Is Nothing) Then
                Me.onBeginPopulateGridNaloga_RobnoVNDelegate = AddressOf Me.OnBeginPopulateGridNaloga_RobnoVN
            End If
            If (Me.onEndPopulateGridNaloga_RobnoVNDelegate Is Nothing) Then
                Me.onEndPopulateGridNaloga_RobnoVNDelegate = AddressOf Me.OnEndPopulateGridNaloga_RobnoVN
            End If
            If (Me.onPopulateGridNaloga_RobnoVNCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNaloga_RobnoVNCompletedDelegate = AddressOf Me.OnPopulateGridNaloga_RobnoVNCompleted
            End If
            ' Arguments are boxed in the order OnBeginPopulateGridNaloga_RobnoVN reads them. For
            ' example, FirmaID "F1", Period "P1" and sMessage "" become {"F1", "P1", ""}, which is
            ' read back as indexes 0, 1 and 2.
            MyBase.InvokeAsync(Me.onBeginPopulateGridNaloga_RobnoVNDelegate, New Object() {FirmaID, Period, sMessage}, Me.onEndPopulateGridNaloga_RobnoVNDelegate, Me.onPopulateGridNaloga_RobnoVNCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. It waits on the channel and returns the DataSet, and any fault from the
        ''' service or the transport is thrown to the caller.
        ''' </summary>
        Public Function PopulateGridNaloga_Nalozi(ByVal FirmaID As String, ByVal VN As String, ByVal Period As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridNaloga_Nalozi
            Return MyBase.Channel.PopulateGridNaloga_Nalozi(FirmaID, VN, Period)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pair. The IAsyncResult it returns must be handed to
        ''' EndPopulateGridNaloga_Nalozi to get the DataSet or the exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNaloga_Nalozi(ByVal FirmaID As String, ByVal VN As String, ByVal Period As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridNaloga_Nalozi
            Return MyBase.Channel.BeginPopulateGridNaloga_Nalozi(FirmaID, VN, Period, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginPopulateGridNaloga_Nalozi. There is no out parameter
        ''' here, so the DataSet is the only result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNaloga_Nalozi(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridNaloga_Nalozi
            Return MyBase.Channel.EndPopulateGridNaloga_Nalozi(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, VN and Period back from positions 0, 1 and 2 of the array built in
        ''' PopulateGridNaloga_NaloziAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridNaloga_Nalozi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Period As String = CType(inValues(2),String)
            Return Me.BeginPopulateGridNaloga_Nalozi(FirmaID, VN, Period, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no out parameter, the array holds only the DataSet. So e.Results has one element at
        ''' index 0, unlike the RobnoVN operation, where index 0 is the message.
        ''' </summary>
        Private Function OnEndPopulateGridNaloga_Nalozi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridNaloga_Nalozi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Follows the same completion rule as RobnoVN. The event is raised only when a handler is
        ''' attached, with the results, error, cancel flag and user state passed into the typed
        ''' arguments.
        ''' </summary>
        Private Sub OnPopulateGridNaloga_NaloziCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridNaloga_NaloziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNaloga_NaloziCompleted(Me, New PopulateGridNaloga_NaloziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state; it forwards with Nothing.
        ''' </summary>
        Public Overloads Sub PopulateGridNaloga_NaloziAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Period As String)
            Me.PopulateGridNaloga_NaloziAsync(FirmaID, VN, Period, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of PopulateGridNaloga_Nalozi. It caches its three InvokeAsync delegates
        ''' on first use.
        ''' </summary>
        Public Overloads Sub PopulateGridNaloga_NaloziAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Period As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridNaloga_NaloziDelegate Is Nothing) Then
                Me.onBeginPopulateGridNaloga_NaloziDelegate = AddressOf Me.OnBeginPopulateGridNaloga_Nalozi
            End If
            If (Me.onEndPopulateGridNaloga_NaloziDelegate Is Nothing) Then
                Me.onEndPopulateGridNaloga_NaloziDelegate = AddressOf Me.OnEndPopulateGridNaloga_Nalozi
            End If
            If (Me.onPopulateGridNaloga_NaloziCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNaloga_NaloziCompletedDelegate = AddressOf Me.OnPopulateGridNaloga_NaloziCompleted
            End If
            ' The three values are packed in the order OnBeginPopulateGridNaloga_Nalozi unpacks
            ' them: FirmaID, VN, Period.
            MyBase.InvokeAsync(Me.onBeginPopulateGridNaloga_NaloziDelegate, New Object() {FirmaID, VN, Period}, Me.onEndPopulateGridNaloga_NaloziDelegate, Me.onPopulateGridNaloga_NaloziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level form. It takes a whole ServisiRequest14 and returns the ServisiResponseDT
        ''' as the channel delivers it; the expanded overload below builds that request from loose
        ''' parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ProdajaArtiklaInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.ProdajaArtiklaInfo
            Return MyBase.Channel.ProdajaArtiklaInfo(request)
        End Function
        
        ''' <summary>
        ''' Expanded form. It copies each parameter into the ServisiRequest14 field of the same
        ''' name, calls the contract member, then splits the response: the message goes to the
        ''' sOdgovor out value and the DataTable is returned. A new request is built on every call,
        ''' so no field value carries over from an earlier call.
        ''' </summary>
        Public Function ProdajaArtiklaInfo(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest14 = New LineWin.CloudRMServisi.ServisiRequest14()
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
            ' The cast to ICloudRMServisi routes the call to the Implements member above, which
            ' takes the request object and forwards it to MyBase.Channel. Calling
            ' ProdajaArtiklaInfo with a ServisiRequest14 without the cast would reach the same
            ' member by overload resolution, but the cast makes the target explicit.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).ProdajaArtiklaInfo(inValue)
            ' sOdgovor is assigned before the table is returned, so the out value is always set
            ' whenever the method returns normally.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin call at contract level. It takes a prepared ServisiRequest14; finish it with
        ''' either EndProdajaArtiklaInfo overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProdajaArtiklaInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginProdajaArtiklaInfo
            Return MyBase.Channel.BeginProdajaArtiklaInfo(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the expanded ProdajaArtiklaInfo. It builds the same
        ''' ServisiRequest14 field by field and starts the contract-level Begin call; pass the
        ''' returned IAsyncResult to an EndProdajaArtiklaInfo overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProdajaArtiklaInfo(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest14 = New LineWin.CloudRMServisi.ServisiRequest14()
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
            ' The cast selects the Implements overload that takes ServisiRequest14, which forwards
            ' to the channel.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginProdajaArtiklaInfo(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw ServisiResponseDT; the overload below unwraps it into a message and a
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProdajaArtiklaInfo(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndProdajaArtiklaInfo
            Return MyBase.Channel.EndProdajaArtiklaInfo(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginProdajaArtiklaInfo overload. The response
        ''' message goes to sOdgovor and the table is returned, mirroring the blocking expanded
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProdajaArtiklaInfo(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndProdajaArtiklaInfo(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Unpacks the fourteen values in the order ProdajaArtiklaInfoAsync boxed them, from index
        ''' 0 FirmaID to index 13 Brend. Value types such as JeZbirno_JeKupac (Boolean), Juzer
        ''' (Guid), VrstaDok (Short) and StatusKnjizeno (Byte) are unboxed with CType. Moving an
        ''' item in either array would hand a value to the wrong parameter or fail the conversion at
        ''' run time.
        ''' </summary>
        Private Function OnBeginProdajaArtiklaInfo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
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
            Return Me.BeginProdajaArtiklaInfo(FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sOdgovor starts as Nothing and is filled by the ByRef End overload. The array is
        ''' {sOdgovor, table}, for example {"OK", dt}, the same out-first, return-last layout as
        ''' RobnoVN.
        ''' </summary>
        Private Function OnEndProdajaArtiklaInfo(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndProdajaArtiklaInfo(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises ProdajaArtiklaInfoCompleted only when a handler is attached. The InvokeAsync
        ''' completion arguments are passed into the typed event arguments.
        ''' </summary>
        Private Sub OnProdajaArtiklaInfoCompleted(ByVal state As Object)
            If (Not (Me.ProdajaArtiklaInfoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProdajaArtiklaInfoCompleted(Me, New ProdajaArtiklaInfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state; it forwards all fourteen values with Nothing.
        ''' </summary>
        Public Overloads Sub ProdajaArtiklaInfoAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String)
            Me.ProdajaArtiklaInfoAsync(FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of ProdajaArtiklaInfo. It caches its three delegates on the first call;
        ''' results and faults arrive only through ProdajaArtiklaInfoCompleted.
        ''' </summary>
        Public Overloads Sub ProdajaArtiklaInfoAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal userState As Object)
            If (Me.onBeginProdajaArtiklaInfoDelegate Is Nothing) Then
                Me.onBeginProdajaArtiklaInfoDelegate = AddressOf Me.OnBeginProdajaArtiklaInfo
            End If
            If (Me.onEndProdajaArtiklaInfoDelegate Is Nothing) Then
                Me.onEndProdajaArtiklaInfoDelegate = AddressOf Me.OnEndProdajaArtiklaInfo
            End If
            If (Me.onProdajaArtiklaInfoCompletedDelegate Is Nothing) Then
                Me.onProdajaArtiklaInfoCompletedDelegate = AddressOf Me.OnProdajaArtiklaInfoCompleted
            End If
            ' The array positions, from 0 FirmaID to 13 Brend, must match the reads in
            ' OnBeginProdajaArtiklaInfo one for one.
            MyBase.InvokeAsync(Me.onBeginProdajaArtiklaInfoDelegate, New Object() {FirmaID, Sifra, KataloskiBr, NazivArtikla, Grupe, JeZbirno_JeKupac, Juzer, VrstaDok, SamoValidniPredRn, Kupac_Primalac, StatusKnjizeno, ZamjenskaGrupa, Proizvodjac, Brend}, Me.onEndProdajaArtiklaInfoDelegate, Me.onProdajaArtiklaInfoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level form for ServisiPovratReq. PovratNaloga_Grid and PovratNaloga_Povrat take
        ''' the same request type but return different response types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PovratNaloga_Grid(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PovratNaloga_Grid
            Return MyBase.Channel.PovratNaloga_Grid(request)
        End Function
        
        ''' <summary>
        ''' Copies the eight parameters into a new ServisiPovratReq, calls the contract member
        ''' through the interface cast, and returns the response table. The response message comes
        ''' out through sOdgovor, which is set before the return.
        ''' </summary>
        Public Function PovratNaloga_Grid(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiPovratReq = New LineWin.CloudRMServisi.ServisiPovratReq()
            inValue.xFirmaID = xFirmaID
            inValue.xVN = xVN
            inValue.xNALOG = xNALOG
            inValue.xDATNALOG = xDATNALOG
            inValue.xSkladiste = xSkladiste
            inValue.pVD = pVD
            inValue.BrojDokumentaZaPovrat = BrojDokumentaZaPovrat
            inValue.pGNC = pGNC
            ' The cast reaches the Implements overload taking ServisiPovratReq rather than this
            ' one, which shares the name but not the signature.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PovratNaloga_Grid(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin call at contract level for a prepared ServisiPovratReq.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPovratNaloga_Grid(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPovratNaloga_Grid
            Return MyBase.Channel.BeginPovratNaloga_Grid(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same ServisiPovratReq as the blocking expanded overload and starts the
        ''' contract call. End it with EndPovratNaloga_Grid, passing the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPovratNaloga_Grid(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiPovratReq = New LineWin.CloudRMServisi.ServisiPovratReq()
            inValue.xFirmaID = xFirmaID
            inValue.xVN = xVN
            inValue.xNALOG = xNALOG
            inValue.xDATNALOG = xDATNALOG
            inValue.xSkladiste = xSkladiste
            inValue.pVD = pVD
            inValue.BrojDokumentaZaPovrat = BrojDokumentaZaPovrat
            inValue.pGNC = pGNC
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPovratNaloga_Grid(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw ServisiResponseDT for a finished Grid call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPovratNaloga_Grid(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPovratNaloga_Grid
            Return MyBase.Channel.EndPovratNaloga_Grid(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the ServisiResponseDT: the message goes to sOdgovor and the DataTable is
        ''' returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPovratNaloga_Grid(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPovratNaloga_Grid(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads back eight values. Index 3 is unboxed to Date and indexes 4, 5 and 7 to Short, so
        ''' the array built in PovratNaloga_GridAsync must keep exactly this order.
        ''' </summary>
        Private Function OnBeginPovratNaloga_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim xFirmaID As String = CType(inValues(0),String)
            Dim xVN As String = CType(inValues(1),String)
            Dim xNALOG As String = CType(inValues(2),String)
            Dim xDATNALOG As Date = CType(inValues(3),Date)
            Dim xSkladiste As Short = CType(inValues(4),Short)
            Dim pVD As Short = CType(inValues(5),Short)
            Dim BrojDokumentaZaPovrat As String = CType(inValues(6),String)
            Dim pGNC As Short = CType(inValues(7),Short)
            Return Me.BeginPovratNaloga_Grid(xFirmaID, xVN, xNALOG, xDATNALOG, xSkladiste, pVD, BrojDokumentaZaPovrat, pGNC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result array is {sOdgovor, table}. sOdgovor defaults to Nothing until the End call
        ''' fills it.
        ''' </summary>
        Private Function OnEndPovratNaloga_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPovratNaloga_Grid(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PovratNaloga_GridCompleted only when a handler is attached; faults reach handlers
        ''' through the Error of the arguments.
        ''' </summary>
        Private Sub OnPovratNaloga_GridCompleted(ByVal state As Object)
            If (Not (Me.PovratNaloga_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PovratNaloga_GridCompleted(Me, New PovratNaloga_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state; it forwards with Nothing.
        ''' </summary>
        Public Overloads Sub PovratNaloga_GridAsync(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short)
            Me.PovratNaloga_GridAsync(xFirmaID, xVN, xNALOG, xDATNALOG, xSkladiste, pVD, BrojDokumentaZaPovrat, pGNC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of PovratNaloga_Grid. Results arrive only through
        ''' PovratNaloga_GridCompleted.
        ''' </summary>
        Public Overloads Sub PovratNaloga_GridAsync(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short, ByVal userState As Object)
            If (Me.onBeginPovratNaloga_GridDelegate Is Nothing) Then
                Me.onBeginPovratNaloga_GridDelegate = AddressOf Me.OnBeginPovratNaloga_Grid
            End If
            If (Me.onEndPovratNaloga_GridDelegate Is Nothing) Then
                Me.onEndPovratNaloga_GridDelegate = AddressOf Me.OnEndPovratNaloga_Grid
            End If
            If (Me.onPovratNaloga_GridCompletedDelegate Is Nothing) Then
                Me.onPovratNaloga_GridCompletedDelegate = AddressOf Me.OnPovratNaloga_GridCompleted
            End If
            ' The boxed order is xFirmaID, xVN, xNALOG, xDATNALOG, xSkladiste, pVD,
            ' BrojDokumentaZaPovrat, pGNC, matching the indexes read in OnBeginPovratNaloga_Grid.
            MyBase.InvokeAsync(Me.onBeginPovratNaloga_GridDelegate, New Object() {xFirmaID, xVN, xNALOG, xDATNALOG, xSkladiste, pVD, BrojDokumentaZaPovrat, pGNC}, Me.onEndPovratNaloga_GridDelegate, Me.onPovratNaloga_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level form. It returns ServisiResponse, which carries an Integer odgovor and a
        ''' message rather than a table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PovratNaloga_Povrat(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.PovratNaloga_Povrat
            Return MyBase.Channel.PovratNaloga_Povrat(request)
        End Function
        
        ''' <summary>
        ''' Expanded form whose result shape differs from the other operations: the response message
        ''' SMessgae becomes the return value, and the Integer odgovor goes to the out parameter.
        ''' </summary>
        Public Function PovratNaloga_Povrat(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiPovratReq = New LineWin.CloudRMServisi.ServisiPovratReq()
            inValue.xFirmaID = xFirmaID
            inValue.xVN = xVN
            inValue.xNALOG = xNALOG
            inValue.xDATNALOG = xDATNALOG
            inValue.xSkladiste = xSkladiste
            inValue.pVD = pVD
            inValue.BrojDokumentaZaPovrat = BrojDokumentaZaPovrat
            inValue.pGNC = pGNC
            ' Goes through the interface cast to the Implements overload, which forwards the
            ' request to MyBase.Channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PovratNaloga_Povrat(inValue)
            odgovor = retVal.odgovor
            ' odgovor has already been written here, so a normal return sets both results.
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin call at contract level for a prepared ServisiPovratReq.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPovratNaloga_Povrat(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPovratNaloga_Povrat
            Return MyBase.Channel.BeginPovratNaloga_Povrat(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same ServisiPovratReq as the blocking overload and starts the contract call;
        ''' finish it with an EndPovratNaloga_Povrat overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPovratNaloga_Povrat(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiPovratReq = New LineWin.CloudRMServisi.ServisiPovratReq()
            inValue.xFirmaID = xFirmaID
            inValue.xVN = xVN
            inValue.xNALOG = xNALOG
            inValue.xDATNALOG = xDATNALOG
            inValue.xSkladiste = xSkladiste
            inValue.pVD = pVD
            inValue.BrojDokumentaZaPovrat = BrojDokumentaZaPovrat
            inValue.pGNC = pGNC
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPovratNaloga_Povrat(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw ServisiResponse for a finished Povrat call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPovratNaloga_Povrat(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPovratNaloga_Povrat
            Return MyBase.Channel.EndPovratNaloga_Povrat(result)
        End Function
        
        ''' <summary>
        ''' Same split as the blocking overload: odgovor is returned through the out parameter and
        ''' SMessgae is the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPovratNaloga_Povrat(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPovratNaloga_Povrat(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Reads the eight values back in the same positions as OnBeginPovratNaloga_Grid, since
        ''' both operations pack identical arrays.
        ''' </summary>
        Private Function OnBeginPovratNaloga_Povrat(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim xFirmaID As String = CType(inValues(0),String)
            Dim xVN As String = CType(inValues(1),String)
            Dim xNALOG As String = CType(inValues(2),String)
            Dim xDATNALOG As Date = CType(inValues(3),Date)
            Dim xSkladiste As Short = CType(inValues(4),Short)
            Dim pVD As Short = CType(inValues(5),Short)
            Dim BrojDokumentaZaPovrat As String = CType(inValues(6),String)
            Dim pGNC As Short = CType(inValues(7),Short)
            Return Me.BeginPovratNaloga_Povrat(xFirmaID, xVN, xNALOG, xDATNALOG, xSkladiste, pVD, BrojDokumentaZaPovrat, pGNC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync. The out value comes first and the return value last, as in the
        ''' other operations.
        ''' </summary>
        Private Function OnEndPovratNaloga_Povrat(ByVal result As System.IAsyncResult) As Object()
            ' odgovor starts at 0, the Integer default, and is replaced through ByRef by the End
            ' call.
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPovratNaloga_Povrat(result, odgovor)
            ' The Integer is boxed at index 0 and the message sits at index 1. For example,
            ' odgovor 5 and message "done" give {5, "done"}.
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PovratNaloga_PovratCompleted only when a handler is attached, passing the
        ''' InvokeAsync results, error, cancel flag and user state.
        ''' </summary>
        Private Sub OnPovratNaloga_PovratCompleted(ByVal state As Object)
            If (Not (Me.PovratNaloga_PovratCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PovratNaloga_PovratCompleted(Me, New PovratNaloga_PovratCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no user state; it forwards with Nothing.
        ''' </summary>
        Public Overloads Sub PovratNaloga_PovratAsync(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short)
            Me.PovratNaloga_PovratAsync(xFirmaID, xVN, xNALOG, xDATNALOG, xSkladiste, pVD, BrojDokumentaZaPovrat, pGNC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of PovratNaloga_Povrat. Its delegates are cached on the first call, and
        ''' faults appear in the completed event's Error rather than being thrown here.
        ''' </summary>
        Public Overloads Sub PovratNaloga_PovratAsync(ByVal xFirmaID As String, ByVal xVN As String, ByVal xNALOG As String, ByVal xDATNALOG As Date, ByVal xSkladiste As Short, ByVal pVD As Short, ByVal BrojDokumentaZaPovrat As String, ByVal pGNC As Short, ByVal userState As Object)
            If (Me.onBeginPovratNaloga_PovratDelegate Is Nothing) Then
                Me.onBeginPovratNaloga_PovratDelegate = AddressOf Me.OnBeginPovratNaloga_Povrat
            End If
            If (Me.onEndPovratNaloga_PovratDelegate Is Nothing) Then
                Me.onEndPovratNaloga_PovratDelegate = AddressOf Me.OnEndPovratNaloga_Povrat
            End If
            If (Me.onPovratNaloga_PovratCompletedDelegate Is Nothing) Then
                Me.onPovratNaloga_PovratCompletedDelegate = AddressOf Me.OnPovratNaloga_PovratCompleted
            End If
            ' Packs the eight arguments in the order OnBeginPovratNaloga_Povrat reads them back.
            MyBase.InvokeAsync(Me.onBeginPovratNaloga_PovratDelegate, New Object() {xFirmaID, xVN, xNALOG, xDATNALOG, xSkladiste, pVD, BrojDokumentaZaPovrat, pGNC}, Me.onEndPovratNaloga_PovratDelegate, Me.onPovratNaloga_PovratCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level form taking a prepared ServisiRequest2 and returning the
        ''' ServisiResponseDT as the channel delivers it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_Lista_Partnera(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.RM_Lista_Partnera
            Return MyBase.Channel.RM_Lista_Partnera(request)
        End Function
        
        ''' <summary>
        ''' Wraps FirmaID and xNiz into a new ServisiRequest2. It calls the contract member through
        ''' the interface cast and returns the table, with the response message in sOdgovor.
        ''' </summary>
        Public Function RM_Lista_Partnera(ByVal FirmaID As String, ByVal xNiz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            ' The cast selects the Implements overload taking ServisiRequest2, which forwards to
            ' the channel; a fault there is thrown to the caller before sOdgovor is set.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).RM_Lista_Partnera(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
    End Class
    
End Namespace
