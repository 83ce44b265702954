' Builds a sales/purchase turnover report by fetching its data as bytes from a cloud web service
' and binding it to the report layout. The constructor picks one of three service calls from the
' report kind and the per-day flag, then turns the bytes into a DataSet, either unzipped or read
' as XML. It then filters the rows by the chosen units and, for non-daily runs, by order numbers,
' and builds a grouped payment-method table. Finally it sets localized captions and binds a copy
' of the result. A footer event computes the overall margin percentage from the band summaries.
Imports System.ServiceModel
Imports System.IO
Imports System.Text

Public Class RMPrometFakturaReport
    Sub New(ByVal ReportName As RMPrometFakturaReport.ReportName, _
            ByVal OdDat As Date, _
            ByVal DoDat As Date, _
            ByVal NizPartnera As String, _
            ByVal NizSkladista As String, _
            ByVal NizNaloga As String, _
            ByVal NizObrJed As String, _
            ByVal isFakture As Boolean, _
            ByVal DnevnaObrada As Short, _
            ByVal samoFiskalizirani As Short, _
            Optional poDanima As Boolean = False, _
            Optional ByVal bSin As Boolean = False, _
            Optional isPrimalac As Boolean = False _
            )
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Dim ErrorMessage As String = String.Empty
        Dim EncNizNaloga = String.Empty


        ' Only NizNaloga is encrypted for the service; the plain value is still used below to
        ' build the local row filter.
        EncNizNaloga = EncryptString(NizNaloga, ErrorMessage)
        ' Any error text from encryption is put in front of the encrypted value, so it travels to
        ' the service inside the same argument.
        EncNizNaloga = ErrorMessage & EncNizNaloga

        Dim DS As New DataSet
        Dim ErM As String = ""

        ' The client logs in with the global auto-login credentials, and its endpoint is looked up
        ' by service name, so one build can target different servers.
        Dim cpm As New CloudRMServisi3.CloudRMServisi3Client
        With cpm
            .ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            .ClientCredentials.UserName.Password = gAutoLoginPassword
            .Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

            Dim Razdvojiti As Boolean = False
            Dim myReportByte As Byte() = Nothing

            Try
                ' The three report kinds map to three service methods; PrometFakturaFU and
                ' PrometFaktura share a method and differ only in captions and isFakture, while
                ' poDanima chooses the per-day variant.
                If ReportName = ReportName.PrometKalkulacija Then
                    myReportByte = .Report_PrometKalkulacijaByte(gFirmaGUID, OdDat, DoDat, NizPartnera, NizSkladista, EncNizNaloga, NizObrJed, True, DnevnaObrada, Razdvojiti, ErM)
                Else
                    If Not poDanima Then
                        myReportByte = .Report_PrometFakturaByte(gFirmaGUID, OdDat, DoDat, NizPartnera, NizSkladista, EncNizNaloga, NizObrJed, isFakture, DnevnaObrada, samoFiskalizirani, Razdvojiti, ErM)
                    Else
                        myReportByte = .Report_PrometFakturaByte_PoDanima(gFirmaGUID, OdDat, DoDat, NizPartnera, NizSkladista, EncNizNaloga, NizObrJed, isFakture, DnevnaObrada, samoFiskalizirani, Razdvojiti, ErM)
                    End If
                End If
                ' The channel is closed before the result is handled; the catch blocks call Abort
                ' instead, because a channel that failed cannot be closed normally.
                .Close()
                If Not String.IsNullOrEmpty(ErM) Then
                    ' Messages starting with "TIME:" are only shown in a notepad and the report
                    ' still builds; any other message is shown as a warning and the constructor
                    ' returns with no data bound.
                    If ErM.StartsWith("TIME:") Then
                        MyNotePad(ErM)
                    Else
                        WarningMessage(ErM)
                        Return
                    End If
                End If

                If myReportByte IsNot Nothing Then
                    Using ms = New MemoryStream(myReportByte)
                        ' When Razdvojiti is set the bytes hold a zipped payload; otherwise they
                        ' are plain DataSet XML.
                        If Razdvojiti Then
                            DS = UnZip_MS_HDD(ms)
                        Else
                            DS.ReadXml(ms)
                        End If
                    End Using
                End If

                ' The value 2 is PrometKalkulacija. Users whose Profit right is below 1 get
                ' purchase value, margin value and margin percent set to zero, so cost data never
                ' reaches the layout. The per-day data has no MARZAPOS column.
                If ReportName <> 2 AndAlso GetUser.UserRights(gFirmaGUID).Profit < 1 Then
                    For c = 0 To DS.Tables(0).Rows.Count - 1
                        DS.Tables(0).Rows(c)("NV") = 0D
                        DS.Tables(0).Rows(c)("MV") = 0D
                        If poDanima = False Then DS.Tables(0).Rows(c)("MARZAPOS") = 0D
                    Next
                    DS.AcceptChanges()
                End If


            Catch ex As System.Net.WebException
                .Abort()
                GlobalWebServiceMessage()
                Exit Sub
            Catch ex As Exception
                .Abort()
                GlobalServiceMessage("RMPrometFakturaReport", ex.ToString)
                ErM = ex.ToString
                Exit Sub
            End Try
        End With

        Dim reportHelper As New DataSetHelper
        Dim relacija As String = ""
        Dim nizrel As New StringBuilder
        ' Builds a filter expression, for example units "1,3" with orders "10,20" and DnevnaObrada
        ' 0 give "(OJ_PLUKASE=1 OR OJ_PLUKASE=3) AND (RMZ_VN=10 OR RMZ_VN=20)".
        For Each prometObrJed As String In NizObrJed.Split(",")
            If nizrel.Length = 0 Then nizrel.Append("(OJ_PLUKASE=" + prometObrJed.ToString) Else nizrel.Append(" OR OJ_PLUKASE=" + prometObrJed.ToString)
        Next
        nizrel.Append(")")
        relacija = nizrel.ToString
        nizrel.Clear()
        If DnevnaObrada = 0 Then
            For Each prometNal As String In NizNaloga.Split(",")
                If nizrel.Length = 0 Then nizrel.Append(" AND (RMZ_VN=" + prometNal.ToString) Else nizrel.Append(" OR RMZ_VN=" + prometNal.ToString)
            Next
            nizrel.Append(")")
            relacija += nizrel.ToString
        End If

        ' Per-day data is used without this filter.
        If poDanima = True Then relacija = ""

        Dim dtAll As New DataTable
        Dim dtNacinP As New DataTable

        ' The table names given here are the names that later code uses to find these tables in
        ' DS.
        dtAll = reportHelper.SelectInto("PrometFakturaDT", DS.Tables(0), "", relacija, "RBR")

        If ReportName <> 2 Then
            ' Payment methods are summed per method; PrometKalkulacija has no payment table, which
            ' is why every later use of it checks for report kind 2.
            dtNacinP = reportHelper.SelectGroupByInto("NacinPlacanja", DS.Tables(1), "NACINPLACANJA,SUM(UPLATA) UPLATA", relacija, "NACINPLACANJA")
        End If

        ' The raw service tables are replaced by the filtered ones, so DS now holds one or two
        ' tables.
        DS.Tables.Clear()

        DS.Tables.Add(dtAll)
        If ReportName <> 2 Then DS.Tables.Add(dtNacinP)
        DS.AcceptChanges()

        Select Case reportName
            Case ReportName.PrometFakturaFU
                lblPartner.Text = LR(495) 'Kupac
                If isFakture Then txtTitle.Text = String.Format("{0}-{1}", LR(1490), LR(604)) Else txtTitle.Text = LR(76)
                lblBF.Text = "BF"
                lblPopust.Text = String.Format("{0} {1}", LR(1077), LR(1308))
                lblSubTitle2.Text = ""
            Case ReportName.PrometFaktura
                lblPartner.Text = LR(495) 'Kupac
                If isFakture Then txtTitle.Text = LR(1666) Else txtTitle.Text = LR(76)
                lblBF.Text = "BF"
                lblPopust.Text = String.Format("{0} {1}", LR(1077), LR(1308))
                lblSubTitle2.Text = String.Format("{0}/{1}: {2}", LR(1040), LR(1041), NizSkladista)
            Case ReportName.PrometKalkulacija
                txtTitle.Text = LR(1668)
                lblPartner.Text = LR(497)
                lblBF.Text = LR(1003)
                lblPopust.Text = LR(1205)
                lblSubTitle2.Text = String.Format("{0}/{1}: {2}", LR(1040), LR(1041), NizSkladista)
        End Select

        FixedResursi()
        txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDat, DateFormat.ShortDate), LR(609), FormatDateTime(DoDat, DateFormat.ShortDate))
        lblRBR.Text = LR(481)
        lblDok.Text = LR(444)
        lblDatDok.Text = LR(445) ' "Datum dok"
        lblNalog.Text = LR(489)
        lblNV.Text = LR(741)
        lblMarza.Text = String.Format("{0} {1}", LR(1035), LR(1308)) ' "Marža %"
        lblVPV.Text = LR(1209)
        lblPorez.Text = String.Format("{0} {1}", LR(823), LR(1308)) ' "Porez %"
        lblMPV.Text = LR(1210)
        lblTotal.Text = LR(557)

        Dim opis As String = ""
        If ReportName = ReportName.PrometFaktura Then
            ' When the goods recipient is wanted, PARTNER is overwritten with the trimmed
            ' recipient description, but only in rows where that description is not empty.
            If isPrimalac Then
                If poDanima = False Then
                    lblPartner.Text = LR(686) 'Primalac robe
                    For R = 0 To DS.Tables("PrometFakturaDT").Rows.Count - 1
                        opis = NullToPrazno(DS.Tables("PrometFakturaDT").Rows(R)("RMZ_PRIMALACOPIS")).Trim
                        If opis <> "" Then
                            DS.Tables("PrometFakturaDT").Rows(R)("PARTNER") = opis
                        End If
                    Next
                    DS.Tables("PrometFakturaDT").AcceptChanges()
                End If
            End If
        End If

        ' A copy is bound so that DS can be disposed at the end of the constructor.
        Me.DataSource = DS.Tables("PrometFakturaDT").Copy
        Me.DataMember = "PrometFakturaDT"


        If ReportName <> 2 Then
            Dim temp As String = ""

            Dim lija As String = "Rekapitulacija načina plaćanja" & vbNewLine
            ' Each line pads "method:" to 20 characters and right-aligns the two-decimal sum in
            ' 33, so every row lines up in a fixed-width block of 53 characters.
            For R = 0 To DS.Tables("NacinPlacanja").Rows.Count - 1
                temp = DS.Tables("NacinPlacanja").Rows(R)("NACINPLACANJA") & ":"
                lija += temp.PadRight(20)

                temp = FormatNumber(NullToNula(DS.Tables("NacinPlacanja").Rows(R)("UPLATA")), 2)
                lija += temp.PadLeft(33) & vbNewLine
            Next

            lblNacinPlacanja.Text = lija
        Else
            lblNacinPlacanja.Text = ""
        End If

        ' bSin hides the Detail band, so only the header and footer bands print.
        If bSin Then Detail.Visible = False

        DS.Dispose()
    End Sub
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = String.Format("{0} {1}. {2}", GetUser.Ime, Strings.Left(GetUser.Prezime, 1), Now)
        Else
            txtUser.Text = String.Format("{0} {1}. ", GetUser.Ime, Strings.Left(GetUser.Prezime, 1))
        End If

    End Sub
    ''' <summary>
    ''' The numeric values matter, because the constructor compares against the literal 2 for
    ''' PrometKalkulacija.
    ''' </summary>
    Enum ReportName As Short
        PrometFakturaFU = 0
        PrometFaktura = 1
        PrometKalkulacija = 2
    End Enum
    
    ''' <summary>
    ''' The total margin percent is the sum of margins divided by the sum of purchase values times
    ''' 100, for example 250 over 1000 gives 25. A zero purchase total shows 0, since Decimal
    ''' division by zero would throw.
    ''' </summary>
    Private Sub ReportFooter_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles ReportFooter.BeforePrint
        Dim nv = CType(fldNVT.Summary.GetResult, Decimal)
        Dim marza = CType(fldMarzaT.Summary.GetResult, Decimal)

        If nv = 0 Then
            lblMarzaPosT.Text = FormatNumber(0, 0)
        Else
            lblMarzaPosT.Text = FormatNumber((marza / nv) * 100, 0)
        End If

    End Sub

End Class
