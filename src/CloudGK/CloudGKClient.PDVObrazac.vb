' Forwards a set of operations of the LineWin.CloudGK.ICloudGK service contract over the WCF
' channel that ClientBase supplies, offering three call styles for each operation. The plain
' method blocks on Channel until the reply arrives, and each Begin/End pair exposes the channel's
' asynchronous pattern. The Async overloads pack their arguments into an Object array and hand
' three cached delegates to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin delegate, which
' unpacks the array by position and calls Begin. When the call finishes, it calls OnEnd, which
' calls End and packs the outputs into a new array, and then OnCompleted, which raises the
' matching Completed event with that array as Results. Each Async array must list its arguments in
' the order its OnBegin reads them, and the order of each OnEnd array decides what the event args
' find at each index.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' The Advanced setting hides this from default IntelliSense lists. Pass it the
        ''' IAsyncResult that BeginKIF_Prosireni returned. It waits for the call to finish if
        ''' needed, writes the OdDat and sMessage sent back by the service into the caller's
        ''' variables, and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKIF_Prosireni(ByRef OdDat As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKIF_Prosireni
            Return Me.Channel.EndKIF_Prosireni(OdDat, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads indexes 0 to 6 in the order KIF_ProsireniAsync packed them. Samo (4) and Vrsta (5)
        ''' are both Short, so swapping them would still pass the casts. Begin takes OdDat and
        ''' sMessage ByRef, but here they are locals, so anything written back to them is lost when
        ''' this method returns; the output values arrive only through OnEndKIF_Prosireni.
        ''' </summary>
        Private Function OnBeginKIF_Prosireni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim Knjiga As String = CType(inValues(3),String)
            Dim Samo As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginKIF_Prosireni(Firma, OdDat, DoDat, Knjiga, Samo, Vrsta, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndKIF_Prosireni(ByVal result As System.IAsyncResult) As Object()
            ' End needs variables it can write through ByRef, so these start at the type defaults
            ' (a zero Date and Nothing). After the call they hold whatever the service sent back.
            Dim OdDat As Date = Me.GetDefaultValueForInitialization(Of Date)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKIF_Prosireni(OdDat, sMessage, result)
            ' e.Results receives this order: index 0 is the Date, 1 is the message String, and 2
            ' is the DataSet. Reordering the array changes what every reader of those indexes
            ' gets.
            Return New Object() {OdDat, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync runs this after OnEndKIF_Prosireni, with an InvokeAsyncCompletedEventArgs as
        ''' state. If the event's backing delegate is Nothing because no handler is attached,
        ''' nothing is raised and the results are dropped. Otherwise the results, the error, the
        ''' cancel flag and the user state are copied unchanged into the typed event args.
        ''' </summary>
        Private Sub OnKIF_ProsireniCompleted(ByVal state As Object)
            If (Not (Me.KIF_ProsireniCompletedEvent) Is Nothing) Then
                ' The cast is needed because InvokeAsync passes state as Object; under Option
                ' Strict it cannot be used as the event args type without one.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KIF_ProsireniCompleted(Me, New LineWin.CloudGK.KIF_ProsireniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell one such
        ''' call from another through e.UserState.
        ''' </summary>
        Public Overloads Sub KIF_ProsireniAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal Samo As Short, ByVal Vrsta As Short, ByVal sMessage As String)
            Me.KIF_ProsireniAsync(Firma, OdDat, DoDat, Knjiga, Samo, Vrsta, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are built on the first call and kept in instance fields, so later
        ''' calls on the same client reuse the same delegate objects instead of creating new ones.
        ''' </summary>
        Public Overloads Sub KIF_ProsireniAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal Samo As Short, ByVal Vrsta As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKIF_ProsireniDelegate Is Nothing) Then
                Me.onBeginKIF_ProsireniDelegate = AddressOf Me.OnBeginKIF_Prosireni
            End If
            If (Me.onEndKIF_ProsireniDelegate Is Nothing) Then
                Me.onEndKIF_ProsireniDelegate = AddressOf Me.OnEndKIF_Prosireni
            End If
            If (Me.onKIF_ProsireniCompletedDelegate Is Nothing) Then
                Me.onKIF_ProsireniCompletedDelegate = AddressOf Me.OnKIF_ProsireniCompleted
            End If
            ' Packing order is 0 Firma, 1 OdDat, 2 DoDat, 3 Knjiga, 4 Samo, 5 Vrsta, 6 sMessage.
            ' OnBeginKIF_Prosireni reads the array by these positions, so the two methods must
            ' change together.
            MyBase.InvokeAsync(Me.onBeginKIF_ProsireniDelegate, New Object() {Firma, OdDat, DoDat, Knjiga, Samo, Vrsta, sMessage}, Me.onEndKIF_ProsireniDelegate, Me.onKIF_ProsireniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives. It has no ByRef outputs, so everything the caller gets
        ''' back is in the returned DataSet. Service and communication failures come back as
        ''' exceptions from this call.
        ''' </summary>
        Public Function DPDVObrazac(ByVal firmaID As String, ByVal OdDat As Date, ByVal DoDat As Date) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.DPDVObrazac
            Return Me.Channel.DPDVObrazac(firmaID, OdDat, DoDat)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once. Pass the returned IAsyncResult to EndDPDVObrazac to
        ''' get the DataSet; the callback, if given, runs when the reply is ready.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDPDVObrazac(ByVal firmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginDPDVObrazac
            Return Me.Channel.BeginDPDVObrazac(firmaID, OdDat, DoDat, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the call started by the given IAsyncResult. Any exception from
        ''' the service call is thrown here rather than from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDPDVObrazac(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndDPDVObrazac
            Return Me.Channel.EndDPDVObrazac(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 2 match the array built in DPDVObrazacAsync. OdDat and DoDat are both Date,
        ''' so swapping them would go unnoticed by the casts.
        ''' </summary>
        Private Function OnBeginDPDVObrazac(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Return Me.BeginDPDVObrazac(firmaID, OdDat, DoDat, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No ByRef outputs here, so the array holds a single item and the DataSet sits at index 0
        ''' of e.Results. The PDVObrazac and KIF_Prosireni arrays put it at index 2 instead.
        ''' </summary>
        Private Function OnEndDPDVObrazac(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndDPDVObrazac(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other completion handlers: it raises DPDVObrazacCompleted only when
        ''' a handler is attached, and builds the typed args from the ClientBase completion state.
        ''' </summary>
        Private Sub OnDPDVObrazacCompleted(ByVal state As Object)
            If (Not (Me.DPDVObrazacCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent DPDVObrazacCompleted(Me, New LineWin.CloudGK.DPDVObrazacCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DPDVObrazacAsync(ByVal firmaID As String, ByVal OdDat As Date, ByVal DoDat As Date)
            Me.DPDVObrazacAsync(firmaID, OdDat, DoDat, Nothing)
        End Sub
        
        Public Overloads Sub DPDVObrazacAsync(ByVal firmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal userState As Object)
            If (Me.onBeginDPDVObrazacDelegate Is Nothing) Then
                Me.onBeginDPDVObrazacDelegate = AddressOf Me.OnBeginDPDVObrazac
            End If
            If (Me.onEndDPDVObrazacDelegate Is Nothing) Then
                Me.onEndDPDVObrazacDelegate = AddressOf Me.OnEndDPDVObrazac
            End If
            If (Me.onDPDVObrazacCompletedDelegate Is Nothing) Then
                Me.onDPDVObrazacCompletedDelegate = AddressOf Me.OnDPDVObrazacCompleted
            End If
            ' The array {firmaID, OdDat, DoDat} is the only route by which the arguments reach
            ' OnBeginDPDVObrazac, so its order is part of the contract between the two methods.
            MyBase.InvokeAsync(Me.onBeginDPDVObrazacDelegate, New Object() {firmaID, OdDat, DoDat}, Me.onEndDPDVObrazacDelegate, Me.onDPDVObrazacCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' OdDat is passed ByRef in both directions, along with sMessage. After the call returns,
        ''' the caller's OdDat may hold a different date from the one passed in, and sMessage holds
        ''' whatever text the service sent back.
        ''' </summary>
        Public Function PDVObrazac(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PDVObrazac
            Return Me.Channel.PDVObrazac(Firma, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin takes OdDat and sMessage ByRef to match the contract, but the updated values are
        ''' only available after EndPDVObrazac fills them in.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPDVObrazac(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPDVObrazac
            Return Me.Channel.BeginPDVObrazac(Firma, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the returned OdDat and sMessage into the caller's variables and returns the
        ''' DataSet. It must receive the IAsyncResult from BeginPDVObrazac, not one from a different
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPDVObrazac(ByRef OdDat As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPDVObrazac
            Return Me.Channel.EndPDVObrazac(OdDat, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Example: PDVObrazacAsync("A", d1, d2, "") gives {"A", d1, d2, ""}, so Firma comes from
        ''' 0, OdDat from 1, DoDat from 2 and sMessage from 3. Any changes Begin makes to the local
        ''' OdDat or sMessage are not kept.
        ''' </summary>
        Private Function OnBeginPDVObrazac(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPDVObrazac(Firma, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The locals start at their defaults and are filled by EndPDVObrazac through ByRef.
        ''' </summary>
        Private Function OnEndPDVObrazac(ByVal result As System.IAsyncResult) As Object()
            Dim OdDat As Date = Me.GetDefaultValueForInitialization(Of Date)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPDVObrazac(OdDat, sMessage, result)
            ' e.Results gets index 0 as the OdDat sent back, 1 as sMessage and 2 as the DataSet,
            ' the same layout as KIF_Prosireni.
            Return New Object() {OdDat, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PDVObrazacCompleted only when a handler is attached. Errors and cancellation
        ''' reach the handler through e.Error and e.Cancelled, not as exceptions thrown here.
        ''' </summary>
        Private Sub OnPDVObrazacCompleted(ByVal state As Object)
            If (Not (Me.PDVObrazacCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PDVObrazacCompleted(Me, New LineWin.CloudGK.PDVObrazacCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike PDVObrazac, OdDat and sMessage are ByVal here, so the caller's variables are
        ''' never updated. The values sent back must be read from the Completed event's results.
        ''' </summary>
        Public Overloads Sub PDVObrazacAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String)
            Me.PDVObrazacAsync(Firma, OdDat, DoDat, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are created on first use and then reused, the same as in the other Async
        ''' methods.
        ''' </summary>
        Public Overloads Sub PDVObrazacAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPDVObrazacDelegate Is Nothing) Then
                Me.onBeginPDVObrazacDelegate = AddressOf Me.OnBeginPDVObrazac
            End If
            If (Me.onEndPDVObrazacDelegate Is Nothing) Then
                Me.onEndPDVObrazacDelegate = AddressOf Me.OnEndPDVObrazac
            End If
            If (Me.onPDVObrazacCompletedDelegate Is Nothing) Then
                Me.onPDVObrazacCompletedDelegate = AddressOf Me.OnPDVObrazacCompleted
            End If
            ' The element order {Firma, OdDat, DoDat, sMessage} must match the indexes read in
            ' OnBeginPDVObrazac.
            MyBase.InvokeAsync(Me.onBeginPDVObrazacDelegate, New Object() {Firma, OdDat, DoDat, sMessage}, Me.onEndPDVObrazacDelegate, Me.onPDVObrazacCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks and returns the service's String reply. There are no ByRef arguments, so nothing
        ''' else comes back to the caller.
        ''' </summary>
        Public Function ZakljucnaKnjizenja(ByVal Firma As String, ByVal sVN As String, ByVal sNALOG As String, ByVal dtdatumNaloga As Date, ByVal bPoObrJed As Boolean, ByVal bGalrania As Boolean, ByVal dtDatumOd As Date) As String Implements LineWin.CloudGK.ICloudGK.ZakljucnaKnjizenja
            Return Me.Channel.ZakljucnaKnjizenja(Firma, sVN, sNALOG, dtdatumNaloga, bPoObrJed, bGalrania, dtDatumOd)
        End Function
        
        ''' <summary>
        ''' Starts the asynchronous call with the same seven arguments as the blocking version. The
        ''' String result comes from EndZakljucnaKnjizenja.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZakljucnaKnjizenja(ByVal Firma As String, ByVal sVN As String, ByVal sNALOG As String, ByVal dtdatumNaloga As Date, ByVal bPoObrJed As Boolean, ByVal bGalrania As Boolean, ByVal dtDatumOd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginZakljucnaKnjizenja
            Return Me.Channel.BeginZakljucnaKnjizenja(Firma, sVN, sNALOG, dtdatumNaloga, bPoObrJed, bGalrania, dtDatumOd, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String result, or throws the exception that the asynchronous call ended
        ''' with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZakljucnaKnjizenja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndZakljucnaKnjizenja
            Return Me.Channel.EndZakljucnaKnjizenja(result)
        End Function
        
        ''' <summary>
        ''' Reads the seven values packed by ZakljucnaKnjizenjaAsync at indexes 0 to 6.
        ''' </summary>
        Private Function OnBeginZakljucnaKnjizenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim sVN As String = CType(inValues(1),String)
            Dim sNALOG As String = CType(inValues(2),String)
            Dim dtdatumNaloga As Date = CType(inValues(3),Date)
            Dim bPoObrJed As Boolean = CType(inValues(4),Boolean)
            Dim bGalrania As Boolean = CType(inValues(5),Boolean)
            ' dtDatumOd is the second Date in the array, with dtdatumNaloga at index 3. bPoObrJed
            ' and bGalrania are both Boolean. A transposition of either pair would pass the casts
            ' unnoticed.
            Dim dtDatumOd As Date = CType(inValues(6),Date)
            Return Me.BeginZakljucnaKnjizenja(Firma, sVN, sNALOG, dtdatumNaloga, bPoObrJed, bGalrania, dtDatumOd, callback, asyncState)
        End Function
        
        Private Function OnEndZakljucnaKnjizenja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndZakljucnaKnjizenja(result)
            ' A single String at index 0 of e.Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ZakljucnaKnjizenjaCompleted only when a handler is attached, passing the
        ''' completion state on into the typed args.
        ''' </summary>
        Private Sub OnZakljucnaKnjizenjaCompleted(ByVal state As Object)
            If (Not (Me.ZakljucnaKnjizenjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ZakljucnaKnjizenjaCompleted(Me, New LineWin.CloudGK.ZakljucnaKnjizenjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ZakljucnaKnjizenjaAsync(ByVal Firma As String, ByVal sVN As String, ByVal sNALOG As String, ByVal dtdatumNaloga As Date, ByVal bPoObrJed As Boolean, ByVal bGalrania As Boolean, ByVal dtDatumOd As Date)
            Me.ZakljucnaKnjizenjaAsync(Firma, sVN, sNALOG, dtdatumNaloga, bPoObrJed, bGalrania, dtDatumOd, Nothing)
        End Sub
        
        Public Overloads Sub ZakljucnaKnjizenjaAsync(ByVal Firma As String, ByVal sVN As String, ByVal sNALOG As String, ByVal dtdatumNaloga As Date, ByVal bPoObrJed As Boolean, ByVal bGalrania As Boolean, ByVal dtDatumOd As Date, ByVal userState As Object)
            If (Me.onBeginZakljucnaKnjizenjaDelegate Is Nothing) Then
                Me.onBeginZakljucnaKnjizenjaDelegate = AddressOf Me.OnBeginZakljucnaKnjizenja
            End If
            If (Me.onEndZakljucnaKnjizenjaDelegate Is Nothing) Then
                Me.onEndZakljucnaKnjizenjaDelegate = AddressOf Me.OnEndZakljucnaKnjizenja
            End If
            If (Me.onZakljucnaKnjizenjaCompletedDelegate Is Nothing) Then
                Me.onZakljucnaKnjizenjaCompletedDelegate = AddressOf Me.OnZakljucnaKnjizenjaCompleted
            End If
            ' This packing order is the one OnBeginZakljucnaKnjizenja reads by index. Inserting or
            ' moving a parameter means editing both methods.
            MyBase.InvokeAsync(Me.onBeginZakljucnaKnjizenjaDelegate, New Object() {Firma, sVN, sNALOG, dtdatumNaloga, bPoObrJed, bGalrania, dtDatumOd}, Me.onEndZakljucnaKnjizenjaDelegate, Me.onZakljucnaKnjizenjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' iTip is a Short and sMessage is ByRef, so the caller gets the service's message text
        ''' back in its own variable as well as the DataSet.
        ''' </summary>
        Public Function PopulateGW_Stalna_Servisi(ByVal Firma As String, ByVal iTip As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGW_Stalna_Servisi
            Return Me.Channel.PopulateGW_Stalna_Servisi(Firma, iTip, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef to match the contract, but the text sent back is only available from
        ''' EndPopulateGW_Stalna_Servisi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGW_Stalna_Servisi(ByVal Firma As String, ByVal iTip As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGW_Stalna_Servisi
            Return Me.Channel.BeginPopulateGW_Stalna_Servisi(Firma, iTip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the returned message into sMessage and returns the DataSet for the given
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGW_Stalna_Servisi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGW_Stalna_Servisi
            Return Me.Channel.EndPopulateGW_Stalna_Servisi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma, 1 is iTip and 2 is sMessage, as packed in
        ''' PopulateGW_Stalna_ServisiAsync. Any write-back to the local sMessage is lost here.
        ''' </summary>
        Private Function OnBeginPopulateGW_Stalna_Servisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim iTip As Short = CType(inValues(1),Short)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPopulateGW_Stalna_Servisi(Firma, iTip, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPopulateGW_Stalna_Servisi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateGW_Stalna_Servisi(sMessage, result)
            ' Two items: index 0 is the message String and index 1 is the DataSet. The DataSet
            ' index therefore differs from both the one-output and the two-output layouts used
            ' earlier in this class.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGW_Stalna_ServisiCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPopulateGW_Stalna_ServisiCompleted(ByVal state As Object)
            If (Not (Me.PopulateGW_Stalna_ServisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGW_Stalna_ServisiCompleted(Me, New LineWin.CloudGK.PopulateGW_Stalna_ServisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState. sMessage is ByVal, so the caller's variable is not
        ''' updated.
        ''' </summary>
        Public Overloads Sub PopulateGW_Stalna_ServisiAsync(ByVal Firma As String, ByVal iTip As Short, ByVal sMessage As String)
            Me.PopulateGW_Stalna_ServisiAsync(Firma, iTip, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub PopulateGW_Stalna_ServisiAsync(ByVal Firma As String, ByVal iTip As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGW_Stalna_ServisiDelegate Is Nothing) Then
                Me.onBeginPopulateGW_Stalna_ServisiDelegate = AddressOf Me.OnBeginPopulateGW_Stalna_Servisi
            End If
            If (Me.onEndPopulateGW_Stalna_ServisiDelegate Is Nothing) Then
                Me.onEndPopulateGW_Stalna_ServisiDelegate = AddressOf Me.OnEndPopulateGW_Stalna_Servisi
            End If
            If (Me.onPopulateGW_Stalna_ServisiCompletedDelegate Is Nothing) Then
                Me.onPopulateGW_Stalna_ServisiCompletedDelegate = AddressOf Me.OnPopulateGW_Stalna_ServisiCompleted
            End If
            ' The order {Firma, iTip, sMessage} must stay in step with
            ' OnBeginPopulateGW_Stalna_Servisi.
            MyBase.InvokeAsync(Me.onBeginPopulateGW_Stalna_ServisiDelegate, New Object() {Firma, iTip, sMessage}, Me.onEndPopulateGW_Stalna_ServisiDelegate, Me.onPopulateGW_Stalna_ServisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks and returns a String. All five arguments are input only.
        ''' </summary>
        Public Function Amortizacija_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String) As String Implements LineWin.CloudGK.ICloudGK.Amortizacija_Stalna
            Return Me.Channel.Amortizacija_Stalna(Firma, xNizKandidata, OdDat, DoDat, Opis)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns an IAsyncResult for EndAmortizacija_Stalna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAmortizacija_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginAmortizacija_Stalna
            Return Me.Channel.BeginAmortizacija_Stalna(Firma, xNizKandidata, OdDat, DoDat, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String result of the call started by BeginAmortizacija_Stalna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAmortizacija_Stalna(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndAmortizacija_Stalna
            Return Me.Channel.EndAmortizacija_Stalna(result)
        End Function
        
        ''' <summary>
        ''' Three of the five values are Strings (indexes 0, 1 and 4) and two are Dates (2 and 3). A
        ''' swap within either group would pass the casts unnoticed.
        ''' </summary>
        Private Function OnBeginAmortizacija_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNizKandidata As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim Opis As String = CType(inValues(4),String)
            Return Me.BeginAmortizacija_Stalna(Firma, xNizKandidata, OdDat, DoDat, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the String result alone at index 0.
        ''' </summary>
        Private Function OnEndAmortizacija_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndAmortizacija_Stalna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Amortizacija_StalnaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnAmortizacija_StalnaCompleted(ByVal state As Object)
            If (Not (Me.Amortizacija_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Amortizacija_StalnaCompleted(Me, New LineWin.CloudGK.Amortizacija_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Amortizacija_StalnaAsync(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String)
            Me.Amortizacija_StalnaAsync(Firma, xNizKandidata, OdDat, DoDat, Opis, Nothing)
        End Sub
        
        Public Overloads Sub Amortizacija_StalnaAsync(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String, ByVal userState As Object)
            If (Me.onBeginAmortizacija_StalnaDelegate Is Nothing) Then
                Me.onBeginAmortizacija_StalnaDelegate = AddressOf Me.OnBeginAmortizacija_Stalna
            End If
            If (Me.onEndAmortizacija_StalnaDelegate Is Nothing) Then
                Me.onEndAmortizacija_StalnaDelegate = AddressOf Me.OnEndAmortizacija_Stalna
            End If
            If (Me.onAmortizacija_StalnaCompletedDelegate Is Nothing) Then
                Me.onAmortizacija_StalnaCompletedDelegate = AddressOf Me.OnAmortizacija_StalnaCompleted
            End If
            ' Example: Amortizacija_StalnaAsync("A", "x", d1, d2, "o") packs {"A", "x", d1, d2,
            ' "o"}, which OnBeginAmortizacija_Stalna reads back at 0 to 4.
            MyBase.InvokeAsync(Me.onBeginAmortizacija_StalnaDelegate, New Object() {Firma, xNizKandidata, OdDat, DoDat, Opis}, Me.onEndAmortizacija_StalnaDelegate, Me.onAmortizacija_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameter list and return type as Amortizacija_Stalna but a separate contract
        ''' operation. Calling one in place of the other compiles without complaint.
        ''' </summary>
        Public Function AmortizacijaDnevna_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String) As String Implements LineWin.CloudGK.ICloudGK.AmortizacijaDnevna_Stalna
            Return Me.Channel.AmortizacijaDnevna_Stalna(Firma, xNizKandidata, OdDat, DoDat, Opis)
        End Function
        
        ''' <summary>
        ''' Starts the asynchronous call; pair it only with EndAmortizacijaDnevna_Stalna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAmortizacijaDnevna_Stalna(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginAmortizacijaDnevna_Stalna
            Return Me.Channel.BeginAmortizacijaDnevna_Stalna(Firma, xNizKandidata, OdDat, DoDat, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String result, or throws the exception the call ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAmortizacijaDnevna_Stalna(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndAmortizacijaDnevna_Stalna
            Return Me.Channel.EndAmortizacijaDnevna_Stalna(result)
        End Function
        
        ''' <summary>
        ''' Same index layout as OnBeginAmortizacija_Stalna: Strings at 0, 1 and 4, Dates at 2 and
        ''' 3.
        ''' </summary>
        Private Function OnBeginAmortizacijaDnevna_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNizKandidata As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim Opis As String = CType(inValues(4),String)
            Return Me.BeginAmortizacijaDnevna_Stalna(Firma, xNizKandidata, OdDat, DoDat, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single String at index 0 of e.Results.
        ''' </summary>
        Private Function OnEndAmortizacijaDnevna_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndAmortizacijaDnevna_Stalna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AmortizacijaDnevna_StalnaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnAmortizacijaDnevna_StalnaCompleted(ByVal state As Object)
            If (Not (Me.AmortizacijaDnevna_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent AmortizacijaDnevna_StalnaCompleted(Me, New LineWin.CloudGK.AmortizacijaDnevna_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub AmortizacijaDnevna_StalnaAsync(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String)
            Me.AmortizacijaDnevna_StalnaAsync(Firma, xNizKandidata, OdDat, DoDat, Opis, Nothing)
        End Sub
        
        Public Overloads Sub AmortizacijaDnevna_StalnaAsync(ByVal Firma As String, ByVal xNizKandidata As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Opis As String, ByVal userState As Object)
            If (Me.onBeginAmortizacijaDnevna_StalnaDelegate Is Nothing) Then
                Me.onBeginAmortizacijaDnevna_StalnaDelegate = AddressOf Me.OnBeginAmortizacijaDnevna_Stalna
            End If
            If (Me.onEndAmortizacijaDnevna_StalnaDelegate Is Nothing) Then
                Me.onEndAmortizacijaDnevna_StalnaDelegate = AddressOf Me.OnEndAmortizacijaDnevna_Stalna
            End If
            If (Me.onAmortizacijaDnevna_StalnaCompletedDelegate Is Nothing) Then
                Me.onAmortizacijaDnevna_StalnaCompletedDelegate = AddressOf Me.OnAmortizacijaDnevna_StalnaCompleted
            End If
            ' The array order must match the indexes read in OnBeginAmortizacijaDnevna_Stalna.
            MyBase.InvokeAsync(Me.onBeginAmortizacijaDnevna_StalnaDelegate, New Object() {Firma, xNizKandidata, OdDat, DoDat, Opis}, Me.onEndAmortizacijaDnevna_StalnaDelegate, Me.onAmortizacijaDnevna_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a single date, DoDat, with no OdDat, and returns the service's String reply.
        ''' </summary>
        Public Function Rashod_Stalna(ByVal Firma As String, ByVal NizKandidata As String, ByVal DoDat As Date, ByVal Opis As String) As String Implements LineWin.CloudGK.ICloudGK.Rashod_Stalna
            Return Me.Channel.Rashod_Stalna(Firma, NizKandidata, DoDat, Opis)
        End Function
        
        ''' <summary>
        ''' Starts the call; the String result comes from EndRashod_Stalna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRashod_Stalna(ByVal Firma As String, ByVal NizKandidata As String, ByVal DoDat As Date, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginRashod_Stalna
            Return Me.Channel.BeginRashod_Stalna(Firma, NizKandidata, DoDat, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String result for the IAsyncResult from BeginRashod_Stalna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRashod_Stalna(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndRashod_Stalna
            Return Me.Channel.EndRashod_Stalna(result)
        End Function
        
        ''' <summary>
        ''' Four values: Firma at 0, NizKandidata at 1, DoDat at 2 and Opis at 3. Firma,
        ''' NizKandidata and Opis are all Strings, so the casts would not catch a mix-up among them.
        ''' </summary>
        Private Function OnBeginRashod_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim NizKandidata As String = CType(inValues(1),String)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim Opis As String = CType(inValues(3),String)
            Return Me.BeginRashod_Stalna(Firma, NizKandidata, DoDat, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String result as a one-element array, the shape InvokeAsync expects from an
        ''' end delegate.
        ''' </summary>
        Private Function OnEndRashod_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRashod_Stalna(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
