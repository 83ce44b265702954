Imports DevExpress.XtraReports.UI

Public Class BuildPonudaReport

    ''' <summary>
    ''' Set in the constructor; Resursi reads it only later, when the report's BeforePrint event
    ''' fires.
    ''' </summary>
    Private MyPonudaID As Integer = 0

    Public Sub New(PonudaID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        MyPonudaID = PonudaID

        DataBase()

    End Sub

    Private Sub BuildPonudaReport_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        Resursi()

    End Sub

    Private Sub XrLabel1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel1.BeforePrint

        ' The same labels are reused for every row, so both branches set the font explicitly.
        ' Without the Else branch, bold from a Vrsta 1 row would carry over to the rows after it.
        If CInt(Me.GetCurrentColumnValue("Vrsta")) = 1 Then
            XrLabel4.Text = String.Empty
            XrLabel5.Text = String.Empty

            XrLabel1.Font = New Drawing.Font(XrLabel1.Font.FontFamily, XrLabel1.Font.Size, FontStyle.Bold)
            XrLabel2.Font = New Drawing.Font(XrLabel2.Font.FontFamily, XrLabel2.Font.Size, FontStyle.Bold)
            XrLabel3.Font = New Drawing.Font(XrLabel3.Font.FontFamily, XrLabel3.Font.Size, FontStyle.Bold)
            XrLabel4.Font = New Drawing.Font(XrLabel4.Font.FontFamily, XrLabel4.Font.Size, FontStyle.Bold)
            XrLabel5.Font = New Drawing.Font(XrLabel5.Font.FontFamily, XrLabel5.Font.Size, FontStyle.Bold)
            XrLabel6.Font = New Drawing.Font(XrLabel6.Font.FontFamily, XrLabel6.Font.Size, FontStyle.Bold)
        Else
            XrLabel1.Font = New Drawing.Font(XrLabel1.Font.FontFamily, XrLabel1.Font.Size, FontStyle.Regular)
            XrLabel2.Font = New Drawing.Font(XrLabel2.Font.FontFamily, XrLabel2.Font.Size, FontStyle.Regular)
            XrLabel3.Font = New Drawing.Font(XrLabel3.Font.FontFamily, XrLabel3.Font.Size, FontStyle.Regular)
            XrLabel4.Font = New Drawing.Font(XrLabel4.Font.FontFamily, XrLabel4.Font.Size, FontStyle.Regular)
            XrLabel5.Font = New Drawing.Font(XrLabel5.Font.FontFamily, XrLabel5.Font.Size, FontStyle.Regular)
            XrLabel6.Font = New Drawing.Font(XrLabel6.Font.FontFamily, XrLabel6.Font.Size, FontStyle.Regular)

            ' FormatNumber's second argument is the number of digits after the decimal point.
            ' Label text that is not numeric makes FormatNumber throw.
            XrLabel4.Text = FormatNumber(XrLabel4.Text, gK)
            XrLabel5.Text = FormatNumber(XrLabel5.Text, gZ)
        End If

    End Sub

    Private Sub DataBase()


    End Sub

    Private Sub Resursi()

        Dim s As String = ""

        ' Every part ends with vbNewLine, so the block prints as four lines, with the ZIP code and
        ' city sharing the third.
        s = GetFirma.FirmaIme & vbNewLine
        s = s & GetFirma.Adresa & vbNewLine
        s = s & GetFirma.ZIP & " " & GetFirma.GradIme & vbNewLine
        s = s & GetFirma.DrzavaIme & vbNewLine
        txtFirma.Text = s

        txtRBr.Text = LR(481, -1)
        txtNaziv.Text = LR(336, -1)
        txtJM.Text = LR(1073, -1)
        txtCijena.Text = LR(922, -1)
        txtKol.Text = LR(929, -1)
        txtIznos.Text = LR(709, -1)


        Dim red As DataRow = classBuildPonudeZag.LoadPonuda(MyPonudaID)
        ' When no offer row is returned, the company block and captions are already set, but the
        ' title, note and footer keep their designer values.
        If red Is Nothing Then Exit Sub

        txtTitle.Text = CStr(red("PON_NAZIV"))
        txtSubTitle.Text = LR(1525, -1) & ": " & red("PON_BROJ") & "   " & LR(261, -1) & ": " & red("PON_DATUM")

        txtNapomena.Text = CStr(red("PON_NAPOMENA"))

        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            ' The surname is cut to its first letter, so a surname starting with K prints as "K.
            ' ", followed by the current date and time.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub


End Class
