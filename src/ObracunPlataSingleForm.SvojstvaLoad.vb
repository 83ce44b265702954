' Holds the form's settable state and runs its setup on load: loading is flagged, resources and
' the work-type combo are filled, the DJER controls are hidden for a zero FederalniObracun, fields
' are loaded, and then lookup data is fetched.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Resources
Partial Public Class ObracunPlataSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Deklaracije Varijabli, Properties i Delegati"
    Friend Property StaID As Integer
        Get
            Return _StaID
        End Get
        Set(value As Integer)
            _StaID = value
        End Set
    End Property

    Friend Property IndexGrida As Integer
        Get
            Return _IndexGrida
        End Get
        Set(value As Integer)
            _IndexGrida = value
        End Set
    End Property

    Friend Property FederalniObracun As Byte
        Get
            Return _FederalniObracun
        End Get
        Set(value As Byte)
            _FederalniObracun = value
        End Set
    End Property


    ''' <summary>
    ''' There is no getter, so the stored callback can only be read from inside the class.
    ''' </summary>
    Public WriteOnly Property PopulatePlateStavkaCallBack() As PopulatePlateStavkaDelegat
        Set(ByVal value As PopulatePlateStavkaDelegat)
            _PopulatePlateStavkaCallBack = value
        End Set
    End Property
#End Region
    Private Sub ObracunPlataSingleForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(CStr(1601))
        ' Cancelling stops the form's default help-button handling once HelpPoziv has run.
        e.Cancel = True
    End Sub

    Private Sub ObracunPlataSingleForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' isLoading stays True from here through combo population and field loading until the last
        ' step.
        isLoading = True
        RESURSI()

        'Populating
        PopulateCboVrsteRada()

        ' Any nonzero FederalniObracun leaves all three DJER controls visible.
        If FederalniObracun = 0 Then
            lblDJER.Visible = False
            txtDJERIznos.Visible = False
            ceDJERPosto.Visible = False
        End If

        LoadFields()
        ' DSLookup is assigned only after LoadFields has run.
        DSLookup = classPlateSTA.PopulateLookup() ' klasa classPlateSTA
        isLoading = False

    End Sub
End Class
