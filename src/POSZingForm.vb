''' <summary>
''' A payment dialog that asks a server for a QR payment request, shows the returned code and waits
''' for the buyer to confirm. Load logs in only when no cached token exists, then starts a
''' background request built from sumaRacuna and dodatniTekst. A status-200 result draws the QR code
''' and starts a countdown thread and a listening thread, both driven by the same clAsync instance.
''' Each outcome goes through SlusanjeZingRequesta, which stops both threads and disposes clAsync on
''' any final message; on END it passes the sum, QR code and payment ID to the delegate set through
''' setZingCallback. Closing after Otkazi sends a cancel for the last known request ID.
''' </summary>
Public Class POSZingForm

    ''' <summary>
    ''' The caller sets dodatniTekst and sumaRacuna before the form loads, because the request
    ''' thread started in Load reads both.
    ''' </summary>
    Friend dodatniTekst As String = ""
    Friend sumaRacuna As Decimal = 0

    Friend generisaniPOSQR As String
    ''' <summary>
    ''' Only values 5 to 10 map to a QR version in GenerisiQR; Button1 cycles this value within that
    ''' range.
    ''' </summary>
    Dim qrVerzija As Short = 6
    Dim symb As DevExpress.XtraPrinting.BarCode.QRCodeGenerator

    Dim clZing As classZING

    Dim slusajThread As System.Threading.Thread
    Dim tickThread As System.Threading.Thread

    Dim clAsync As classZING

    Dim requestThread As System.Threading.Thread

    ''' <summary>
    ''' Stays -1 until a WAIT message delivers the server's request ID; FormClosing can only send a
    ''' cancel once this holds a real ID.
    ''' </summary>
    Dim sadaZnamTrenutniRequestID As Long = -1

    ''' <summary>
    ''' Set by the Otkazi button just before Close, so FormClosing can tell a user cancel from a
    ''' normal close.
    ''' </summary>
    Dim bOtkazujemPlacanje As Boolean = False
    Dim QRCodeRacunaZaEvidStavki As String 'Ovo je QRCODE, ne ID računa

    Private _zingCallback As SetZingDelegat

    ''' <summary>
    ''' When the user is cancelling but no request ID has arrived yet, the close is refused and the
    ''' flag cleared so the user can press Otkazi again; otherwise the cancel is sent, clAsync
    ''' disposed and both worker threads stopped.
    ''' </summary>
    Sub POSZingForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not clAsync Is Nothing Then
            If bOtkazujemPlacanje = True Then
                If sadaZnamTrenutniRequestID <> -1 Then
                    clAsync.CancelPaymentRequestF(sadaZnamTrenutniRequestID)
                Else
                    Me.lblTip.Text = "Molimo ponovo probajte otkazati zahtjev !"
                    bOtkazujemPlacanje = False
                    ' Keeping the form open also skips the dispose below, so the pending request
                    ' and its threads keep running.
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            clAsync.Dispose()
        End If

        If slusajThread IsNot Nothing Then
            If slusajThread.IsAlive Then
                slusajThread.Abort()
            End If
        End If


        If tickThread IsNot Nothing Then
            If tickThread.IsAlive Then
                tickThread.Abort()
            End If
        End If

    End Sub


    Private Sub POSZingForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim token As String

        Me.btnOtkazi.Text = LR(15, 0)  '"otkazi"

        Me.lblTip.Text = "Slanje podataka za plaćanje na server...molimo pričekajte"

        Dim clSync As New classZING

        token = ""
        ' The code treats any non-empty string from LoginF as error text and an empty string as a
        ' successful login; with a cached token no login call is made and token stays empty.
        If String.IsNullOrEmpty(zingLoginVecImamToken) = True Then
            token = clSync.LoginF()
            If String.IsNullOrEmpty(token) = False Then
                ' A connection failure is replaced with a fixed message, and the branch below
                ' recognises it by the phrase "da li radi ZING".
                If token.Contains("Unable to connect to the remote") Then
                    token = "Greška kod prijave. Provjerite da li radi ZING server!"
                End If
                ErrorMessage(token)
            End If
        End If

        clSync.Dispose()

        'We are logged in may continue with the request

        If String.IsNullOrEmpty(token) = True Then
            ' Unlike clSync, this instance gets the form and its name and lives until an outcome
            ' or the close disposes it.
            clAsync = New classZING(Me, MyBase.Name)

            Me.QRCodeRacunaZaEvidStavki = ""
            ' The lambda reads sumaRacuna, dodatniTekst and ZingRadiPoPOSQR when the thread runs,
            ' not when it is created.
            requestThread = New System.Threading.Thread(Sub() clAsync.RequestQRPaymentF(Me.sumaRacuna, Me.dodatniTekst, ZingRadiPoPOSQR))
            requestThread.IsBackground = True
            requestThread.Name = "RequestQR"
            requestThread.Start()

            Me.lblSat.Visible = True
        Else
            If token.Contains("da li radi ZING") Then ' Possibly network non-responsive - no internet...
                Me.lblTip.Text = token
            ElseIf token.Contains("Provjerite svoju Internet") Then ' Possibly network non-responsive - no internet...
                Me.lblTip.Text = token
                Me.lblProgress.Text = "Trenutno ne možete završiti OPA plaćanje!"

                Me.lblProgress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                Me.lblProgress.Visible = True
            Else
                Me.lblTip.Text = "Greška kod prijave. Provjerite svoj PIN!"
            End If

        End If

    End Sub


    ''' <summary>
    ''' On status 200 the message is the QR payload: it is saved for the delegate, drawn and then
    ''' listened for; any other status shows the message text and starts no threads.
    ''' </summary>
    Public Sub RequestQRPaymentCallback(status As Integer, poruka As String, mojaPoruka As String)
        Dim qrKod As String = ""

        If status = 200 Then

            qrKod = poruka

            Me.QRCodeRacunaZaEvidStavki = poruka

            Dim generisanQRCode = classZING.GenerisiQRcode(qrKod)
            GenerisiQR(generisanQRCode)
            Me.lblTip.Text = "Sada možete reći kupcu da skenira QR code"
            PocniSlusatiZING(qrKod)

        Else
            Me.lblTip.Text = poruka
        End If


    End Sub


    ''' <summary>
    ''' The tick thread and the listening thread share clAsync, so disposing it in
    ''' SlusanjeZingRequesta or FormClosing affects both.
    ''' </summary>
    Private Sub PocniSlusatiZING(messageKojiSLusam As String)

        Me.lblProgress.Text = "Čekamo potvrdu plaćanja od strane kupca"
        Me.lblProgress.Visible = True

        tickThread = New System.Threading.Thread(Sub() clAsync.OsvjezavnjeProzora)
        tickThread.IsBackground = True 'Accompany your thread to background status
        tickThread.Name = "Tick"
        tickThread.Start()

        slusajThread = New System.Threading.Thread(Sub() clAsync.GetQRPaymentF(messageKojiSLusam))
        slusajThread.IsBackground = True 'Accompany your thread to background status
        slusajThread.Name = "GetQR"
        slusajThread.Start()
    End Sub

    ''' <summary>
    ''' Dispatches on mojaPoruka: END, ODBIJEN, TIMEOUT, ERROR and any unrecognised value end the
    ''' wait by stopping both threads and disposing clAsync; WAIT and values ending in NEPOZNATO
    ''' leave everything running.
    ''' </summary>
    Public Sub SlusanjeZingRequesta(mojaPoruka As String, ID As Long, BrojRacuna As String, Poruka As String, Iznos As Decimal, Status As Integer, Datum As Long, potvrdaQR As String)

        ' status=200-> Received successful response from OPA system
        If mojaPoruka.Equals("END") Then ' Kupac uplatio te  SA OPA updateovan

            If slusajThread IsNot Nothing Then
                If slusajThread.IsAlive Then
                    slusajThread.Abort()
                End If
            End If

            If tickThread IsNot Nothing Then
                If tickThread.IsAlive Then
                    tickThread.Abort()
                End If
            End If


            If Not clAsync Is Nothing Then
                clAsync.Dispose()
            End If


            Dim ZingID As Long = ID
            Me.lblProgress.Text = "Plaćeno"
            Application.DoEvents()

            If Not _zingCallback Is Nothing Then
                ' Setting DialogResult closes the modal form; FormClosing then finds the cancel
                ' flag false and skips the cancel request. Without a delegate the form stays open
                ' showing Plaćeno.
                _zingCallback(sumaRacuna, QRCodeRacunaZaEvidStavki, ZingID)
                'Signal to the main thread
                Me.DialogResult = DialogResult.OK
            End If

        ElseIf mojaPoruka.Equals("ODBIJEN") Then 'Promijenjeno na odbijeno

            If slusajThread IsNot Nothing Then
                If slusajThread.IsAlive Then
                    slusajThread.Abort()
                End If
            End If

            If tickThread IsNot Nothing Then
                If tickThread.IsAlive Then
                    tickThread.Abort()
                End If
            End If

            If Not clAsync Is Nothing Then
                clAsync.Dispose()
            End If

            Me.lblProgress.Text = "OPA sistem je vratio poruku da je nalog plaćanja ODBIJEN !"

        ElseIf mojaPoruka.Equals("WAIT") Then
            ' Recording the ID is what lets a later Otkazi close send CancelPaymentRequestF.
            sadaZnamTrenutniRequestID = ID
        ElseIf mojaPoruka.EndsWith("NEPOZNATO") Then
            Me.lblProgress.Text = Status & " " & Poruka
        ElseIf mojaPoruka.Equals("TIMEOUT") Then
            If slusajThread IsNot Nothing Then
                If slusajThread.IsAlive Then
                    slusajThread.Abort()
                End If
            End If

            If tickThread IsNot Nothing Then
                If tickThread.IsAlive Then
                    tickThread.Abort()
                End If
            End If

            If Not clAsync Is Nothing Then
                clAsync.Dispose()
            End If


            ' A message containing "aborted" hides the progress label instead of showing the text.
            If Poruka.Contains("aborted") Then
                Me.lblProgress.Visible = False
            Else
                Me.lblProgress.Text = Poruka
            End If

        ElseIf mojaPoruka.Equals("ERROR") Then
            If slusajThread IsNot Nothing Then
                If slusajThread.IsAlive Then
                    slusajThread.Abort()
                End If
            End If

            If tickThread IsNot Nothing Then
                If tickThread.IsAlive Then
                    tickThread.Abort()
                End If
            End If

            If Not clAsync Is Nothing Then
                clAsync.Dispose()
            End If

            ' Unlike the TIMEOUT and fallback branches, an "aborted" message here shows Plaćeno
            ' rather than hiding the label.
            If Poruka.Contains("aborted") Then
                Me.lblProgress.Text = "Plaćeno"
            Else
                Me.lblProgress.Text = Poruka
            End If


        Else

            ' Any other message is handled like TIMEOUT.
            If slusajThread IsNot Nothing Then
                If slusajThread.IsAlive Then
                    slusajThread.Abort()
                End If
            End If

            If tickThread IsNot Nothing Then
                If tickThread.IsAlive Then
                    tickThread.Abort()
                End If
            End If

            If Not clAsync Is Nothing Then
                clAsync.Dispose()
            End If

            If Poruka.Contains("aborted") Then
                Me.lblProgress.Visible = False
            Else
                Me.lblProgress.Text = Poruka
            End If


        End If


    End Sub

    ''' <summary>
    ''' iKrug picks how many dots follow the waiting text; iSec is the countdown shown in lblSat,
    ''' lowered once per TickCallback call.
    ''' </summary>
    Dim iKrug As Integer = 1
    Dim iSec As Integer = 120

    Public Sub TickCallback(Poruka As String)

        Dim pointerText As String

        ' The counter wraps after 5: from 5 it becomes 6 and resets to 1, so the dots cycle "..",
        ' "...", "....", ".....", "." starting from the initial value 1.
        iKrug += 1

        If iKrug > 5 Then
            iKrug = 1
        End If

        pointerText = "."

        Select Case iKrug
            Case 1
                pointerText = "."
            Case 2
                pointerText = ".."
            Case 3
                pointerText = "..."
            Case 4
                pointerText = "...."
            Case 5
                pointerText = "....."
            Case Else
                pointerText = "."
        End Select

        Me.lblProgress.Text = "Čekamo potvrdu plaćanja od strane kupca" & pointerText


        ' Starting at 120, the first tick shows 119 sec; the value is clamped so it stops at 0
        ' rather than going negative.
        iSec -= 1
        If iSec < 0 Then
            iSec = 0
        End If
        Me.lblSat.Text = String.Format("{0} sec", iSec)

        Me.lblSat.Refresh()
        Me.lblProgress.Refresh()

        ' Refresh and DoEvents push the label changes to the screen at once instead of waiting for
        ' the next paint.
        Application.DoEvents()


    End Sub

    ''' <summary>
    ''' A new QRCodeGenerator replaces the control's symbology on every call, with byte compaction
    ''' and error correction level M; a qrVerzija outside 5 to 10 leaves the generator's default
    ''' version.
    ''' </summary>
    Private Sub GenerisiQR(tekst As String)

        QRKontrola.AutoModule = True
        QRKontrola.Text = tekst
        QRKontrola.HorizontalAlignment = DevExpress.Utils.HorzAlignment.Center
        QRKontrola.VerticalAlignment = DevExpress.Utils.VertAlignment.Center
        QRKontrola.ShowText = False

        symb = New DevExpress.XtraPrinting.BarCode.QRCodeGenerator()


        QRKontrola.Symbology = symb

        symb.CompactionMode = DevExpress.XtraPrinting.BarCode.QRCodeCompactionMode.Byte
        symb.ErrorCorrectionLevel = DevExpress.XtraPrinting.BarCode.QRCodeErrorCorrectionLevel.M
        Select Case qrVerzija
            Case 5
                symb.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version05
            Case 6
                symb.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version06
            Case 7
                symb.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version07
            Case 8
                symb.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version08
            Case 9
                symb.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version09
            Case 10
                symb.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version10
        End Select

        QRKontrola.Visible = True

    End Sub

    ''' <summary>
    ''' Each click moves the version up by one, wrapping from 10 back to 5 (6, 7, ..., 10, 5), and
    ''' redraws a fixed {"qrcodeID":"..."} payload so the sizes can be compared.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        qrVerzija += 1

        If qrVerzija > 10 Then
            qrVerzija = 5
        End If

        Me.Button1.Text = "V " & qrVerzija

        Dim tekstQR As New Text.StringBuilder
        tekstQR.Append("{")
        tekstQR.Append(Chr(34))
        tekstQR.Append("qrcodeID")
        tekstQR.Append(Chr(34))
        tekstQR.Append(":")
        tekstQR.Append(Chr(34))
        tekstQR.Append("B5qGkNXiFn_gVD5qpHBOe3KYwnL61S-48YD4lChwBB6RDgqPDiLi2SHzsoOsAs-AqE-2FwukDb51MtSBHbQKtQ")
        tekstQR.Append(Chr(34))
        tekstQR.Append("}")

        GenerisiQR(tekstQR.ToString)
    End Sub


    ''' <summary>
    ''' The flag must be set before Close because FormClosing reads it to decide whether to send a
    ''' cancel.
    ''' </summary>
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.lblTip.Text = "Otkazujem zahtjev !"
        Me.bOtkazujemPlacanje = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Must be set before an END message arrives; otherwise the payment result is not passed on and
    ''' no DialogResult is set.
    ''' </summary>
    Public WriteOnly Property setZingCallback As SetZingDelegat
        Set(value As SetZingDelegat)
            _zingCallback = value
        End Set
    End Property

End Class
