' Builds a printable report whose header labels show the selected month and year, company details,
' the current user's name and today's date, and whose data comes from the SolreRel service. The
' constructor must call InitializeComponent before setting any label, because that call creates
' the controls. It then connects to the service with the auto-login credentials and an endpoint
' resolved at runtime. It fetches the report rows for ZagID and Zbirno and swaps them into
' DS_Reports1 as the only table, named RAD1. If the service call fails, the user sees a message
' and the constructor returns early, leaving the header filled but DS_Reports1 untouched.
Partial Public Class PLRAD1Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents DS_Reports1 As LineWin.DS_Reports
    Friend WithEvents txtMjesec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSifDjelat As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel139 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel138 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtDirektor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel137 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtObrazacPopunio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel136 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel135 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel134 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel133 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel123 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel122 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel124 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel132 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel143 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel144 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel145 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel125 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel126 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel127 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel128 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Mjesec and Godina only feed the heading text, while ZagID and Zbirno are passed on to the
    ''' service call.
    ''' </summary>
    Public Sub New(ZagID As Integer, Mjesec As Short, Godina As String, Zbirno As Short)

        InitializeComponent()
        txtMjesec.Text = "Za mjesec " & LR(Mjesec, -1).ToUpper & " " & Godina & ". godine"
        txtNaziv.Text = GetFirma.FirmaIme & " " & GetFirma.GradIme
        ' Only JIB and Statistika go through Kockice before display; every other company field is
        ' shown as returned.
        txtJIB.Text = Kockice(GetFirma.JIB)
        txtSifDjelat.Text = Kockice(GetFirma.Statistika)
        txtTel.Text = GetFirma.Tel
        txtObrazacPopunio.Text = GetUser.Ime & " " & GetUser.Prezime
        txtTel2.Text = GetFirma.Tel
        txtEmail.Text = GetFirma.Email
        txtDatum.Text = FormatDateTime(Now, DateFormat.ShortDate)
        txtDirektor.Text = GetFirma.Direktor

        Dim DT As New DataTable
        Dim CPS As New SolreRel.SolreRelClient
        ' The service call fills erm by reference with message text, and an empty string is
        ' treated as no message.
        Dim erm As String = ""

        CPS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPS.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            DT = CPS.RAD1_Izvjestaj(gFirmaGUID, ZagID, Zbirno, erm).Tables(0)
            CPS.Close()
            ' A non-empty message is shown, but the code keeps going, so the returned rows are
            ' still bound.
            If erm <> "" Then MyNotePad(erm)
        Catch ex As System.Net.WebException
            CPS.Abort()
            GlobalWebServiceMessage()
            Return
        Catch ex As Exception
            CPS.Abort()
            GlobalServiceMessage("PLRAD1Report", ex.ToString)
            Return
        End Try

        DT.TableName = "RAD1"

        ' The tables are cleared so that only this result remains. A copy is added because DT is
        ' disposed right afterwards.
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(DT.Copy)

        DT.Dispose()

    End Sub

End Class
