' Wraps operations of the ICloudRMServisi3 contract around the channel that ClientBase opens, in
' up to three call styles: blocking calls that wait for the reply, Begin/End pairs on the
' IAsyncResult pattern, and event-based Async methods. The event path runs Async, then
' InvokeAsync, then OnBegin, which unpacks an Object array and calls Begin. OnEnd calls End and
' packs the out value and the result into a new Object array. OnCompleted then raises the matching
' Completed event with that array. Each event-based operation keeps three delegate fields that are
' created on its first Async call and reused after that. Report_ProdajaPoKupcima instead takes a
' Request9Params and returns a ByteResponse, and its extra overloads turn loose parameters into
' that request and split the response back into bytes and two out values.
Imports System.ServiceModel


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Begin delegate that InvokeAsync calls with the array packed in
        ''' RadniNalozi_NaOsnovuProdajeAsync. Each slot index must match the position the Async
        ''' method gave that argument, so inValues(2) is naDan and inValues(5) is VD. The array is
        ''' filled from typed parameters, so each CType gets back a value of the same type that was
        ''' boxed.
        ''' </summary>
        Private Function OnBeginRadniNalozi_NaOsnovuProdaje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim nizZagsova As String = CType(inValues(1),String)
            Dim naDan As Date = CType(inValues(2),Date)
            ' MaterijalnoSkladiste and SkladisteProizvoda are both Short, and VD and Nacin are
            ' both Byte. Swapping slots 3 and 4, or 5 and 6, would still cast without error and
            ' hand the values to the wrong parameters.
            Dim MaterijalnoSkladiste As Short = CType(inValues(3),Short)
            Dim SkladisteProizvoda As Short = CType(inValues(4),Short)
            Dim VD As Byte = CType(inValues(5),Byte)
            Dim Nacin As Byte = CType(inValues(6),Byte)
            ' callback and asyncState are the ones InvokeAsync supplies so that it learns when the
            ' call ends. They are passed on untouched.
            Return Me.BeginRadniNalozi_NaOsnovuProdaje(FirmaID, nizZagsova, naDan, MaterijalnoSkladiste, SkladisteProizvoda, VD, Nacin, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate, run once the call has finished. The array it returns becomes e.Results for
        ''' the Completed event. This operation has no out parameter, so the array holds a single
        ''' item: the String result at index 0.
        ''' </summary>
        Private Function OnEndRadniNalozi_NaOsnovuProdaje(ByVal result As System.IAsyncResult) As Object()
            ' A fault from the service is thrown here by End. InvokeAsync catches it and hands it
            ' to the completion callback as e.Error, in place of results.
            Dim retVal As String = Me.EndRadniNalozi_NaOsnovuProdaje(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts with an InvokeAsyncCompletedEventArgs as
        ''' state. It is posted through the AsyncOperation that InvokeAsync creates, so under a UI
        ''' synchronization context it runs on the thread that started the call.
        ''' </summary>
        Private Sub OnRadniNalozi_NaOsnovuProdajeCompleted(ByVal state As Object)
            ' RadniNalozi_NaOsnovuProdajeCompletedEvent is the backing field VB generates for the
            ' event. If it is Nothing, no handler is attached, and the results are dropped without
            ' building any event args.
            If (Not (Me.RadniNalozi_NaOsnovuProdajeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' The typed args receive the raw Results array, the error, the cancel flag and the
                ' caller's userState exactly as InvokeAsync reported them.
                RaiseEvent RadniNalozi_NaOsnovuProdajeCompleted(Me, New LineWin.CloudRMServisi3.RadniNalozi_NaOsnovuProdajeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it passes Nothing. Handlers of overlapping calls started
        ''' this way cannot tell them apart by e.UserState.
        ''' </summary>
        Public Overloads Sub RadniNalozi_NaOsnovuProdajeAsync(ByVal FirmaID As String, ByVal nizZagsova As String, ByVal naDan As Date, ByVal MaterijalnoSkladiste As Short, ByVal SkladisteProizvoda As Short, ByVal VD As Byte, ByVal Nacin As Byte)
            Me.RadniNalozi_NaOsnovuProdajeAsync(FirmaID, nizZagsova, naDan, MaterijalnoSkladiste, SkladisteProizvoda, VD, Nacin, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns at once and later raises
        ''' RadniNalozi_NaOsnovuProdajeCompleted, whether the call succeeded or failed.
        ''' </summary>
        Public Overloads Sub RadniNalozi_NaOsnovuProdajeAsync(ByVal FirmaID As String, ByVal nizZagsova As String, ByVal naDan As Date, ByVal MaterijalnoSkladiste As Short, ByVal SkladisteProizvoda As Short, ByVal VD As Byte, ByVal Nacin As Byte, ByVal userState As Object)
            ' The delegates are created lazily and cached in fields, so later calls allocate none.
            ' If two threads race here, each one assigns a delegate to the same method, so the
            ' outcome is the same.
            If (Me.onBeginRadniNalozi_NaOsnovuProdajeDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_NaOsnovuProdajeDelegate = AddressOf Me.OnBeginRadniNalozi_NaOsnovuProdaje
            End If
            If (Me.onEndRadniNalozi_NaOsnovuProdajeDelegate Is Nothing) Then
                Me.onEndRadniNalozi_NaOsnovuProdajeDelegate = AddressOf Me.OnEndRadniNalozi_NaOsnovuProdaje
            End If
            If (Me.onRadniNalozi_NaOsnovuProdajeCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_NaOsnovuProdajeCompletedDelegate = AddressOf Me.OnRadniNalozi_NaOsnovuProdajeCompleted
            End If
            ' This array order defines the slots that OnBeginRadniNalozi_NaOsnovuProdaje reads:
            ' FirmaID 0, nizZagsova 1, naDan 2, MaterijalnoSkladiste 3, SkladisteProizvoda 4, VD
            ' 5, Nacin 6. Adding or moving a parameter means changing both places.
            Me.InvokeAsync(Me.onBeginRadniNalozi_NaOsnovuProdajeDelegate, New Object() {FirmaID, nizZagsova, naDan, MaterijalnoSkladiste, SkladisteProizvoda, VD, Nacin}, Me.onEndRadniNalozi_NaOsnovuProdajeDelegate, Me.onRadniNalozi_NaOsnovuProdajeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the reply. sMessage is ByRef, so when the call returns, the
        ''' message the service sends back overwrites the caller's variable.
        ''' </summary>
        Public Function Normativi_Izlaz(ByVal FirmaID As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByRef sMessage As String) As DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Normativi_Izlaz
            Return MyBase.Channel.Normativi_Izlaz(FirmaID, Sklad, OdDat, DoDat, Vrsta, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns without waiting for the reply. sMessage is sent with the
        ''' request, but the returned message is only available from EndNormativi_Izlaz. That method
        ''' must be given the IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNormativi_Izlaz(ByVal FirmaID As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginNormativi_Izlaz
            Return MyBase.Channel.BeginNormativi_Izlaz(FirmaID, Sklad, OdDat, DoDat, Vrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginNormativi_Izlaz and blocks if the reply has not arrived
        ''' yet. It writes the service's message into sMessage and returns the DataSet. A service
        ''' fault is thrown from here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNormativi_Izlaz(ByRef sMessage As String, ByVal result As System.IAsyncResult) As DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndNormativi_Izlaz
            Return MyBase.Channel.EndNormativi_Izlaz(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six-slot array from Normativi_IzlazAsync. OdDat and DoDat are both Date, and
        ''' Sklad and Vrsta are both Short. Swapping either pair would compile and cast cleanly but
        ''' send a reversed range or the wrong code.
        ''' </summary>
        Private Function OnBeginNormativi_Izlaz(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sklad As Short = CType(inValues(1),Short)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim Vrsta As Short = CType(inValues(4),Short)
            ' sMessage is a local copy. Anything written to it during Begin is lost, and the
            ' reply's message is read separately in OnEndNormativi_Izlaz.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginNormativi_Izlaz(FirmaID, Sklad, OdDat, DoDat, Vrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. For Normativi_IzlazCompleted, e.Results comes out as {sMessage, DataSet}:
        ''' the out value first, the return value second.
        ''' </summary>
        Private Function OnEndNormativi_Izlaz(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing. It only gives the ByRef
            ' argument a starting value, which End then overwrites with the service's message.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndNormativi_Izlaz(sMessage, result)
            ' Readers of e.Results depend on this order: index 0 is the message and index 1 the
            ' DataSet. In RadniNalozi_NaOsnovuProdaje, by contrast, index 0 is the result itself.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnNormativi_IzlazCompleted(ByVal state As Object)
            ' No handler attached means nothing is raised and the DataSet in the results is simply
            ' dropped.
            If (Not (Me.Normativi_IzlazCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Normativi_IzlazCompleted(Me, New LineWin.CloudRMServisi3.Normativi_IzlazCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, so the value passed is only sent to the service. The message
        ''' that comes back reaches the caller as Results(0) of the Completed event.
        ''' </summary>
        Public Overloads Sub Normativi_IzlazAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal sMessage As String)
            Me.Normativi_IzlazAsync(FirmaID, Sklad, OdDat, DoDat, Vrsta, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Normativi_IzlazAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Same lazy, cached delegate setup as the other Async methods. Each operation has its
            ' own three fields, so operations never share delegates.
            If (Me.onBeginNormativi_IzlazDelegate Is Nothing) Then
                Me.onBeginNormativi_IzlazDelegate = AddressOf Me.OnBeginNormativi_Izlaz
            End If
            If (Me.onEndNormativi_IzlazDelegate Is Nothing) Then
                Me.onEndNormativi_IzlazDelegate = AddressOf Me.OnEndNormativi_Izlaz
            End If
            If (Me.onNormativi_IzlazCompletedDelegate Is Nothing) Then
                Me.onNormativi_IzlazCompletedDelegate = AddressOf Me.OnNormativi_IzlazCompleted
            End If
            ' Slot order must stay in step with OnBeginNormativi_Izlaz: FirmaID 0, Sklad 1, OdDat
            ' 2, DoDat 3, Vrsta 4, sMessage 5.
            Me.InvokeAsync(Me.onBeginNormativi_IzlazDelegate, New Object() {FirmaID, Sklad, OdDat, DoDat, Vrsta, sMessage}, Me.onEndNormativi_IzlazDelegate, Me.onNormativi_IzlazCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the DataSet DS with two Boolean flags, two Short values and a
        ''' Byte, and returns the service's Integer. The service's message comes back through the
        ''' ByRef sMessage.
        ''' </summary>
        Public Function PrijenosniceIzKorpiServis(ByVal FirmaID As String, ByVal DS As DataSet, ByVal SpojiKolicina As Boolean, ByVal SaSklad As Short, ByVal NaSklad As Short, ByVal NacinCijena As Byte, ByVal ObrniSkladista As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PrijenosniceIzKorpiServis
            Return MyBase.Channel.PrijenosniceIzKorpiServis(FirmaID, DS, SpojiKolicina, SaSklad, NaSklad, NacinCijena, ObrniSkladista, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts PrijenosniceIzKorpiServis without waiting. The Integer result and the returned
        ''' message are only available from EndPrijenosniceIzKorpiServis.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosniceIzKorpiServis(ByVal FirmaID As String, ByVal DS As DataSet, ByVal SpojiKolicina As Boolean, ByVal SaSklad As Short, ByVal NaSklad As Short, ByVal NacinCijena As Byte, ByVal ObrniSkladista As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrijenosniceIzKorpiServis
            Return MyBase.Channel.BeginPrijenosniceIzKorpiServis(FirmaID, DS, SpojiKolicina, SaSklad, NaSklad, NacinCijena, ObrniSkladista, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in, then returns the Integer and writes the returned message
        ''' into sMessage. A fault is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosniceIzKorpiServis(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrijenosniceIzKorpiServis
            Return MyBase.Channel.EndPrijenosniceIzKorpiServis(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the eight-slot array from PrijenosniceIzKorpiServisAsync. The DS slot holds the
        ''' caller's own DataSet object, since CType on a reference only changes its static type and
        ''' makes no copy.
        ''' </summary>
        Private Function OnBeginPrijenosniceIzKorpiServis(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As DataSet = CType(inValues(1),DataSet)
            ' SpojiKolicina and ObrniSkladista are both Boolean, and SaSklad and NaSklad are both
            ' Short. A mix-up between slots 2 and 6, or 3 and 4, would still cast without error
            ' and swap meaning.
            Dim SpojiKolicina As Boolean = CType(inValues(2),Boolean)
            Dim SaSklad As Short = CType(inValues(3),Short)
            Dim NaSklad As Short = CType(inValues(4),Short)
            Dim NacinCijena As Byte = CType(inValues(5),Byte)
            Dim ObrniSkladista As Boolean = CType(inValues(6),Boolean)
            ' Local copy of sMessage; the reply's message is read again in
            ' OnEndPrijenosniceIzKorpiServis.
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginPrijenosniceIzKorpiServis(FirmaID, DS, SpojiKolicina, SaSklad, NaSklad, NacinCijena, ObrniSkladista, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' e.Results for PrijenosniceIzKorpiServisCompleted is {sMessage, Integer}. The Integer is
        ''' boxed into the Object array, so a handler must cast index 1 back.
        ''' </summary>
        Private Function OnEndPrijenosniceIzKorpiServis(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing; End replaces it with the service's message before it is packed.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndPrijenosniceIzKorpiServis(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPrijenosniceIzKorpiServisCompleted(ByVal state As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.PrijenosniceIzKorpiServisCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrijenosniceIzKorpiServisCompleted(Me, New LineWin.CloudRMServisi3.PrijenosniceIzKorpiServisCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here. The returned message arrives as Results(0) of
        ''' PrijenosniceIzKorpiServisCompleted, not in this argument.
        ''' </summary>
        Public Overloads Sub PrijenosniceIzKorpiServisAsync(ByVal FirmaID As String, ByVal DS As DataSet, ByVal SpojiKolicina As Boolean, ByVal SaSklad As Short, ByVal NaSklad As Short, ByVal NacinCijena As Byte, ByVal ObrniSkladista As Boolean, ByVal sMessage As String)
            Me.PrijenosniceIzKorpiServisAsync(FirmaID, DS, SpojiKolicina, SaSklad, NaSklad, NacinCijena, ObrniSkladista, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub PrijenosniceIzKorpiServisAsync(ByVal FirmaID As String, ByVal DS As DataSet, ByVal SpojiKolicina As Boolean, ByVal SaSklad As Short, ByVal NaSklad As Short, ByVal NacinCijena As Byte, ByVal ObrniSkladista As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are created on the first call and reused by every later call on this
            ' client.
            If (Me.onBeginPrijenosniceIzKorpiServisDelegate Is Nothing) Then
                Me.onBeginPrijenosniceIzKorpiServisDelegate = AddressOf Me.OnBeginPrijenosniceIzKorpiServis
            End If
            If (Me.onEndPrijenosniceIzKorpiServisDelegate Is Nothing) Then
                Me.onEndPrijenosniceIzKorpiServisDelegate = AddressOf Me.OnEndPrijenosniceIzKorpiServis
            End If
            If (Me.onPrijenosniceIzKorpiServisCompletedDelegate Is Nothing) Then
                Me.onPrijenosniceIzKorpiServisCompletedDelegate = AddressOf Me.OnPrijenosniceIzKorpiServisCompleted
            End If
            ' Slot order read by OnBeginPrijenosniceIzKorpiServis: FirmaID 0, DS 1, SpojiKolicina
            ' 2, SaSklad 3, NaSklad 4, NacinCijena 5, ObrniSkladista 6, sMessage 7.
            Me.InvokeAsync(Me.onBeginPrijenosniceIzKorpiServisDelegate, New Object() {FirmaID, DS, SpojiKolicina, SaSklad, NaSklad, NacinCijena, ObrniSkladista, sMessage}, Me.onEndPrijenosniceIzKorpiServisDelegate, Me.onPrijenosniceIzKorpiServisCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a String. sMsg is ByRef and carries the service's message back,
        ''' separately from that return value.
        ''' </summary>
        Public Function EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura
            Return MyBase.Channel.EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VS, VrstaPoziva, sMsg)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting. sMsg goes out with the request, and its returned value
        ''' must be collected through the matching End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura
            Return MyBase.Channel.BeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VS, VrstaPoziva, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in, writes the message into sMsg and returns the String
        ''' result. A fault is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByRef sMsg As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura
            Return MyBase.Channel.EndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(sMsg, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the ten-slot array. odDatuma and doDatuma are both Date, and KontoDuguje and
        ''' KontoPotrazuje are both String, so those pairs would also cast cleanly if swapped.
        ''' </summary>
        Private Function OnBeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizPartnera As String = CType(inValues(1),String)
            Dim odDatuma As Date = CType(inValues(2),Date)
            Dim doDatuma As Date = CType(inValues(3),Date)
            Dim KontoDuguje As String = CType(inValues(4),String)
            Dim KontoPotrazuje As String = CType(inValues(5),String)
            Dim Skladiste As Short = CType(inValues(6),Short)
            Dim VS As Short = CType(inValues(7),Short)
            Dim VrstaPoziva As Short = CType(inValues(8),Short)
            ' Index 9 must stay last, matching the array packed in
            ' EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaAsync. Skladiste, VS and VrstaPoziva
            ' are all Short, so reordering among them still casts cleanly and silently swaps
            ' arguments.
            Dim sMsg As String = CType(inValues(9),String)
            Return Me.BeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VS, VrstaPoziva, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' e.Results is {sMsg, String}. Both entries are Strings, so a handler that reads index 0
        ''' as the result gets the message instead, with no cast error to flag it.
        ''' </summary>
        Private Function OnEndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByVal result As System.IAsyncResult) As Object()
            ' Nothing until End fills in the service's message.
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(sMsg, result)
            Return New Object() {sMsg, retVal}
        End Function
        
        Private Sub OnEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompleted(ByVal state As Object)
            ' When no handler is attached, the results are dropped and no event args are built.
            If (Not (Me.EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompleted(Me, New LineWin.CloudRMServisi3.EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMsg is ByVal here. The returned message comes back as Results(0) of the Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaAsync(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal VrstaPoziva As Short, ByVal sMsg As String)
            Me.EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaAsync(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VS, VrstaPoziva, sMsg, Nothing)
        End Sub
        
        Public Overloads Sub EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaAsync(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal VrstaPoziva As Short, ByVal sMsg As String, ByVal userState As Object)
            ' Delegates are created once and cached in this operation's own fields.
            If (Me.onBeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate Is Nothing) Then
                Me.onBeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate = AddressOf Me.OnBeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura
            End If
            If (Me.onEndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate Is Nothing) Then
                Me.onEndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate = AddressOf Me.OnEndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura
            End If
            If (Me.onEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedDelegate Is Nothing) Then
                Me.onEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedDelegate = AddressOf Me.OnEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompleted
            End If
            ' This packing gives Skladiste 6, VS 7, VrstaPoziva 8 and sMsg 9, the layout the
            ' unpacking method reads.
            Me.InvokeAsync(Me.onBeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate, New Object() {FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VS, VrstaPoziva, sMsg}, Me.onEndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate, Me.onEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same inputs as EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura
        ''' except VS, returning a DataSet. The service's message comes back through the ByRef sMsg.
        ''' </summary>
        Public Function EvviriaUpravitelj_PrintanjePriznanica(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String) As DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EvviriaUpravitelj_PrintanjePriznanica
            Return MyBase.Channel.EvviriaUpravitelj_PrintanjePriznanica(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VrstaPoziva, sMsg)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting. The DataSet and the returned message are only available
        ''' from EndEvviriaUpravitelj_PrintanjePriznanica.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvviriaUpravitelj_PrintanjePriznanica(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginEvviriaUpravitelj_PrintanjePriznanica
            Return MyBase.Channel.BeginEvviriaUpravitelj_PrintanjePriznanica(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VrstaPoziva, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in, writes the message into sMsg and returns the DataSet. A
        ''' fault is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvviriaUpravitelj_PrintanjePriznanica(ByRef sMsg As String, ByVal result As System.IAsyncResult) As DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndEvviriaUpravitelj_PrintanjePriznanica
            Return MyBase.Channel.EndEvviriaUpravitelj_PrintanjePriznanica(sMsg, result)
        End Function
        
        ''' <summary>
        ''' Because there is no VS, every index from VrstaPoziva onward is one lower than in
        ''' OnBeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura: VrstaPoziva is 7 here and 8
        ''' there, sMsg 8 here and 9 there. The two unpacking methods cannot be copied onto each
        ''' other.
        ''' </summary>
        Private Function OnBeginEvviriaUpravitelj_PrintanjePriznanica(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizPartnera As String = CType(inValues(1),String)
            Dim odDatuma As Date = CType(inValues(2),Date)
            Dim doDatuma As Date = CType(inValues(3),Date)
            Dim KontoDuguje As String = CType(inValues(4),String)
            Dim KontoPotrazuje As String = CType(inValues(5),String)
            Dim Skladiste As Short = CType(inValues(6),Short)
            Dim VrstaPoziva As Short = CType(inValues(7),Short)
            ' Local copy; the returned message is read again in
            ' OnEndEvviriaUpravitelj_PrintanjePriznanica.
            Dim sMsg As String = CType(inValues(8),String)
            Return Me.BeginEvviriaUpravitelj_PrintanjePriznanica(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VrstaPoziva, sMsg, callback, asyncState)
        End Function
        
        Private Function OnEndEvviriaUpravitelj_PrintanjePriznanica(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is overwritten by End.
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)
            ' For handlers of EvviriaUpravitelj_PrintanjePriznanicaCompleted, e.Results is {sMsg,
            ' DataSet}.
            Dim retVal As DataSet = Me.EndEvviriaUpravitelj_PrintanjePriznanica(sMsg, result)
            Return New Object() {sMsg, retVal}
        End Function
        
        Private Sub OnEvviriaUpravitelj_PrintanjePriznanicaCompleted(ByVal state As Object)
            ' No handler attached means no event and no event args.
            If (Not (Me.EvviriaUpravitelj_PrintanjePriznanicaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent EvviriaUpravitelj_PrintanjePriznanicaCompleted(Me, New LineWin.CloudRMServisi3.EvviriaUpravitelj_PrintanjePriznanicaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMsg is ByVal here; the returned message arrives as Results(0) of the Completed event.
        ''' </summary>
        Public Overloads Sub EvviriaUpravitelj_PrintanjePriznanicaAsync(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VrstaPoziva As Short, ByVal sMsg As String)
            Me.EvviriaUpravitelj_PrintanjePriznanicaAsync(FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VrstaPoziva, sMsg, Nothing)
        End Sub
        
        Public Overloads Sub EvviriaUpravitelj_PrintanjePriznanicaAsync(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VrstaPoziva As Short, ByVal sMsg As String, ByVal userState As Object)
            ' Delegates are created on first use and reused afterwards.
            If (Me.onBeginEvviriaUpravitelj_PrintanjePriznanicaDelegate Is Nothing) Then
                Me.onBeginEvviriaUpravitelj_PrintanjePriznanicaDelegate = AddressOf Me.OnBeginEvviriaUpravitelj_PrintanjePriznanica
            End If
            If (Me.onEndEvviriaUpravitelj_PrintanjePriznanicaDelegate Is Nothing) Then
                Me.onEndEvviriaUpravitelj_PrintanjePriznanicaDelegate = AddressOf Me.OnEndEvviriaUpravitelj_PrintanjePriznanica
            End If
            If (Me.onEvviriaUpravitelj_PrintanjePriznanicaCompletedDelegate Is Nothing) Then
                Me.onEvviriaUpravitelj_PrintanjePriznanicaCompletedDelegate = AddressOf Me.OnEvviriaUpravitelj_PrintanjePriznanicaCompleted
            End If
            ' Slot order read by OnBeginEvviriaUpravitelj_PrintanjePriznanica: Skladiste 6,
            ' VrstaPoziva 7, sMsg 8, after the six leading values.
            Me.InvokeAsync(Me.onBeginEvviriaUpravitelj_PrintanjePriznanicaDelegate, New Object() {FirmaID, NizPartnera, odDatuma, doDatuma, KontoDuguje, KontoPotrazuje, Skladiste, VrstaPoziva, sMsg}, Me.onEndEvviriaUpravitelj_PrintanjePriznanicaDelegate, Me.onEvviriaUpravitelj_PrintanjePriznanicaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Form of the call that takes a whole Request9Params and returns the whole ByteResponse,
        ''' forwarded straight to the channel. The other overloads all route through this method or
        ''' its Begin/End partners.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function Report_ProdajaPoKupcima(ByVal request As LineWin.CloudRMServisi3.Request9Params) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Report_ProdajaPoKupcima
            Return MyBase.Channel.Report_ProdajaPoKupcima(request)
        End Function
        
        ''' <summary>
        ''' Overload with loose parameters: it copies all thirteen inputs into a new Request9Params,
        ''' runs the call, and splits the ByteResponse into sMessage, isZip and the returned byte
        ''' array.
        ''' </summary>
        Public Overloads Function Report_ProdajaPoKupcima(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            ' A new request is built for each call, so no request state carries over between
            ' calls.
            Dim inValue As LineWin.CloudRMServisi3.Request9Params = New LineWin.CloudRMServisi3.Request9Params()
            ' Fields are set by name, so unlike the Object-array path, argument order cannot be
            ' mixed up here. A field left unset keeps whatever value the Request9Params
            ' constructor gives it.
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.BarKod = BarKod
            inValue.ProizvUvoznik = ProizvUvoznik
            inValue.ObrJedPrimalac = ObrJedPrimalac
            inValue.Jezik = Jezik
            inValue.VrstaJM = VrstaJM
            inValue.StronoPrij = StronoPrij
            ' The interface cast routes to the Implements overload above, which forwards to the
            ' channel. A fault is thrown here, before sMessage or isZip is assigned, so the
            ' caller's variables keep their earlier values.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Report_ProdajaPoKupcima(inValue)
            ' Both out values and the returned byte array come from the same response object.
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Starts the message-form call without waiting. Its IAsyncResult must be finished with an
        ''' EndReport_ProdajaPoKupcima overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginReport_ProdajaPoKupcima(ByVal request As LineWin.CloudRMServisi3.Request9Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginReport_ProdajaPoKupcima
            Return MyBase.Channel.BeginReport_ProdajaPoKupcima(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking overload, field for field. A field added to one
        ''' builder must also be added to the other, or one path will send it unset.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginReport_ProdajaPoKupcima(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal BarKod As Boolean, ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, ByVal Jezik As String, ByVal VrstaJM As Short, ByVal StronoPrij As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.Request9Params = New LineWin.CloudRMServisi3.Request9Params()
            inValue.FirmaID = FirmaID
            inValue.DS = DS
            inValue.odDatuma = odDatuma
            inValue.doDatuma = doDatuma
            inValue.GroupPolja = GroupPolja
            inValue.KontrolnoPolje = KontrolnoPolje
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.BarKod = BarKod
            inValue.ProizvUvoznik = ProizvUvoznik
            inValue.ObrJedPrimalac = ObrJedPrimalac
            inValue.Jezik = Jezik
            inValue.VrstaJM = VrstaJM
            inValue.StronoPrij = StronoPrij
            ' Goes through the interface so that the Implements Begin overload starts the call
            ' with the built request.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginReport_ProdajaPoKupcima(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole ByteResponse of a call started by either Begin overload. A fault is
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndReport_ProdajaPoKupcima(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndReport_ProdajaPoKupcima
            Return MyBase.Channel.EndReport_ProdajaPoKupcima(result)
        End Function
        
        ''' <summary>
        ''' Splits the response the same way the blocking overload does. sMessage and isZip are
        ''' assigned only after End returns successfully.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndReport_ProdajaPoKupcima(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            ' The interface cast reaches the Implements End overload, which blocks until the reply
            ' has arrived.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndReport_ProdajaPoKupcima(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
    End Class
End Namespace
