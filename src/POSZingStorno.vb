' Shows a waiting form while a payment is cancelled through the ZING server. On load, a
' short-lived classZING attempts a login; an empty result from LoginF counts as success. A second
' classZING, which is given this form, then runs RefundPaymentF on a background thread. Results
' come back through RequestQRPaymentCallback by status code. Status 200 passes sumaRacuna to the
' delegate supplied through setZingCallback. Any other status disposes the async client and shows
' the reason, and closing the form also disposes it.
Imports DevExpress.XtraEditors
Imports System.Threading

Public Class POSZingStorno


#Region "Properties/fields"
    Public WriteOnly Property setZingCallback As SetZingDelegat
        Set(ByVal value As SetZingDelegat)
            _zingCallback = value
        End Set
    End Property
    ''' <summary>
    ''' The caller must set this before the form loads, because the background thread reads it when
    ''' it starts.
    ''' </summary>
    Friend OPAiD_kojiStorniram As Long
    Friend sumaRacuna As Decimal = 0
    Private clAsync As classZING
    Private requestThread As Thread
    Private _zingCallback As SetZingDelegat
#End Region


#Region "Methodes"

    Private Sub POSZingStorno_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If clAsync IsNot Nothing Then clAsync.Dispose()
    End Sub
    Private Sub POSZingStorno_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblTip.Text = "Slanje podataka za plaćanje na server...molimo pričekajte"
        Me.btnOtkazi.Text = LR(15, 0)
        Dim dclZing As New classZING
        Dim _msg As String = ""

        ' Any non-empty message counts as a failed login and is shown. Its text then picks which
        ' hint appears in the Else branch below.
        _msg = dclZing.LoginF
        If Not String.IsNullOrEmpty(_msg) Then
            If _msg.Contains("Unable to connect to the remote") Then _msg = "Greška kod prijave. Provjerite da li radi ZING server!"
            ErrorMessage(_msg)
        End If
        dclZing.Dispose()
        If String.IsNullOrEmpty(_msg) Then
            clAsync = New classZING(Me, Me.Name)
            ' The lambda reads OPAiD_kojiStorniram when the thread runs. Because it is a
            ' background thread, it does not keep the process alive after exit.
            requestThread = New Thread(Sub() clAsync.RefundPaymentF(OPAiD_kojiStorniram))
            requestThread.IsBackground = True
            requestThread.Name = "Refund"
            requestThread.Start()

            Me.lblProgress.Text = "Čekamo potvrdu servera!"
            Me.lblProgress.Visible = True
        Else
            If _msg.Contains("da li radi ZING") Then
                Me.lblTip.Text = _msg
            ElseIf _msg.Contains("Provjerite svoju Internet") Then
                Me.lblTip.Text = _msg
                Me.lblProgress.Text = "Trenutno ne možete završiti storniranje OPA plaćanja!"
                Me.lblProgress.Appearance.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.lblProgress.Visible = True
            Else
                Me.lblTip.Text = "Greška kod prijave. Provjerite svoj PIN!"
            End If

        End If
    End Sub

    ''' <summary>
    ''' A status of 200 counts as success. Every other code disposes clAsync so that the pending
    ''' request is released.
    ''' </summary>
    Public Sub RequestQRPaymentCallback(status As Integer, poruka As String, mojaPoruka As String)
        Select Case status
            Case 200
                Me.lblProgress.Text = "Završeno"
                Application.DoEvents()
                ' DialogResult is set only when a callback exists; without one, the form stays
                ' open after a successful call.
                If _zingCallback IsNot Nothing Then
                    _zingCallback.Invoke(Me.sumaRacuna, "", -1)
                    Me.DialogResult = DialogResult.OK
                End If
            Case 403
                If clAsync IsNot Nothing Then clAsync.Dispose()
                Me.lblProgress.Text = "Prošlo je više od 24 sata od transakcije. Storniranje kroz OPA sistem je dozvoljeno samo unutar 24 sata."
            Case 500
                If clAsync IsNot Nothing Then clAsync.Dispose()
                ' A message containing "aborted" hides the label instead of showing that text.
                If poruka.Contains("aborted") Then
                    Me.lblProgress.Visible = False
                Else
                    Me.lblProgress.Text = poruka
                End If

            Case Else
                If clAsync IsNot Nothing Then clAsync.Dispose()
                If poruka.Contains("aborted") Then
                    Me.lblProgress.Visible = False
                Else
                    Me.lblProgress.Text = poruka
                End If

        End Select

    End Sub
    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.lblTip.Text = "Otkazujem zahtjev !"
        ' Closing the form raises FormClosing, which disposes clAsync if it was created.
        Me.Close()
    End Sub


#End Region

End Class
