' Loads the ledger entry form. It fills captions and lookup lists, clears the fields, then either
' starts a new entry dated today or loads an existing one. When the caller sets NastavakNaloga,
' the loaded entry is kept but switched to a fresh new item with its own ID. The caller must set
' IsNew, MojID and NastavakNaloga before Load, because Load reads them once.
Imports Win = DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraLayout.Customization

Partial Public Class GKSingleReal
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Varijable "
#End Region


#Region " Delegat kojim komunciram s parentom "
    ''' <summary>
    ''' Only stores the callback; nothing in this part of the class calls it.
    ''' </summary>
    Public WriteOnly Property PopulateGKDnevniCallback As PopulateGKDnevniDelegat
        Set(ByVal value As PopulateGKDnevniDelegat)
            _PopulateGKDnevniCallback = value
        End Set
    End Property
#End Region
#Region " Properties "
    ''' <summary>
    ''' Must be set before the form loads, since Load and Resursi both branch on it.
    ''' </summary>
    Public WriteOnly Property IsNew As Boolean
        Set(ByVal value As Boolean)
            _IsNew = value
        End Set
    End Property

    Public Property MojID As Integer
        Get
            Return _mojID
        End Get
        Set(ByVal value As Integer)
            _mojID = value
        End Set
    End Property

    Public Property BrojStavki As Integer
        Get
            Return _BrojStavki
        End Get
        Set(ByVal value As Integer)
            _BrojStavki = value
        End Set
    End Property

    ''' <summary>
    ''' Read only when IsNew is false at load time; for a new entry it has no effect.
    ''' </summary>
    Public Property NastavakNaloga As Boolean
        Get
            Return _NastavakNaloga
        End Get
        Set(ByVal value As Boolean)
            _NastavakNaloga = value
        End Set
    End Property
#End Region

#Region " Form events "
    Private Sub GKSingleReal_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        ' Suppresses the help button's default action.
        e.Cancel = True
    End Sub
    Private Sub GKSingleReal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Raised while fields are populated and lowered in both branches just before
        ' DynamicResources.
        _isLoading = True
        lblUpozorenje.Text = String.Empty

        Resursi()

        PopulateMRUOpisKnjizenja()
        PopulateLookUpGrad()
        PopulateCBOUsluge()
        PopulateCBOObjekati()

        ' Runs after the lookups are filled and before either branch writes values, so old field
        ' values cannot carry over.
        ClearFields()

        If _IsNew Then
            PopulateVN(_IsNew)

            ' Today's date is written as short-date text rather than as a date value.
            deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)

            LookUpVN.Focus()
            _isLoading = False
            DynamicResources()
        Else
            PopulateVN(_IsNew)
            LoadFields()

            ' Continuing an entry keeps the loaded header and fields but makes the form a new
            ' item. It sets a new ID from NewInt and clears the account and the linked label.
            ' Resursi has already run, so the title keeps the existing-entry caption.
            If _NastavakNaloga Then
                '' pripremi se za novu stavku
                _IsNew = True
                _mojID = NewInt()
                txtKonto.Text = ""
                lbnKonto.Text = ""

                lblVezni.Text = String.Empty
                ' Tag is reset to 0 together with the text and description, so all three stay
                ' consistent.
                lblVezni.Tag = 0
                lblVezni.AccessibleDescription = String.Empty
            End If

            txtKonto.Select()
            _isLoading = False

            DynamicResources()

        End If

        ' Reached on both paths once loading is done.
        SetHourGlass(False)

    End Sub

    Private Sub GKSingleReal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the shared fGKReal reference so it no longer holds the closed form.
        fGKReal = Nothing
    End Sub
#End Region

    Private Sub Resursi()
        ' The title depends on _IsNew, so IsNew must be assigned before Load calls this.
        If _IsNew Then
            Text = LR(430, -1)
        Else
            Text = LR(431, -1)
        End If
        GCVN.Text = LR(489, -1) ' "Vrsta naloga"
        lblVN.Text = LR(171, -1) & ":"  ' Vrsta naloga
        lblBrojNaloga.Text = LR(455, -1) & ":" ' "Broj naloga"
        lblDatumNaloga.Text = LR(443, -1) & ":" ' "Datum naloga"
        GCStavke.Text = LR(1212, -1) ' "Stavke naloga"
        lblKonto.Text = LR(145, -1) & ":" ' "Konto"
        lblDok.Text = LR(444, -1) & ":" ' "Dokument"
        lblDatumDok.Text = LR(445, -1) & ":" ' "Datum dok."
        lblObrJed.Text = LR(932, -1) & ":" ' Obrazac / jedinica
        lblPartner.Text = LR(452, -1) & ":"   ' Partner
        lblDuguje.Text = LR(453, -1) & ":" ' "Duguje"
        lblPotrazuje.Text = LR(454, -1) & ":" ' "Potražuje"
        ' Joins three LR entries into one caption, lower-casing the second and third.
        lblDPO.Text = LR(933, -1) & " " & LR(1615, -1).ToLower() & " / " & LR(261, -1).ToLower() & ":"
        lblProtukonto.Text = LR(459, -1) & ":" ' "Protukonto"
        lblOpisKnjizenja.Text = LR(182, -1) & ":" ' "Opis"
        lblPDVKnjiga.Text = LR(1971, -1) & ":" ' PDV matična knjiga
        lblMjestoIzdavanja.Text = LR(2160, -1) & ":" ' "Mjesto izdavanja"

        GCPDV.Text = LR(1970, -1) & ", " & LR(1988, -1) & ", " & LR(1989, -1)
        btnIzlaz.Text = LR(15, 0)
        btnSnimi.Text = LR(162, 0)
        GCFakture.Text = LR(121, -1)
        lblMjesec.Text = LR(813, -1) ' "Mjesec"
        lblGodina.Text = LR(853, -1) ' "Godina"

        lblUsluga.Text = LR(347, -1) ' "Usluga"
        lblKol.Text = LR(929, -1) ' "Količina"
        lblVr.Text = LR(709, -1) ' "Vrijednost"

        lblVr1.Text = LR(1052, -1)
        lblVr2.Text = LR(525, -1)

        ' The five quantity labels start empty.
        lblKol1.Text = ""
        lblKol2.Text = ""
        lblKol3.Text = ""
        lblKol4.Text = ""
        lblKol5.Text = ""

        lblObjekat.Text = LR(2693, -1) ' "Objekat"

    End Sub

End Class
