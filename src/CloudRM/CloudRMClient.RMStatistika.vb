' Wraps several CloudRM service operations as blocking calls, Begin/End pairs and, for most of
' them, event-based ...Async methods. The blocking and Begin/End members that implement ICloudRM
' forward straight to ClientBase.Channel. The RM_Statistika2 and RM_Statistika3 overloads first
' copy loose arguments into a request object, then split the response into its byte array and
' sMessage. Each ...Async method packs its arguments into an Object array and passes it to
' ClientBase.InvokeAsync together with three delegates cached on the instance. The private
' OnBegin, OnEnd and On...Completed helpers unpack that array by position, collect results into a
' new array and raise the matching Completed event.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Blocking call that sends all seventeen arguments over the channel in this order and
        ''' waits for the service's String reply. A fault or communication error raised by the
        ''' channel reaches the caller as an exception from this call.
        ''' </summary>
        Public Function FakturaZbirna_Knjizi(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal ObrJed As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KontoKupca As String, ByVal KIFKupca As String, ByVal NizGrupa As String, ByVal xNizTipovaPrimalaca As String, ByVal UpdateFakturePrelazni As Boolean) As String Implements LineWin.CloudRM.ICloudRM.FakturaZbirna_Knjizi
            Return MyBase.Channel.FakturaZbirna_Knjizi(FirmaID, NizSkladista, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, ObrJed, VN, Nalog, DatNalog, KontoKupca, KIFKupca, NizGrupa, xNizTipovaPrimalaca, UpdateFakturePrelazni)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking and returns the IAsyncResult that
        ''' EndFakturaZbirna_Knjizi needs to fetch the String. The callback runs when the reply
        ''' arrives, and asyncState travels back on the IAsyncResult. The attribute only lowers the
        ''' member's visibility in editor completion lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakturaZbirna_Knjizi(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal ObrJed As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KontoKupca As String, ByVal KIFKupca As String, ByVal NizGrupa As String, ByVal xNizTipovaPrimalaca As String, ByVal UpdateFakturePrelazni As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakturaZbirna_Knjizi
            Return MyBase.Channel.BeginFakturaZbirna_Knjizi(FirmaID, NizSkladista, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, ObrJed, VN, Nalog, DatNalog, KontoKupca, KIFKupca, NizGrupa, xNizTipovaPrimalaca, UpdateFakturePrelazni, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginFakturaZbirna_Knjizi when given that call's
        ''' IAsyncResult, and returns the reply or throws the error the call ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakturaZbirna_Knjizi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFakturaZbirna_Knjizi
            Return MyBase.Channel.EndFakturaZbirna_Knjizi(result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. It turns the Object array built in
        ''' FakturaZbirna_KnjiziAsync back into typed values by position. The positions must match
        ''' that array exactly: index 11 is DatNalog and index 16 is UpdateFakturePrelazni. Moving
        ''' an argument in one place and not the other shifts every later value into the wrong
        ''' parameter, or makes the CType conversion fail.
        ''' </summary>
        Private Function OnBeginFakturaZbirna_Knjizi(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizSkladista As String = CType(inValues(1),String)
            Dim Partner As String = CType(inValues(2),String)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim DPO As Date = CType(inValues(5),Date)
            Dim Dok As String = CType(inValues(6),String)
            Dim KontoKupcaPrelazni As String = CType(inValues(7),String)
            Dim ObrJed As String = CType(inValues(8),String)
            Dim VN As String = CType(inValues(9),String)
            Dim Nalog As String = CType(inValues(10),String)
            Dim DatNalog As Date = CType(inValues(11),Date)
            Dim KontoKupca As String = CType(inValues(12),String)
            Dim KIFKupca As String = CType(inValues(13),String)
            Dim NizGrupa As String = CType(inValues(14),String)
            Dim xNizTipovaPrimalaca As String = CType(inValues(15),String)
            Dim UpdateFakturePrelazni As Boolean = CType(inValues(16),Boolean)
            Return Me.BeginFakturaZbirna_Knjizi(FirmaID, NizSkladista, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, ObrJed, VN, Nalog, DatNalog, KontoKupca, KIFKupca, NizGrupa, xNizTipovaPrimalaca, UpdateFakturePrelazni, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate that wraps the single String result in a one-element array, which
        ''' InvokeAsync passes on as Results of the completion arguments.
        ''' </summary>
        Private Function OnEndFakturaZbirna_Knjizi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakturaZbirna_Knjizi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate; InvokeAsync hands it an InvokeAsyncCompletedEventArgs typed as
        ''' Object. FakturaZbirna_KnjiziCompletedEvent is the backing delegate VB keeps for the
        ''' event. When no handler is attached, the results, including any error, are dropped
        ''' without raising anything.
        ''' </summary>
        Private Sub OnFakturaZbirna_KnjiziCompleted(ByVal state As Object)
            If (Not (Me.FakturaZbirna_KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Copies the Results array, error, cancellation flag and user state into the
                ' operation's own event args, so handlers receive them through one typed event.
                RaiseEvent FakturaZbirna_KnjiziCompleted(Me, New FakturaZbirna_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; handlers then see Nothing as UserState.
        ''' </summary>
        Public Overloads Sub FakturaZbirna_KnjiziAsync(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal ObrJed As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KontoKupca As String, ByVal KIFKupca As String, ByVal NizGrupa As String, ByVal xNizTipovaPrimalaca As String, ByVal UpdateFakturePrelazni As Boolean)
            Me.FakturaZbirna_KnjiziAsync(FirmaID, NizSkladista, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, ObrJed, VN, Nalog, DatNalog, KontoKupca, KIFKupca, NizGrupa, xNizTipovaPrimalaca, UpdateFakturePrelazni, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once and reports through FakturaZbirna_KnjiziCompleted. userState comes back
        ''' unchanged as the event's UserState, which lets a handler tell apart several calls in
        ''' flight on the same client.
        ''' </summary>
        Public Overloads Sub FakturaZbirna_KnjiziAsync(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal ObrJed As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KontoKupca As String, ByVal KIFKupca As String, ByVal NizGrupa As String, ByVal xNizTipovaPrimalaca As String, ByVal UpdateFakturePrelazni As Boolean, ByVal userState As Object)
            ' The three delegates are created on the first call and kept in fields of this
            ' instance, so later calls reuse them.
            If (Me.onBeginFakturaZbirna_KnjiziDelegate Is Nothing) Then
                Me.onBeginFakturaZbirna_KnjiziDelegate = AddressOf Me.OnBeginFakturaZbirna_Knjizi
            End If
            If (Me.onEndFakturaZbirna_KnjiziDelegate Is Nothing) Then
                Me.onEndFakturaZbirna_KnjiziDelegate = AddressOf Me.OnEndFakturaZbirna_Knjizi
            End If
            If (Me.onFakturaZbirna_KnjiziCompletedDelegate Is Nothing) Then
                Me.onFakturaZbirna_KnjiziCompletedDelegate = AddressOf Me.OnFakturaZbirna_KnjiziCompleted
            End If
            ' Values are boxed in exactly the order OnBeginFakturaZbirna_Knjizi reads them, from
            ' FirmaID at index 0 to UpdateFakturePrelazni at index 16.
            MyBase.InvokeAsync(Me.onBeginFakturaZbirna_KnjiziDelegate, New Object() {FirmaID, NizSkladista, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, ObrJed, VN, Nalog, DatNalog, KontoKupca, KIFKupca, NizGrupa, xNizTipovaPrimalaca, UpdateFakturePrelazni}, Me.onEndFakturaZbirna_KnjiziDelegate, Me.onFakturaZbirna_KnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef. The caller's value goes out with the request, and the text the
        ''' service sends back replaces it, alongside the returned DataSet.
        ''' </summary>
        Public Function Report_Zadruge(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal isUlaz As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_Zadruge
            Return MyBase.Channel.Report_Zadruge(FirmaID, Jezik, ZagID, isUlaz, sMessage)
        End Function
        
        ''' <summary>
        ''' Although sMessage is ByRef here, the Begin half only sends it. The reply's text arrives
        ''' through EndReport_Zadruge.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_Zadruge(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal isUlaz As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_Zadruge
            Return MyBase.Channel.BeginReport_Zadruge(FirmaID, Jezik, ZagID, isUlaz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before result in this End method, the reverse of the EndRM_Statistika2
        ''' overload that unwraps a response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_Zadruge(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_Zadruge
            Return MyBase.Channel.EndReport_Zadruge(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the five values from Report_ZadrugeAsync's array by position. ZagID at index 2
        ''' is converted to Integer and isUlaz at index 3 to Boolean, so both arrays must change
        ''' together.
        ''' </summary>
        Private Function OnBeginReport_Zadruge(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim isUlaz As Boolean = CType(inValues(3),Boolean)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginReport_Zadruge(FirmaID, Jezik, ZagID, isUlaz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' GetDefaultValueForInitialization gives the type's default, Nothing for String, only to
        ''' fill the ByRef argument. EndReport_Zadruge then overwrites it with the service's text.
        ''' The result array holds sMessage at index 0 and the DataSet at index 1, and readers of
        ''' Results must use that order.
        ''' </summary>
        Private Function OnEndReport_Zadruge(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_Zadruge(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_ZadrugeCompleted only when a handler is attached; otherwise the outcome is
        ''' discarded.
        ''' </summary>
        Private Sub OnReport_ZadrugeCompleted(ByVal state As Object)
            If (Not (Me.Report_ZadrugeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_ZadrugeCompleted(Me, New Report_ZadrugeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it passes Nothing.
        ''' </summary>
        Public Overloads Sub Report_ZadrugeAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal isUlaz As Boolean, ByVal sMessage As String)
            Me.Report_ZadrugeAsync(FirmaID, Jezik, ZagID, isUlaz, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in this event-based form, so the caller's variable is never updated.
        ''' The service's text comes back only as element 0 of the completion Results.
        ''' </summary>
        Public Overloads Sub Report_ZadrugeAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal isUlaz As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_ZadrugeDelegate Is Nothing) Then
                Me.onBeginReport_ZadrugeDelegate = AddressOf Me.OnBeginReport_Zadruge
            End If
            If (Me.onEndReport_ZadrugeDelegate Is Nothing) Then
                Me.onEndReport_ZadrugeDelegate = AddressOf Me.OnEndReport_Zadruge
            End If
            If (Me.onReport_ZadrugeCompletedDelegate Is Nothing) Then
                Me.onReport_ZadrugeCompletedDelegate = AddressOf Me.OnReport_ZadrugeCompleted
            End If
            ' The array order here (FirmaID, Jezik, ZagID, isUlaz, sMessage) is the order
            ' OnBeginReport_Zadruge reads.
            MyBase.InvokeAsync(Me.onBeginReport_ZadrugeDelegate, New Object() {FirmaID, Jezik, ZagID, isUlaz, sMessage}, Me.onEndReport_ZadrugeDelegate, Me.onReport_ZadrugeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request/response form of RM_Statistika2 that ICloudRM requires. The request carries
        ''' every input, including sMessage. The response carries both the byte array result and the
        ''' returned sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_Statistika2(ByVal request As LineWin.CloudRM.RM_Statistika2Request) As LineWin.CloudRM.RM_Statistika2Response Implements LineWin.CloudRM.ICloudRM.RM_Statistika2
            Return MyBase.Channel.RM_Statistika2(request)
        End Function
        
        ''' <summary>
        ''' Copies each argument into a new RM_Statistika2Request and sends it through the interface
        ''' member above. It then writes the response's sMessage into the caller's ByRef variable
        ''' and returns the byte array. Knjizeno_0Ne_1Da_2Svi and VS_Minus1Sva are copied as given;
        ''' no range check is made on this side.
        ''' </summary>
        Public Function RM_Statistika2(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRM.RM_Statistika2Request = New LineWin.CloudRM.RM_Statistika2Request()
            inValue.FirmaID = FirmaID
            inValue.Jezik = Jezik
            inValue.Knjizeno_0Ne_1Da_2Svi = Knjizeno_0Ne_1Da_2Svi
            inValue.isPredracuni = isPredracuni
            inValue.VS_Minus1Sva = VS_Minus1Sva
            inValue.sMessage = sMessage
            ' Casting Me to ICloudRM routes the call through the Implements member, which forwards
            ' to the channel.
            Dim retVal As LineWin.CloudRM.RM_Statistika2Response = CType(Me,LineWin.CloudRM.ICloudRM).RM_Statistika2(inValue)
            ' The caller's sMessage is replaced by the response value whatever was passed in. If
            ' the response field is Nothing, the caller's variable becomes Nothing.
            sMessage = retVal.sMessage
            Return retVal.RM_Statistika2Result
        End Function
        
        ''' <summary>
        ''' Begin half that takes a request the caller has already built; the matching End returns
        ''' the whole response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Statistika2(ByVal request As LineWin.CloudRM.RM_Statistika2Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginRM_Statistika2
            Return MyBase.Channel.BeginRM_Statistika2(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload that builds the request from loose arguments. sMessage is ByVal and only
        ''' travels outward; the reply text comes from EndRM_Statistika2(result, sMessage).
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Statistika2(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RM_Statistika2Request = New LineWin.CloudRM.RM_Statistika2Request()
            inValue.FirmaID = FirmaID
            inValue.Jezik = Jezik
            inValue.Knjizeno_0Ne_1Da_2Svi = Knjizeno_0Ne_1Da_2Svi
            inValue.isPredracuni = isPredracuni
            inValue.VS_Minus1Sva = VS_Minus1Sva
            inValue.sMessage = sMessage
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginRM_Statistika2(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole response object; the overload below splits it into the byte array and
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Statistika2(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RM_Statistika2Response Implements LineWin.CloudRM.ICloudRM.EndRM_Statistika2
            Return MyBase.Channel.EndRM_Statistika2(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response by setting sMessage from it and returning RM_Statistika2Result. It
        ''' takes result first and sMessage second.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Statistika2(ByVal result As System.IAsyncResult, ByRef sMessage As String) As Byte()
            Dim retVal As LineWin.CloudRM.RM_Statistika2Response = CType(Me,LineWin.CloudRM.ICloudRM).EndRM_Statistika2(result)
            sMessage = retVal.sMessage
            Return retVal.RM_Statistika2Result
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 5 must match RM_Statistika2Async. Indexes 2 and 4 are both converted to
        ''' Short, so swapping those two slots would not fail any cast. Each value would quietly
        ''' reach the other parameter.
        ''' </summary>
        Private Function OnBeginRM_Statistika2(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Knjizeno_0Ne_1Da_2Svi As Short = CType(inValues(2),Short)
            Dim isPredracuni As Boolean = CType(inValues(3),Boolean)
            Dim VS_Minus1Sva As Short = CType(inValues(4),Short)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginRM_Statistika2(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The placeholder sMessage is overwritten by the End overload. Results are {sMessage, byte
        ''' array}, the same order Report_Zadruge uses.
        ''' </summary>
        Private Function OnEndRM_Statistika2(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndRM_Statistika2(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same guard as the other completion delegates: the event is raised only when
        ''' RM_Statistika2CompletedEvent holds a handler.
        ''' </summary>
        Private Sub OnRM_Statistika2Completed(ByVal state As Object)
            If (Not (Me.RM_Statistika2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent RM_Statistika2Completed(Me, New RM_Statistika2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RM_Statistika2Async(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal sMessage As String)
            Me.RM_Statistika2Async(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs six values in the order OnBeginRM_Statistika2 reads them; that helper then goes
        ''' through the request-building Begin overload.
        ''' </summary>
        Public Overloads Sub RM_Statistika2Async(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginRM_Statistika2Delegate Is Nothing) Then
                Me.onBeginRM_Statistika2Delegate = AddressOf Me.OnBeginRM_Statistika2
            End If
            If (Me.onEndRM_Statistika2Delegate Is Nothing) Then
                Me.onEndRM_Statistika2Delegate = AddressOf Me.OnEndRM_Statistika2
            End If
            If (Me.onRM_Statistika2CompletedDelegate Is Nothing) Then
                Me.onRM_Statistika2CompletedDelegate = AddressOf Me.OnRM_Statistika2Completed
            End If
            MyBase.InvokeAsync(Me.onBeginRM_Statistika2Delegate, New Object() {FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage}, Me.onEndRM_Statistika2Delegate, Me.onRM_Statistika2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request/response form of RM_Statistika3. It has the same shape as RM_Statistika2, with
        ''' IsPreracunskaMarza and SaProfit added to the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_Statistika3(ByVal request As LineWin.CloudRM.RM_Statistika3Request) As LineWin.CloudRM.RM_Statistika3Response Implements LineWin.CloudRM.ICloudRM.RM_Statistika3
            Return MyBase.Channel.RM_Statistika3(request)
        End Function
        
        ''' <summary>
        ''' Packs eight values into an RM_Statistika3Request and calls through the interface. It
        ''' then copies the response's sMessage back to the caller and returns RM_Statistika3Result.
        ''' </summary>
        Public Function RM_Statistika3(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal IsPreracunskaMarza As Boolean, ByVal SaProfit As Short, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRM.RM_Statistika3Request = New LineWin.CloudRM.RM_Statistika3Request()
            inValue.FirmaID = FirmaID
            inValue.Jezik = Jezik
            inValue.Knjizeno_0Ne_1Da_2Svi = Knjizeno_0Ne_1Da_2Svi
            inValue.isPredracuni = isPredracuni
            inValue.VS_Minus1Sva = VS_Minus1Sva
            inValue.IsPreracunskaMarza = IsPreracunskaMarza
            inValue.SaProfit = SaProfit
            inValue.sMessage = sMessage
            Dim retVal As LineWin.CloudRM.RM_Statistika3Response = CType(Me,LineWin.CloudRM.ICloudRM).RM_Statistika3(inValue)
            sMessage = retVal.sMessage
            Return retVal.RM_Statistika3Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Statistika3(ByVal request As LineWin.CloudRM.RM_Statistika3Request, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginRM_Statistika3
            Return MyBase.Channel.BeginRM_Statistika3(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from the eight loose inputs before starting the call; the caller's
        ''' sMessage is sent but not updated here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Statistika3(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal IsPreracunskaMarza As Boolean, ByVal SaProfit As Short, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RM_Statistika3Request = New LineWin.CloudRM.RM_Statistika3Request()
            inValue.FirmaID = FirmaID
            inValue.Jezik = Jezik
            inValue.Knjizeno_0Ne_1Da_2Svi = Knjizeno_0Ne_1Da_2Svi
            inValue.isPredracuni = isPredracuni
            inValue.VS_Minus1Sva = VS_Minus1Sva
            inValue.IsPreracunskaMarza = IsPreracunskaMarza
            inValue.SaProfit = SaProfit
            inValue.sMessage = sMessage
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginRM_Statistika3(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Statistika3(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RM_Statistika3Response Implements LineWin.CloudRM.ICloudRM.EndRM_Statistika3
            Return MyBase.Channel.EndRM_Statistika3(result)
        End Function
        
        ''' <summary>
        ''' Splits the response: sMessage receives the returned text and the byte array is the
        ''' return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Statistika3(ByVal result As System.IAsyncResult, ByRef sMessage As String) As Byte()
            Dim retVal As LineWin.CloudRM.RM_Statistika3Response = CType(Me,LineWin.CloudRM.ICloudRM).EndRM_Statistika3(result)
            sMessage = retVal.sMessage
            Return retVal.RM_Statistika3Result
        End Function
        
        ''' <summary>
        ''' Positions are 0 FirmaID, 1 Jezik, 2 Knjizeno_0Ne_1Da_2Svi, 3 isPredracuni, 4
        ''' VS_Minus1Sva, 5 IsPreracunskaMarza, 6 SaProfit and 7 sMessage. Slots 2, 4 and 6 are all
        ''' Short, and 3 and 5 are both Boolean. Reordering among same-typed slots converts cleanly
        ''' but sends the wrong values.
        ''' </summary>
        Private Function OnBeginRM_Statistika3(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Knjizeno_0Ne_1Da_2Svi As Short = CType(inValues(2),Short)
            Dim isPredracuni As Boolean = CType(inValues(3),Boolean)
            Dim VS_Minus1Sva As Short = CType(inValues(4),Short)
            Dim IsPreracunskaMarza As Boolean = CType(inValues(5),Boolean)
            Dim SaProfit As Short = CType(inValues(6),Short)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginRM_Statistika3(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, IsPreracunskaMarza, SaProfit, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results order is {sMessage, byte array}, matching the other operations that return a
        ''' message.
        ''' </summary>
        Private Function OnEndRM_Statistika3(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndRM_Statistika3(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnRM_Statistika3Completed(ByVal state As Object)
            If (Not (Me.RM_Statistika3CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent RM_Statistika3Completed(Me, New RM_Statistika3CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RM_Statistika3Async(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal IsPreracunskaMarza As Boolean, ByVal SaProfit As Short, ByVal sMessage As String)
            Me.RM_Statistika3Async(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, IsPreracunskaMarza, SaProfit, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The eight values go into the array in the order OnBeginRM_Statistika3 unpacks them;
        ''' delegates are cached on the first call.
        ''' </summary>
        Public Overloads Sub RM_Statistika3Async(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal IsPreracunskaMarza As Boolean, ByVal SaProfit As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginRM_Statistika3Delegate Is Nothing) Then
                Me.onBeginRM_Statistika3Delegate = AddressOf Me.OnBeginRM_Statistika3
            End If
            If (Me.onEndRM_Statistika3Delegate Is Nothing) Then
                Me.onEndRM_Statistika3Delegate = AddressOf Me.OnEndRM_Statistika3
            End If
            If (Me.onRM_Statistika3CompletedDelegate Is Nothing) Then
                Me.onRM_Statistika3CompletedDelegate = AddressOf Me.OnRM_Statistika3Completed
            End If
            MyBase.InvokeAsync(Me.onBeginRM_Statistika3Delegate, New Object() {FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, IsPreracunskaMarza, SaProfit, sMessage}, Me.onEndRM_Statistika3Delegate, Me.onRM_Statistika3CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only FirmaID and returns the service's String; it has no
        ''' sMessage.
        ''' </summary>
        Public Function RM_Statistika_Prepare2(ByVal FirmaID As String) As String Implements LineWin.CloudRM.ICloudRM.RM_Statistika_Prepare2
            Return MyBase.Channel.RM_Statistika_Prepare2(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Statistika_Prepare2(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginRM_Statistika_Prepare2
            Return MyBase.Channel.BeginRM_Statistika_Prepare2(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Statistika_Prepare2(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndRM_Statistika_Prepare2
            Return MyBase.Channel.EndRM_Statistika_Prepare2(result)
        End Function
        
        ''' <summary>
        ''' The array carries a single value, FirmaID, at index 0.
        ''' </summary>
        Private Function OnBeginRM_Statistika_Prepare2(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginRM_Statistika_Prepare2(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String reply as the only element of Results.
        ''' </summary>
        Private Function OnEndRM_Statistika_Prepare2(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRM_Statistika_Prepare2(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnRM_Statistika_Prepare2Completed(ByVal state As Object)
            If (Not (Me.RM_Statistika_Prepare2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent RM_Statistika_Prepare2Completed(Me, New RM_Statistika_Prepare2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RM_Statistika_Prepare2Async(ByVal FirmaID As String)
            Me.RM_Statistika_Prepare2Async(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching and InvokeAsync hand-off as the other Async methods, with a
        ''' one-element argument array.
        ''' </summary>
        Public Overloads Sub RM_Statistika_Prepare2Async(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginRM_Statistika_Prepare2Delegate Is Nothing) Then
                Me.onBeginRM_Statistika_Prepare2Delegate = AddressOf Me.OnBeginRM_Statistika_Prepare2
            End If
            If (Me.onEndRM_Statistika_Prepare2Delegate Is Nothing) Then
                Me.onEndRM_Statistika_Prepare2Delegate = AddressOf Me.OnEndRM_Statistika_Prepare2
            End If
            If (Me.onRM_Statistika_Prepare2CompletedDelegate Is Nothing) Then
                Me.onRM_Statistika_Prepare2CompletedDelegate = AddressOf Me.OnRM_Statistika_Prepare2Completed
            End If
            MyBase.InvokeAsync(Me.onBeginRM_Statistika_Prepare2Delegate, New Object() {FirmaID}, Me.onEndRM_Statistika_Prepare2Delegate, Me.onRM_Statistika_Prepare2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet DS_SIFRA with the other inputs and returns an Integer, while sMessage
        ''' is updated from the reply. DS_SIFRA is serialized for the call, so the service cannot
        ''' change the caller's DataSet through this parameter.
        ''' </summary>
        Public Function InventuraPeriodicna_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.InventuraPeriodicna_Nova
            Return MyBase.Channel.InventuraPeriodicna_Nova(Firma, Datum, Skladiste, Vrsta_1SveSifre_2NizSifriDT, DS_SIFRA, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half; the reply's sMessage and Integer come through EndInventuraPeriodicna_Nova.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventuraPeriodicna_Nova(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginInventuraPeriodicna_Nova
            Return MyBase.Channel.BeginInventuraPeriodicna_Nova(Firma, Datum, Skladiste, Vrsta_1SveSifre_2NizSifriDT, DS_SIFRA, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventuraPeriodicna_Nova(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndInventuraPeriodicna_Nova
            Return MyBase.Channel.EndInventuraPeriodicna_Nova(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks six values. Index 4 is cast to DataSet, a reference conversion: Nothing passes
        ''' through, but an object of another type throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginInventuraPeriodicna_Nova(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim Vrsta_1SveSifre_2NizSifriDT As Short = CType(inValues(3),Short)
            Dim DS_SIFRA As System.Data.DataSet = CType(inValues(4),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginInventuraPeriodicna_Nova(Firma, Datum, Skladiste, Vrsta_1SveSifre_2NizSifriDT, DS_SIFRA, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Integer result is boxed at index 1, after sMessage at index 0, in the same order as
        ''' the other operations that return a message.
        ''' </summary>
        Private Function OnEndInventuraPeriodicna_Nova(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndInventuraPeriodicna_Nova(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
    End Class
    
End Namespace
