' Prepares a journal-entry form for a new entry, an edit, or a continuation of an existing one.
' Callers set IsNew, MojID, NastavakNaloga and the callback before the form loads, because the
' Load handler reads them. Load sets captions through Resursi, fills the description and city
' lists, and clears the fields. It then either starts a blank entry dated today or loads the
' stored one. FormClosed then clears the shared fGKGalrania reference.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid
Partial Public Class GKSingleGalrania
    Inherits DevExpress.XtraEditors.XtraForm

    Public WriteOnly Property IsNew() As Boolean
        Set(ByVal value As Boolean)
            _IsNew = value
        End Set
    End Property

    Public Property MojID() As Int32
        Get
            Return _mojID
        End Get
        Set(ByVal value As Int32)
            _mojID = value
        End Set
    End Property

    Public Property BrojStavki() As Integer
        Get
            Return _BrojStavki
        End Get
        Set(ByVal value As Integer)
            _BrojStavki = value
        End Set
    End Property

    Public Property NastavakNaloga() As Boolean
        Get
            Return _NastavakNaloga
        End Get
        Set(ByVal value As Boolean)
            _NastavakNaloga = value
        End Set
    End Property

    Public WriteOnly Property PopulateGKDnevniCallback() As PopulateGKDnevniDelegat
        Set(ByVal value As PopulateGKDnevniDelegat)
            _PopulateGKDnevniCallback = value
        End Set
    End Property


    Private Sub GKSingleGalrania_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag stays True through all population and field loading below and is reset only at
        ' the end of the handler.
        _isLoading = True

        lblUpozorenje.Text = String.Empty            'Prazan hint za ispis upozorenja korisniku
        Call Resursi()

        Call PopulateMRUOpisKnjizenja()
        Call PopulateLookUpGrad()

        Call ClearFields()              'Čišcenje polja forme 


        ' A new entry gets today's date in short format and focus on the version lookup; otherwise
        ' the existing record's fields are loaded first.
        If _IsNew Then
            Call PopulateVN(_IsNew)

            deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)

            'Set focus and cursor to LookUpEdit - Verzija naloga
            LookUpVN.Focus()
        Else
            Call PopulateVN(_IsNew)
            Call LoadFields()

            ' A continuation keeps the loaded header but switches to new mode with a fresh ID from
            ' NewInt. It also clears the account, its name and the link label (Tag 0), so the next
            ' item starts empty.
            If _NastavakNaloga Then
                _IsNew = True
                _mojID = NewInt()

                txtKonto.Text = ""
                lbnKonto.Text = ""
                lblVezni.Text = String.Empty
                lblVezni.Tag = 0
                lblVezni.AccessibleDescription = String.Empty
            End If

            'Postavljanje fokusa na polje za unos 
            txtKonto.Select()
        End If


        _isLoading = False

        Call SetHourGlass(False)
    End Sub

    Private Sub GKSingleForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        ' Cancelling the event stops the default help-button handling.
        e.Cancel = True
    End Sub

    Private Sub GKSingleGalrania_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        fGKGalrania = Nothing
    End Sub

    Private Sub Resursi()
        ' Resursi runs before a continuation switches _IsNew to True, so a continued entry keeps
        ' the edit title.
        If _IsNew Then
            Me.Text = LR(430, -1).ToString & " - WebLink"
        Else
            Me.Text = LR(431, -1).ToString & " - WebLink"
        End If

        GCVN.Text = LR(489, -1).ToString

        lblVN.Text = LR(171, -1).ToString & ":"
        lblBrojNaloga.Text = LR(455, -1).ToString & ":"
        lblDatumNaloga.Text = LR(443, -1).ToString & ":"

        GCStavke.Text = LR(1212, -1).ToString

        lblKonto.Text = LR(145, -1).ToString & ":"
        lblDok.Text = LR(444, -1).ToString & ":"
        lblDatumDok.Text = LR(445, -1).ToString & ":"
        lblObrJed.Text = LR(932, -1).ToString & ":"
        lblPartner.Text = LR(452, -1).ToString & ":"
        lblDuguje.Text = LR(453, -1).ToString & ":"
        lblPotrazuje.Text = LR(454, -1).ToString & ":"

        ' The caption joins one resource with two lower-cased ones separated by " / ", ending in a
        ' colon.
        lblDPO.Text = LR(933, -1).ToString & " " & LR(1615, -1).ToString.ToLower & " / " & LR(261, -1).ToString.ToLower & ":"
        lblProtukonto.Text = LR(459, -1).ToString & ":"
        lblOpisKnjizenja.Text = LR(182, -1).ToString & ":"
        lblPDVKnjiga.Text = LR(1971, -1).ToString & ":"
        lblMjestoIzdavanja.Text = LR(2160, -1).ToString & ":"

        GCPDV.Text = LR(1970, -1).ToString & ", " & LR(1988, -1).ToString & ", " & LR(1989, -1).ToString

        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
    End Sub
End Class
