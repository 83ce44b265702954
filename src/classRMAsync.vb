''' <summary>
''' Fetches a header or item DataTable for one of several document screens and hands it back to that
''' screen through a callback. The constructor binds the callback once, choosing a screen method
''' from the lowercased screen name and the action string. Each of the three Populate methods then
''' picks a query from a numeric code, runs it, and passes the table through Control.Invoke with an
''' empty message. The Invoke runs the callback on the thread that owns the form. A callback exists
''' only if the screen name and action matched a case in the constructor.
''' </summary>
Public Class classRMAsync : Implements IDisposable

    ''' <summary>
    ''' The screen name is matched without regard to case, but Akcija is compared exactly, so "zag"
    ''' is not the same as "Zag". For example, ("KalkulacijeForm", "Sta") sets the form but leaves
    ''' _callClient Nothing, because that screen only binds a callback for "Zag".
    ''' </summary>
    Sub New(ClientApp As DevExpress.XtraEditors.XtraForm, ImeForme As String, Akcija As String)

        ' This is assigned before the Select, so a screen name that matches no case still keeps
        ' the form while getting no callback.
        _clientApp = ClientApp

        Select Case ImeForme.ToLower

            Case "faktureform"
                ' CType throws InvalidCastException if the passed form is not really this type, so
                ' the name string must agree with the form's actual class.
                _clientApp = CType(ClientApp, FaktureForm)
                If Akcija = "Zag" Then
                    ' AddressOf builds a ReturnDTDelegat, so every bound screen method must take a
                    ' DataTable and a String.
                    _callClient = AddressOf CType(ClientApp, FaktureForm).PopulateGridZagPrekoKlaseCallBack
                ElseIf Akcija = "Sta" Then
                    _callClient = AddressOf CType(ClientApp, FaktureForm).PopulateGridStaPrekoKlaseCallBack
                End If

            ' The serial-number screens always bind their item callback and ignore Akcija.
            Case "evidencijaserbrform"
                _clientApp = CType(ClientApp, EvidencijaSerBrForm)
                _callClient = AddressOf CType(ClientApp, EvidencijaSerBrForm).PopulateGridStaPrekoKlaseCallBack

            Case "evidencijaserbrprenosnice"
                _clientApp = CType(ClientApp, EvidencijaSerBrPrenosnice)
                _callClient = AddressOf CType(ClientApp, EvidencijaSerBrPrenosnice).PopulateGridStaPrekoKlaseCallBack

            Case "kalkulacijeform"
                _clientApp = CType(ClientApp, KalkulacijeForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, KalkulacijeForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "ostaliform"
                _clientApp = CType(ClientApp, OstaliForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, OstaliForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "normativiform"
                _clientApp = CType(ClientApp, NormativiForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, NormativiForm).PopulateGridZagPrekoKlaseCallBack
                End If


            Case "radninalogform"
                _clientApp = CType(ClientApp, RadniNalogForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, RadniNalogForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "prijenosniceform"
                _clientApp = CType(ClientApp, PrijenosniceForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, PrijenosniceForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "nivelacijaform"
                _clientApp = CType(ClientApp, NivelacijaForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, NivelacijaForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "inventuraform"
                _clientApp = CType(ClientApp, InventuraForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, InventuraForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "ulaznefaktureform"
                _clientApp = CType(ClientApp, UlazneFaktureForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, UlazneFaktureForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "rmnarudzbekupacaform"
                _clientApp = CType(ClientApp, RMNarudzbeKupacaForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, RMNarudzbeKupacaForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "narudzbedobavform"
                _clientApp = CType(ClientApp, NarudzbeDobavForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, NarudzbeDobavForm).PopulateGridZagPrekoKlaseCallBack
                End If

            Case "radninalogservisaform"
                _clientApp = CType(ClientApp, RadniNalogServisaForm)
                If Akcija = "Zag" Then
                    _callClient = AddressOf CType(ClientApp, RadniNalogServisaForm).PopulateGridZagPrekoKlaseCallBack
                End If
            ' Auxiliary documents and reversals always bind the header callback, whatever Akcija
            ' holds.
            Case "pomocnidokumentiform"
                _clientApp = CType(ClientApp, PomocniDokumentiForm)
                _callClient = AddressOf CType(ClientApp, PomocniDokumentiForm).PopulateGridZagPrekoKlaseCallBack

            Case "reversiform"
                _clientApp = CType(ClientApp, ReversiForm)
                _callClient = AddressOf CType(ClientApp, ReversiForm).PopulateGridZagPrekoKlaseCallBack


        End Select

    End Sub

    ''' <summary>
    ''' This stays Nothing when the constructor matched no case. It is shared by all three Populate
    ''' methods.
    ''' </summary>
    Private _callClient As ReturnDTDelegat
    Private _clientApp As Form
    Private disposedValue As Boolean

    ''' <summary>
    ''' iTip selects the header query. Codes 1 and 7 both use the calculation query, 101 selects
    ''' incoming invoices, and 9 and 10 do not pass the warehouse filter. Any unlisted code, such as
    ''' 4, falls back to the invoice query. The query runs on the calling thread, and only the
    ''' delivery goes through Invoke.
    ''' </summary>
    Friend Sub PopulateGridZaglavlja(iTip As Int16, ZaSkladiste As String, VD As Int16, iVrsta As Int16, Godina As Int16, Mjesec As Int16)
        Dim myDT As DataTable

        Select Case iTip
            ' uvjek se šalje zahtjev sa svim parametrima  godina mjesec ne trebaju
            Case 0 : myDT = classRMZag.PopulateGridZagFakt(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 1 : myDT = classRMZag.PopulateGridZagKalk(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 101 : myDT = classRMZag.PopulateGridUlazneFaktureZag(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 2 : myDT = classRMZag.PopulateGridZagOstali(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 3 : myDT = classRMZag.PopulateGridZagRN(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 5 : myDT = classRMZag.PopulateGridZagPrijenosnice(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 6 : myDT = classRMZag.PopulateGridZagNivInv(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 7 : myDT = classRMZag.PopulateGridZagKalk(ZaSkladiste, VD, iVrsta, Godina, Mjesec)       ' sirovine
            Case 8 : myDT = classRMZag.PopulateGridZagNarKupaca(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
            Case 9 : myDT = classRMZag.PopulateGridMenadzerIsporuka(VD, iVrsta, Godina, Mjesec)
            Case 10 : myDT = classRMZag.PopulateGridZagRNServisa(VD, iVrsta, Godina, Mjesec)
            Case Else : myDT = classRMZag.PopulateGridZagFakt(ZaSkladiste, VD, iVrsta, Godina, Mjesec)
        End Select

        Try
            ' Invoke blocks until the screen's callback returns. A screen closed mid-load has no
            ' handle left to invoke on, which is swallowed; any other error is reported.
            _clientApp.Invoke(_callClient, New Object() {myDT, String.Empty})
            Threading.Thread.Sleep(1)       ' inače se rita client prije nego prihvati delegata dolje ...
        Catch jkl As ObjectDisposedException

        Catch ex As InvalidOperationException
        Catch ex As Exception
            ' The source tag joins the class and method names, giving
            ' "classRMAsync-PopulateGridZaglavlja".
            GlobalServiceMessage(Me.GetType.Name + "-" + System.Reflection.MethodInfo.GetCurrentMethod.Name, ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Only iVrsta 42 loads auxiliary documents, with kind 0 and the given year. Every other value,
    ''' including 0, goes to the normative header query with iVrsta unchanged, so GodinaAkoTreba is
    ''' ignored there.
    ''' </summary>
    Friend Sub PopulateGridZagJednostavni(iVrsta As Int16, GodinaAkoTreba As Int16)
        Dim myDT As DataTable

        Select Case iVrsta
            ' normativi i pomoćni dokumenti jedino se šalje vrsta .... i onda PopulateGridNormativiZag nema šta filtrirati
            Case 0 : myDT = classRMZag.PopulateGridNormativiZag(iVrsta)
            Case 42 : myDT = classRMZag.PopulateGridZagPomocniDokumenti(0, GodinaAkoTreba)
            Case Else : myDT = classRMZag.PopulateGridNormativiZag(iVrsta)
        End Select
        ' A screen closed while loading has no handle left to invoke on.
        Try
            ' Only the closed-screen exceptions are caught here. Any other error from the callback
            ' propagates to the caller.
            _clientApp.Invoke(_callClient, New Object() {myDT, String.Empty})
            Threading.Thread.Sleep(1)       '''''''''' nema ovog va vrtoglavica 
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' iTip selects the item query. ZagID2 is used only by codes 11 and 13, which combine two
    ''' headers. Code 12, for example, loads expiry-date items for ZagID alone, and 0 or any
    ''' unlisted code loads invoice items.
    ''' </summary>
    Friend Sub PopulateGridStavki(iTip As Int16, ZagID As Integer, ZagID2 As Integer)
        Dim myDt As DataTable
        Select Case iTip
            Case 0 : myDt = classRMSta.PopulateGridStaFakt(ZagID)
                ' samo u ovom slučaju se zove sa. za sve ostale je uvijek stavk, i kad God provjerava samo kolicinEvid, ZBog tebe pišem ovaj kometar nemoj zaboraviti
            Case 10 : myDt = classRMSta.PopulateGridStaSerBr_Lokacije(ZagID)
            Case 11 : myDt = classRMSta.PopulateGridStaSerBr_LokacijeDvaZag(ZagID, ZagID2)
            Case 12 : myDt = classRMSta.PopulateGridStaSerBr_Rokovi(ZagID)
            Case 13 : myDt = classRMSta.PopulateGridStaSerBr_RokoviDvaZag(ZagID, ZagID2)
            Case Else : myDt = classRMSta.PopulateGridStaFakt(ZagID)

        End Select


        ' A screen closed while loading has no handle left to invoke on.
        Try
            _clientApp.Invoke(_callClient, New Object() {myDt, String.Empty})
            Threading.Thread.Sleep(1)       
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try

    End Sub


    ''' <summary>
    ''' Every screen callback bound in the constructor must match this exact signature.
    ''' </summary>
    Private Delegate Sub ReturnDTDelegat(myDT As DataTable, sMessage As String)

#Region "IDisposable Support"
    ''' <summary>
    ''' There are no resources to release, so this only sets the flag, and repeated calls have no
    ''' further effect.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
