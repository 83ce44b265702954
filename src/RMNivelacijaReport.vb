' Builds a price-level report from a dataset fetched from the CloudRM web service, signed in with
' the auto-login user and password. A valid header ID requests the report for that document with a
' sort string built by EncryptString; ZagID of -1 instead requests the report by date and
' warehouse. The warehouse row from the cached table supplies the SKL_VPC flag, which picks the
' subtitle and the decimal places of the price columns. All labels come from LR resource lookups,
' and the footer comes from FixedResursi.
Imports System.Data
Imports System
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraEditors
Public Class RMNivelacijaReport
    Public Sub New(ByVal ZagID As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Sklad As Short, ByVal MySort As String)
        MyBase.New()
        '
        ' Required for Windows Form Designer support
        '
        Me.InitializeComponent()
        ' Overwritten by the service result, so this instance is only a placeholder.
        Dim ds As New DataSet("Izvjestaji1")

        Dim p_officeCloud As New CloudRM.CloudRMClient()
        Dim gMsg As String = String.Empty
        p_officeCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        p_officeCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        p_officeCloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim tSort As String = ""
        Dim tDecryptString As String = ""
        If ZagID <> -1 Then
            tDecryptString = ""
            ' Whatever EncryptString leaves in tDecryptString through its second argument is put
            ' in front of the encrypted sort string.
            tSort = EncryptString(MySort, tDecryptString)
            tSort = tDecryptString + tSort
        End If
        Dim pVPC As Short
        Dim pRowSklad As DataRow
        ' If the warehouse is not in the cache, pVPC stays 0 and the warehouse name stays blank.
        pRowSklad = classSklad.cacheSklad.Rows.Find(Sklad)
        If Not pRowSklad Is Nothing Then
            pVPC = System.Convert.ToInt16(NullToNula(pRowSklad("SKL_VPC")))
        End If
        Try
            If ZagID <> -1 Then
                ds = p_officeCloud.Report_Nivelacija(gFirmaGUID, ZagID, tSort)
            Else
                ds = p_officeCloud.Report_FaktureZPC(gFirmaGUID, DatDok, Sklad)
            End If
            p_officeCloud.Close()
            If Not String.IsNullOrEmpty(gMsg) Then
                WarningMessage(gMsg)
                Exit Sub
            End If
        Catch ex As Exception
            ' Abort is used because Close on a faulted WCF channel would throw again.
            p_officeCloud.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try
        Me.RmIzvjestaji1.Tables.Clear()
        ' A copy is needed because a DataTable that already belongs to ds cannot be added to a
        ' second DataSet.
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()
        If ZagID <> -1 Then
            Me.txtDok.Text = Dok
            Me.lblStanje.Text = LR(921, -1)
        Else
            ' Month and day are not zero-padded, so month 3, day 5 gives a number ending in -3-5.
            Me.txtDok.Text = "N" & "-" & Year(DatDok) & "-" & Month(DatDok) & "-" & DateAndTime.Day(DatDok)
            Me.lblStanje.Text = LR(929, -1)
        End If
        Me.txtDatDok.Text = FormatDateTime(DatDok, DateFormat.ShortDate)
        Me.txtSklad.Text = CType(Sklad, String)
        If Not pRowSklad Is Nothing Then
            Me.txtSkladnaziv.Text = pRowSklad("SKL_NAZIV")
        End If
        FixedResursi()
        Me.txtTitle.Text = LR(1330, -1).ToUpper
        If pVPC = 1 Then
            Me.txtSubTitle.Text = LR(1319, -1)
        Else
            Me.txtSubTitle.Text = LR(1320, -1)
        End If
        Me.lblProdavnica.Text = LR(1041, -1) + ":"
        Me.lblBroj.Text = LR(369, -1) + ":"
        Me.lblDatum.Text = LR(261, -1) + ":"

        Me.lblSifra.Text = LR(181, -1)
        Me.lblkatBr.Text = LR(340, -1)

        Me.lblNaziv.Text = LR(336, -1)
        Me.lblJM.Text = LR(338, -1)


        Me.lblKnjigCijena.Text = LR(1351, -1)
        Me.lblStaraCijena.Text = LR(1317, -1)
        Me.lblNovaCijena.Text = LR(1318, -1)

        Me.lblEfekat.Text = LR(3043, -1)

        Me.lblEfekatUkupno.Text = LR(557, -1)

        Me.lblEfekatPromjenaCijene.Text = LR(3044, -1)
        Me.lblEfekatPopust.Text = LR(3045, -1) + "/ " + LR(3121, -1)

        Me.lblPorez.Text = LR(823, -1)

        Me.lblMarza.Text = LR(1035, -1)

        Me.lblSastavio.Text = LR(1331, -1)
        ' With gK = 2 this gives {0:n2}: two decimals with group separators.
        Me.fldStanje.DataBindings(0).FormatString = "{0:n" + gK.ToString + "}"
        ' Warehouses without the SKL_VPC flag keep the designer's price formats.
        If pVPC = 1 Then
            Me.fldKnjigCijena.DataBindings(0).FormatString = "{0:n" + gZ.ToString + "}"
            Me.fldStaraCijena.DataBindings(0).FormatString = "{0:n" + gZ.ToString + "}"
            Me.fldNovaCijena.DataBindings(0).FormatString = "{0:n" + gZ.ToString + "}"
        End If

    End Sub
    Private Sub FixedResursi()
        Me.txtMojaFirma.Text = GetFirma().FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright.ToString
        ' The firm setting adds the print time after the user's first name and surname initial.
        If GetFirma().DatumNaDokumentima Then
            Me.txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". " & Now()
        Else
            Me.txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) + ". "
        End If

    End Sub
End Class
