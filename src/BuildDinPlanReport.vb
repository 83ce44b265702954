''' <summary>
''' Builds a timeline report for one offer: the constructor fills the title and user text from the
''' offer header, then fetches the schedule dataset from the CloudBuild service. The MINMAX table
''' gives the earliest and latest dates, from which a units-per-day scale over the band width is
''' derived. Before each detail row prints, its bar is placed and sized from its start and end dates
''' using that shared scale and minimum date.
''' </summary>
Public Class BuildDinPlanReport
    Dim MyPonudaID As Integer
    Dim MyScaleConst As Integer = 1089 'pretpostavljena širina trake u izvještaju
    Dim MyScale As Double = 0
    ''' <summary>
    ''' Both bounds default to today, so without a MINMAX row the span is zero days and the scale
    ''' stays 0.
    ''' </summary>
    Dim MyMinDate = FMDT(Now, DateFormat.ShortDate)
    Dim MyMaxDate = FMDT(Now, DateFormat.ShortDate)

    Sub New(PonudaID As Integer)
        InitializeComponent()
        MyPonudaID = PonudaID
        Resursi()
        DataBase()
    End Sub

    Private Sub Resursi()
        Dim rw As DataRow = classBuildPonudeZag.LoadPonuda(MyPonudaID)
        ' If the offer is not found, the title and user fields keep their designed text.
        If rw Is Nothing Then Exit Sub
        txtTitle.Text = rw("PON_NAZIV")
        txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

    Private Sub DataBase()
        Dim s As New DataSet
        Dim CloudBuild As New CloudBuild.CloudBuildClient
        CloudBuild.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudBuild.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudBuild.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBuild"))

        Dim SQLError As String = String.Empty
        Try
            s = CloudBuild.DinPlan_PopulateSC(gFirmaGUID, MyPonudaID, gK, SQLError)
            CloudBuild.Close()

            ' A service-reported error is only shown as a warning; the returned data is still
            ' bound.
            If Not String.IsNullOrWhiteSpace(SQLError) Then
                WarningMessage(SQLError)
            End If
        Catch ex As System.Net.WebException
            CloudBuild.Abort()
            GlobalServiceMessage("BuildDinPlanReport", ex.ToString)
            Exit Sub
        Catch ex As Exception
            CloudBuild.Abort()
            WarningMessage(SQLError & " " & ex.ToString)
            Exit Sub
        End Try

        If s.Tables.Contains("MINMAX") AndAlso s.Tables("MINMAX").Rows.Count > 0 Then
            MyMinDate = s.Tables("MINMAX").Rows(0)("MMIN")
            MyMaxDate = s.Tables("MINMAX").Rows(0)("MMAX")
        End If

        Dim UkupnaBazaUDanima As Integer = 0

        UkupnaBazaUDanima = DateDiff(DateInterval.Day, MyMinDate, MyMaxDate)

        ' Avoids division by zero; with scale 0 every bar gets zero width.
        If UkupnaBazaUDanima = 0 Then
            MyScale = 0
        Else
            ' For example, a 100-day span gives 10.89 units per day.
            MyScale = MyScaleConst / UkupnaBazaUDanima
        End If


        XrPocetak.Text = MyMinDate
        XrKraj.Text = MyMaxDate

        ' Quarter marks: for 100 days these are the minimum date plus 25, 50 and 75 days, and
        ' XrDani shows 25.
        xrLeft.Text = DateAdd(DateInterval.Day, UkupnaBazaUDanima * 1 / 4, MyMinDate)
        xrMid.Text = DateAdd(DateInterval.Day, UkupnaBazaUDanima * 2 / 4, MyMinDate)
        xrRight.Text = DateAdd(DateInterval.Day, UkupnaBazaUDanima * 3 / 4, MyMinDate)
        XrDani.Text = CInt(UkupnaBazaUDanima / 4)

        DataSource = s
        s.Dispose()
    End Sub

    Private Sub XrStavka_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrStavka.BeforePrint
        Try
            XrStavka2.LocationF = New Point(0, 0)
            XrStavka2.SizeF = New Size(1089, 12)
            XrStavka.Text = ""
            Dim _Pocetak As Date = Me.GetCurrentColumnValue("Din_Pocetak")
            Dim _Kraj As Date = Me.GetCurrentColumnValue("Din_Kraj")
            ' For example, a start 20 days after the minimum, lasting 10 days at scale 10.89,
            ' gives x about 218 and width about 109.
            Dim xx As Double = DateDiff(DateInterval.Day, MyMinDate, _Pocetak) * MyScale
            Dim yy As Double = DateDiff(DateInterval.Day, _Pocetak, _Kraj) * MyScale

            XrStavka.LocationF = New Point(xx, 0)
            XrStavka.SizeF = New Size(yy, 12)
        Catch ex As Exception
            XrStavka.LocationF = New Point(0, 0)
            XrStavka.SizeF = New Size(0, 12)
        End Try
    End Sub
End Class
