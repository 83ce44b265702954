' Lets the user choose a file, parses it with one of four classServisiRM methods picked in the
' rgVrsta group, and hands the resulting rows to a callback set by the caller. The caller passes
' the partner and sender values to the constructor and sets SetCitaciCallBack before showing the
' form. Browsing or typing a path enables the accept button. Accepting runs the chosen parser, and
' when rows come back it invokes the callback and sets DialogResult to OK.
Imports System.Windows.Forms

Public Class RMCitaciForm

    Private myPosiljalac As String
    Private myPartner As String
    ''' <summary>
    ''' Passed unchanged as the third callback argument, so the caller must set it before accept is
    ''' clicked.
    ''' </summary>
    Friend myNoviDok As Boolean
    Public WriteOnly Property SetCitaciCallBack() As SetCitaciDelegat
        Set(ByVal Value As SetCitaciDelegat)
            _SetCitaciCallback = Value
        End Set
    End Property
    Private _SetCitaciCallback As SetCitaciDelegat


    Private Sub RMCitaciForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Resursi()
    End Sub

    Public Sub New(ByVal Partner As String, ByVal Posiljalac As String)
        MyBase.New()

        InitializeComponent()
        myPartner = Partner
        myPosiljalac = Posiljalac

    End Sub

#Region "procedure"
    Private Sub Resursi()

        Me.Text = LR(2152, -1)
        rgVrsta.Text = LR(2076, -1)
        btnIzlaz.Text = LR(15, 0)
        btnPrihvati.Text = LR(16, 0)
        lblOdabirDatoteke.Text = LR(2078, -1)
        GCVrsta.Text = LR(350, -1)

    End Sub
#End Region

#Region "event handlers"
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' Clearing DialogResult keeps a modal form from closing after this click.
        Me.DialogResult = Windows.Forms.DialogResult.None
        If OpenFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtDatoteka.Text = OpenFD.FileName
            btnPrihvati.Enabled = True
        End If

    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    Private Sub btnPrihvati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrihvati.Click
        PrihvatiFajl()
    End Sub
#End Region

    Private Sub PrihvatiFajl()

        If String.IsNullOrEmpty(txtDatoteka.Text) Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim myS8 As New DataTable("stavke")


        ' Only case 0 uses the partner and only case 2 uses the sender. Any other value keeps the
        ' empty "stavke" table, so nothing is passed on.
        Select Case rgVrsta.EditValue
            Case 0
                myS8 = classServisiRM.Servis_Unitech2(txtDatoteka.Text, myPartner)
            Case 1
                myS8 = classServisiRM.Servis_Unitech(txtDatoteka.Text)
            Case 2
                myS8 = classServisiRM.Servis_Symbol(txtDatoteka.Text, myPosiljalac)
            Case 3
                myS8 = classServisiRM.Servis_Metrologic(txtDatoteka.Text)
        End Select

        ' An empty table or a missing callback leaves the form open with no result.
        If myS8.Rows.Count > 0 Then
            If Not (_SetCitaciCallback Is Nothing) Then
                _SetCitaciCallback.Invoke(CShort(rgVrsta.EditValue), myS8, myNoviDok)
                ' Setting DialogResult to OK closes a modal form and reports success to the
                ' caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            End If

        End If

    End Sub


    Private Sub txtDatoteka_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDatoteka.TextChanged

        ' Ties the accept button to the path box, so a path typed by hand also enables it.
        If txtDatoteka.Text = String.Empty Then
            btnPrihvati.Enabled = False
        Else
            btnPrihvati.Enabled = True
        End If

    End Sub
End Class
