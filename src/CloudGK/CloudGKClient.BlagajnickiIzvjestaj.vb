' Exposes a set of service operations in three forms each: a blocking call, a Begin/End pair, and
' an event-based Async call, all of which end on the WCF channel held by ClientBase. The blocking
' and Begin/End members pass their arguments unchanged to MyBase.Channel. Each Async overload
' boxes its arguments into an object array and hands ClientBase.InvokeAsync three lazily cached
' delegates: OnBegin unpacks the array by position and calls Begin, OnEnd calls End and boxes the
' outputs, and OnCompleted raises the matching public event. So for every operation, the order of
' the packed array, the unpacking in OnBegin and the output order in OnEnd must agree.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Completion step of the event-based save call. ClientBase.InvokeAsync calls this with the
        ''' InvokeAsyncCompletedEventArgs it built after the End step ran, and this method turns
        ''' them into the public completed event.
        ''' </summary>
        Private Sub OnKompenzacije_SnimiCompleted(ByVal state As Object)
            ' With no handler attached the completed result is simply dropped. The service call
            ' itself has still run, and any error it raised is lost with it.
            If (Not (Me.Kompenzacije_SnimiCompletedEvent) Is Nothing) Then
                ' The state object is always the args instance that ClientBase passes in, so this
                ' cast holds as long as this method is only registered through the Async overloads
                ' below.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Results is the object array returned by the matching OnEnd method. Error holds
                ' any exception thrown by the End call, and UserState is the token the caller gave
                ' to the Async overload, so handlers can tell overlapping calls apart.
                RaiseEvent Kompenzacije_SnimiCompleted(Me, New Kompenzacije_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completed events from several
        ''' calls started this way cannot be told apart by their UserState.
        ''' </summary>
        Public Overloads Sub Kompenzacije_SnimiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal Partner As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal IsNew As Boolean, ByVal Napomena As String)
            Me.Kompenzacije_SnimiAsync(Firma, ID, Partner, Niz1, Niz2, Iznos, Broj, Datum, IsNew, Napomena, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegate fields are created on the first call on this client instance and
        ''' reused afterwards, so repeated calls do not allocate new delegates.
        ''' </summary>
        Public Overloads Sub Kompenzacije_SnimiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal Partner As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal IsNew As Boolean, ByVal Napomena As String, ByVal userState As Object)
            If (Me.onBeginKompenzacije_SnimiDelegate Is Nothing) Then
                Me.onBeginKompenzacije_SnimiDelegate = AddressOf Me.OnBeginKompenzacije_Snimi
            End If
            If (Me.onEndKompenzacije_SnimiDelegate Is Nothing) Then
                Me.onEndKompenzacije_SnimiDelegate = AddressOf Me.OnEndKompenzacije_Snimi
            End If
            If (Me.onKompenzacije_SnimiCompletedDelegate Is Nothing) Then
                Me.onKompenzacije_SnimiCompletedDelegate = AddressOf Me.OnKompenzacije_SnimiCompleted
            End If
            ' The argument array is in parameter order: Firma at 0, ID at 1 and so on up to
            ' Napomena at 9. The OnBegin method for this operation reads the values back by these
            ' same indexes, so reordering either side breaks the call. InvokeAsync runs the
            ' completion callback through the synchronization context captured when the call is
            ' made, so on a UI thread the event is raised on that thread.
            MyBase.InvokeAsync(Me.onBeginKompenzacije_SnimiDelegate, New Object() {Firma, ID, Partner, Niz1, Niz2, Iznos, Broj, Datum, IsNew, Napomena}, Me.onEndKompenzacije_SnimiDelegate, Me.onKompenzacije_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. sMessage is passed ByRef straight to the channel, so whatever message the
        ''' service returns lands in the caller's variable alongside the returned DataSet. Channel
        ''' faults and communication exceptions reach the caller unchanged.
        ''' </summary>
        Public Function Kompanzacije_Print(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Kompanzacije_Print
            Return MyBase.Channel.Kompanzacije_Print(Firma, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' The Advanced browsable state hides this member from IntelliSense under default settings.
        ''' It stays public because it implements the interface member and is called by
        ''' OnBeginKompanzacije_Print.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompanzacije_Print(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompanzacije_Print
            Return MyBase.Channel.BeginKompanzacije_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The service's output message is written into sMessage when End completes, so callers
        ''' using the Begin/End pair must read it from here rather than from the value passed to
        ''' Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompanzacije_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKompanzacije_Print
            Return MyBase.Channel.EndKompanzacije_Print(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in Kompanzacije_PrintAsync. For example,
        ''' Kompanzacije_PrintAsync("A", 7, "") builds {"A", 7, ""}, so ID is read from index 1 as
        ''' 7.
        ''' </summary>
        Private Function OnBeginKompanzacije_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            ' The incoming sMessage is only an input copy. The service's reply comes back through
            ' the End call.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginKompanzacije_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces the Results array that Kompanzacije_PrintCompletedEventArgs is constructed
        ''' from.
        ''' </summary>
        Private Function OnEndKompanzacije_Print(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef variable a starting value before End overwrites it with the
            ' service's message.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKompanzacije_Print(sMessage, result)
            ' The output message comes first and the DataSet second, so Results(0) is the message
            ' and Results(1) is the DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the save completion: when a handler exists, it is raised with the boxed
        ''' {sMessage, DataSet} array, and it does nothing when no handler is attached.
        ''' </summary>
        Private Sub OnKompanzacije_PrintCompleted(ByVal state As Object)
            If (Not (Me.Kompanzacije_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kompanzacije_PrintCompleted(Me, New Kompanzacije_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the event handler cannot identify which call finished by
        ''' its token.
        ''' </summary>
        Public Overloads Sub Kompanzacije_PrintAsync(ByVal Firma As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Kompanzacije_PrintAsync(Firma, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here because the event-based form cannot write back into the caller's
        ''' variable. The returned message reaches the caller only through the completed event's
        ''' Results.
        ''' </summary>
        Public Overloads Sub Kompanzacije_PrintAsync(ByVal Firma As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKompanzacije_PrintDelegate Is Nothing) Then
                Me.onBeginKompanzacije_PrintDelegate = AddressOf Me.OnBeginKompanzacije_Print
            End If
            If (Me.onEndKompanzacije_PrintDelegate Is Nothing) Then
                Me.onEndKompanzacije_PrintDelegate = AddressOf Me.OnEndKompanzacije_Print
            End If
            If (Me.onKompanzacije_PrintCompletedDelegate Is Nothing) Then
                Me.onKompanzacije_PrintCompletedDelegate = AddressOf Me.OnKompanzacije_PrintCompleted
            End If
            ' The array order {Firma, ID, sMessage} must match the indexes read in
            ' OnBeginKompanzacije_Print.
            MyBase.InvokeAsync(Me.onBeginKompanzacije_PrintDelegate, New Object() {Firma, ID, sMessage}, Me.onEndKompanzacije_PrintDelegate, Me.onKompanzacije_PrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's string result directly. Unlike the print
        ''' operation it has no ByRef output, so its End method takes only the IAsyncResult.
        ''' </summary>
        Public Function Komponezacije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String) As String Implements LineWin.CloudGK.ICloudGK.Komponezacije_Knjizi
            Return MyBase.Channel.Komponezacije_Knjizi(Firma, ID, VN, Nalog, DatNalog, Opis)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. Called by OnBeginKomponezacije_Knjizi and also
        ''' usable directly with a callback.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKomponezacije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKomponezacije_Knjizi
            Return MyBase.Channel.BeginKomponezacije_Knjizi(Firma, ID, VN, Nalog, DatNalog, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from the matching Begin call on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKomponezacije_Knjizi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndKomponezacije_Knjizi
            Return MyBase.Channel.EndKomponezacije_Knjizi(result)
        End Function
        
        ''' <summary>
        ''' Reads the six values in the order Komponezacije_KnjiziAsync packs them: Firma 0, ID 1,
        ''' VN 2, Nalog 3, DatNalog 4, Opis 5. DatNalog is typed String here, so no date conversion
        ''' happens on the client.
        ''' </summary>
        Private Function OnBeginKomponezacije_Knjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim VN As String = CType(inValues(2),String)
            Dim Nalog As String = CType(inValues(3),String)
            Dim DatNalog As String = CType(inValues(4),String)
            Dim Opis As String = CType(inValues(5),String)
            Return Me.BeginKomponezacije_Knjizi(Firma, ID, VN, Nalog, DatNalog, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single output, so Results(0) in the completed event is the returned string.
        ''' </summary>
        Private Function OnEndKomponezacije_Knjizi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKomponezacije_Knjizi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Komponezacije_KnjiziCompleted only when a handler is attached; otherwise the
        ''' result is discarded.
        ''' </summary>
        Private Sub OnKomponezacije_KnjiziCompleted(ByVal state As Object)
            If (Not (Me.Komponezacije_KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Komponezacije_KnjiziCompleted(Me, New Komponezacije_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Komponezacije_KnjiziAsync(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String)
            Me.Komponezacije_KnjiziAsync(Firma, ID, VN, Nalog, DatNalog, Opis, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then starts the call. Every later call on the
        ''' same instance reuses the same delegates.
        ''' </summary>
        Public Overloads Sub Komponezacije_KnjiziAsync(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String, ByVal userState As Object)
            If (Me.onBeginKomponezacije_KnjiziDelegate Is Nothing) Then
                Me.onBeginKomponezacije_KnjiziDelegate = AddressOf Me.OnBeginKomponezacije_Knjizi
            End If
            If (Me.onEndKomponezacije_KnjiziDelegate Is Nothing) Then
                Me.onEndKomponezacije_KnjiziDelegate = AddressOf Me.OnEndKomponezacije_Knjizi
            End If
            If (Me.onKomponezacije_KnjiziCompletedDelegate Is Nothing) Then
                Me.onKomponezacije_KnjiziCompletedDelegate = AddressOf Me.OnKomponezacije_KnjiziCompleted
            End If
            ' The six-element array must keep the same order as the unpacking in
            ' OnBeginKomponezacije_Knjizi.
            MyBase.InvokeAsync(Me.onBeginKomponezacije_KnjiziDelegate, New Object() {Firma, ID, VN, Nalog, DatNalog, Opis}, Me.onEndKomponezacije_KnjiziDelegate, Me.onKomponezacije_KnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking report call. DATNALOG travels as a Date and Protu as a Boolean; the similar
        ''' Report_NalogBlagajniIzvjestaj below takes Protu as an Integer instead.
        ''' </summary>
        Public Function Report_BlagajnickiIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Boolean) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Report_BlagajnickiIzvjestaj
            Return MyBase.Channel.Report_BlagajnickiIzvjestaj(Firma, VN, NALOG, DATNALOG, Protu)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. It is the entry point used by
        ''' OnBeginReport_BlagajnickiIzvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_BlagajnickiIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginReport_BlagajnickiIzvjestaj
            Return MyBase.Channel.BeginReport_BlagajnickiIzvjestaj(Firma, VN, NALOG, DATNALOG, Protu, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet produced by the service for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_BlagajnickiIzvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndReport_BlagajnickiIzvjestaj
            Return MyBase.Channel.EndReport_BlagajnickiIzvjestaj(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the five values in the order Report_BlagajnickiIzvjestajAsync packs them.
        ''' </summary>
        Private Function OnBeginReport_BlagajnickiIzvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            ' The boxed value at index 3 is the Date passed to the Async overload, so this
            ' conversion unboxes it as is.
            Dim DATNALOG As Date = CType(inValues(3),Date)
            Dim Protu As Boolean = CType(inValues(4),Boolean)
            Return Me.BeginReport_BlagajnickiIzvjestaj(Firma, VN, NALOG, DATNALOG, Protu, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One output, so Results(0) is the DataSet.
        ''' </summary>
        Private Function OnEndReport_BlagajnickiIzvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndReport_BlagajnickiIzvjestaj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_BlagajnickiIzvjestajCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_BlagajnickiIzvjestajCompleted(ByVal state As Object)
            If (Not (Me.Report_BlagajnickiIzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_BlagajnickiIzvjestajCompleted(Me, New Report_BlagajnickiIzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Report_BlagajnickiIzvjestajAsync(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Boolean)
            Me.Report_BlagajnickiIzvjestajAsync(Firma, VN, NALOG, DATNALOG, Protu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates once per client instance before starting the call.
        ''' </summary>
        Public Overloads Sub Report_BlagajnickiIzvjestajAsync(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Boolean, ByVal userState As Object)
            If (Me.onBeginReport_BlagajnickiIzvjestajDelegate Is Nothing) Then
                Me.onBeginReport_BlagajnickiIzvjestajDelegate = AddressOf Me.OnBeginReport_BlagajnickiIzvjestaj
            End If
            If (Me.onEndReport_BlagajnickiIzvjestajDelegate Is Nothing) Then
                Me.onEndReport_BlagajnickiIzvjestajDelegate = AddressOf Me.OnEndReport_BlagajnickiIzvjestaj
            End If
            If (Me.onReport_BlagajnickiIzvjestajCompletedDelegate Is Nothing) Then
                Me.onReport_BlagajnickiIzvjestajCompletedDelegate = AddressOf Me.OnReport_BlagajnickiIzvjestajCompleted
            End If
            ' Packs {Firma, VN, NALOG, DATNALOG, Protu}; index 3 must stay the Date and index 4
            ' the Boolean for OnBegin's conversions to match.
            MyBase.InvokeAsync(Me.onBeginReport_BlagajnickiIzvjestajDelegate, New Object() {Firma, VN, NALOG, DATNALOG, Protu}, Me.onEndReport_BlagajnickiIzvjestajDelegate, Me.onReport_BlagajnickiIzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking period report. The range is given by OdDat and DoDat; it is passed to the
        ''' service as is, with no check here that OdDat comes before DoDat.
        ''' </summary>
        Public Function Report_BlagajnickiIzvjestajPeriod(ByVal Firma As String, ByVal Konto As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Protu As Boolean, ByVal ObrJedID As String, ByVal Valuta As String, ByVal DomVal As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Report_BlagajnickiIzvjestajPeriod
            Return MyBase.Channel.Report_BlagajnickiIzvjestajPeriod(Firma, Konto, OdDat, DoDat, Protu, ObrJedID, Valuta, DomVal)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. Called by OnBeginReport_BlagajnickiIzvjestajPeriod.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_BlagajnickiIzvjestajPeriod(ByVal Firma As String, ByVal Konto As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Protu As Boolean, ByVal ObrJedID As String, ByVal Valuta As String, ByVal DomVal As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginReport_BlagajnickiIzvjestajPeriod
            Return MyBase.Channel.BeginReport_BlagajnickiIzvjestajPeriod(Firma, Konto, OdDat, DoDat, Protu, ObrJedID, Valuta, DomVal, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_BlagajnickiIzvjestajPeriod(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndReport_BlagajnickiIzvjestajPeriod
            Return MyBase.Channel.EndReport_BlagajnickiIzvjestajPeriod(result)
        End Function
        
        ''' <summary>
        ''' Eight values, read back in packing order: Firma 0, Konto 1, OdDat 2, DoDat 3, Protu 4,
        ''' ObrJedID 5, Valuta 6, DomVal 7.
        ''' </summary>
        Private Function OnBeginReport_BlagajnickiIzvjestajPeriod(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Konto As String = CType(inValues(1),String)
            ' The two dates sit next to each other at 2 and 3, so swapping them in the packing
            ' array would silently reverse the range rather than fail.
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim Protu As Boolean = CType(inValues(4),Boolean)
            Dim ObrJedID As String = CType(inValues(5),String)
            Dim Valuta As String = CType(inValues(6),String)
            Dim DomVal As String = CType(inValues(7),String)
            Return Me.BeginReport_BlagajnickiIzvjestajPeriod(Firma, Konto, OdDat, DoDat, Protu, ObrJedID, Valuta, DomVal, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One output, so Results(0) is the DataSet.
        ''' </summary>
        Private Function OnEndReport_BlagajnickiIzvjestajPeriod(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndReport_BlagajnickiIzvjestajPeriod(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_BlagajnickiIzvjestajPeriodCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_BlagajnickiIzvjestajPeriodCompleted(ByVal state As Object)
            If (Not (Me.Report_BlagajnickiIzvjestajPeriodCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_BlagajnickiIzvjestajPeriodCompleted(Me, New Report_BlagajnickiIzvjestajPeriodCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Report_BlagajnickiIzvjestajPeriodAsync(ByVal Firma As String, ByVal Konto As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Protu As Boolean, ByVal ObrJedID As String, ByVal Valuta As String, ByVal DomVal As String)
            Me.Report_BlagajnickiIzvjestajPeriodAsync(Firma, Konto, OdDat, DoDat, Protu, ObrJedID, Valuta, DomVal, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub Report_BlagajnickiIzvjestajPeriodAsync(ByVal Firma As String, ByVal Konto As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Protu As Boolean, ByVal ObrJedID As String, ByVal Valuta As String, ByVal DomVal As String, ByVal userState As Object)
            If (Me.onBeginReport_BlagajnickiIzvjestajPeriodDelegate Is Nothing) Then
                Me.onBeginReport_BlagajnickiIzvjestajPeriodDelegate = AddressOf Me.OnBeginReport_BlagajnickiIzvjestajPeriod
            End If
            If (Me.onEndReport_BlagajnickiIzvjestajPeriodDelegate Is Nothing) Then
                Me.onEndReport_BlagajnickiIzvjestajPeriodDelegate = AddressOf Me.OnEndReport_BlagajnickiIzvjestajPeriod
            End If
            If (Me.onReport_BlagajnickiIzvjestajPeriodCompletedDelegate Is Nothing) Then
                Me.onReport_BlagajnickiIzvjestajPeriodCompletedDelegate = AddressOf Me.OnReport_BlagajnickiIzvjestajPeriodCompleted
            End If
            ' The array order here is the contract with OnBeginReport_BlagajnickiIzvjestajPeriod.
            ' Valuta and DomVal are both strings, so swapping them would not raise a conversion
            ' error.
            MyBase.InvokeAsync(Me.onBeginReport_BlagajnickiIzvjestajPeriodDelegate, New Object() {Firma, Konto, OdDat, DoDat, Protu, ObrJedID, Valuta, DomVal}, Me.onEndReport_BlagajnickiIzvjestajPeriodDelegate, Me.onReport_BlagajnickiIzvjestajPeriodCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking report call. Protu is an Integer here, unlike the Boolean in
        ''' Report_BlagajnickiIzvjestaj.
        ''' </summary>
        Public Function Report_NalogBlagajniIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Report_NalogBlagajniIzvjestaj
            Return MyBase.Channel.Report_NalogBlagajniIzvjestaj(Firma, VN, NALOG, DATNALOG, Protu)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. Called by OnBeginReport_NalogBlagajniIzvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_NalogBlagajniIzvjestaj(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginReport_NalogBlagajniIzvjestaj
            Return MyBase.Channel.BeginReport_NalogBlagajniIzvjestaj(Firma, VN, NALOG, DATNALOG, Protu, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_NalogBlagajniIzvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndReport_NalogBlagajniIzvjestaj
            Return MyBase.Channel.EndReport_NalogBlagajniIzvjestaj(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the five values in the order Report_NalogBlagajniIzvjestajAsync packs them.
        ''' </summary>
        Private Function OnBeginReport_NalogBlagajniIzvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            Dim DATNALOG As Date = CType(inValues(3),Date)
            ' Index 4 holds the boxed Integer from the Async overload, so the conversion is a
            ' plain unboxing.
            Dim Protu As Integer = CType(inValues(4),Integer)
            Return Me.BeginReport_NalogBlagajniIzvjestaj(Firma, VN, NALOG, DATNALOG, Protu, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One output, so Results(0) is the DataSet.
        ''' </summary>
        Private Function OnEndReport_NalogBlagajniIzvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndReport_NalogBlagajniIzvjestaj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_NalogBlagajniIzvjestajCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_NalogBlagajniIzvjestajCompleted(ByVal state As Object)
            If (Not (Me.Report_NalogBlagajniIzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_NalogBlagajniIzvjestajCompleted(Me, New Report_NalogBlagajniIzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Report_NalogBlagajniIzvjestajAsync(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Integer)
            Me.Report_NalogBlagajniIzvjestajAsync(Firma, VN, NALOG, DATNALOG, Protu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates once per client instance before starting the call.
        ''' </summary>
        Public Overloads Sub Report_NalogBlagajniIzvjestajAsync(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Protu As Integer, ByVal userState As Object)
            If (Me.onBeginReport_NalogBlagajniIzvjestajDelegate Is Nothing) Then
                Me.onBeginReport_NalogBlagajniIzvjestajDelegate = AddressOf Me.OnBeginReport_NalogBlagajniIzvjestaj
            End If
            If (Me.onEndReport_NalogBlagajniIzvjestajDelegate Is Nothing) Then
                Me.onEndReport_NalogBlagajniIzvjestajDelegate = AddressOf Me.OnEndReport_NalogBlagajniIzvjestaj
            End If
            If (Me.onReport_NalogBlagajniIzvjestajCompletedDelegate Is Nothing) Then
                Me.onReport_NalogBlagajniIzvjestajCompletedDelegate = AddressOf Me.OnReport_NalogBlagajniIzvjestajCompleted
            End If
            ' Packs {Firma, VN, NALOG, DATNALOG, Protu} with Protu as an Integer at index 4.
            MyBase.InvokeAsync(Me.onBeginReport_NalogBlagajniIzvjestajDelegate, New Object() {Firma, VN, NALOG, DATNALOG, Protu}, Me.onEndReport_NalogBlagajniIzvjestajDelegate, Me.onReport_NalogBlagajniIzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes both a year and month and a date range, and returns a DataSet
        ''' plus a ByRef sMessage written by the service.
        ''' </summary>
        Public Function Obrt_EPO(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isBezGenerickog As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Obrt_EPO
            Return MyBase.Channel.Obrt_EPO(Firma, Godina, Mjesec, OdDat, DoDat, isBezGenerickog, sMessage)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. sMessage is the input value; the reply comes back
        ''' through EndObrt_EPO.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrt_EPO(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isBezGenerickog As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginObrt_EPO
            Return MyBase.Channel.BeginObrt_EPO(Firma, Godina, Mjesec, OdDat, DoDat, isBezGenerickog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the service's message into sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrt_EPO(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndObrt_EPO
            Return MyBase.Channel.EndObrt_EPO(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Seven values, in the order Obrt_EPOAsync packs them: Firma 0, Godina 1, Mjesec 2, OdDat
        ''' 3, DoDat 4, isBezGenerickog 5, sMessage 6. Godina and Mjesec are both Integers, so
        ''' swapping their positions would not fail at run time.
        ''' </summary>
        Private Function OnBeginObrt_EPO(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim isBezGenerickog As Boolean = CType(inValues(5),Boolean)
            ' This is only the outgoing copy of the message; the returned message is collected in
            ' OnEndObrt_EPO.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginObrt_EPO(Firma, Godina, Mjesec, OdDat, DoDat, isBezGenerickog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the Results array for Obrt_EPOCompletedEventArgs.
        ''' </summary>
        Private Function OnEndObrt_EPO(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef variable a starting value before End replaces it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndObrt_EPO(sMessage, result)
            ' Same layout as the print operation: Results(0) is the message and Results(1) the
            ' DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Obrt_EPOCompleted only when a handler is attached; otherwise both the message and
        ''' the DataSet are discarded.
        ''' </summary>
        Private Sub OnObrt_EPOCompleted(ByVal state As Object)
            If (Not (Me.Obrt_EPOCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Obrt_EPOCompleted(Me, New Obrt_EPOCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Obrt_EPOAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isBezGenerickog As Boolean, ByVal sMessage As String)
            Me.Obrt_EPOAsync(Firma, Godina, Mjesec, OdDat, DoDat, isBezGenerickog, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here; the service's reply is available only from the completed event's
        ''' Results(0).
        ''' </summary>
        Public Overloads Sub Obrt_EPOAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isBezGenerickog As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginObrt_EPODelegate Is Nothing) Then
                Me.onBeginObrt_EPODelegate = AddressOf Me.OnBeginObrt_EPO
            End If
            If (Me.onEndObrt_EPODelegate Is Nothing) Then
                Me.onEndObrt_EPODelegate = AddressOf Me.OnEndObrt_EPO
            End If
            If (Me.onObrt_EPOCompletedDelegate Is Nothing) Then
                Me.onObrt_EPOCompletedDelegate = AddressOf Me.OnObrt_EPOCompleted
            End If
            ' The seven-element array must keep the order read by OnBeginObrt_EPO.
            MyBase.InvokeAsync(Me.onBeginObrt_EPODelegate, New Object() {Firma, Godina, Mjesec, OdDat, DoDat, isBezGenerickog, sMessage}, Me.onEndObrt_EPODelegate, Me.onObrt_EPOCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same shape as Obrt_EPO, except that the Boolean Kontrola comes
        ''' before the date range. The service's message is written back through the ByRef sMessage.
        ''' </summary>
        Public Function Obrt_KPR(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Obrt_KPR
            Return MyBase.Channel.Obrt_KPR(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. The service's reply is returned through
        ''' EndObrt_KPR, not through this sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrt_KPR(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginObrt_KPR
            Return MyBase.Channel.BeginObrt_KPR(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the service's message into sMessage and returns the DataSet for the matching
        ''' Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrt_KPR(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndObrt_KPR
            Return MyBase.Channel.EndObrt_KPR(sMessage, result)
        End Function
        
    End Class
End Namespace
