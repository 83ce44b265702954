' Builds a report of quantities, values and margins from data fetched from the CloudRMServisi3
' service. The constructor sends the filter parameters to Report_RealizacijeRazno and turns the
' returned bytes (zipped or plain XML) into a DataSet. It then removes unused group header bands,
' sets the captions and quantity formats, and binds the UlaziIzlazi table. Margin percentages are
' not summed row by row. Each of the five lblMarzaPos labels keeps its own NV and MARZA running
' totals through its summary events, and the report footer divides the footer summaries the same
' way.
Imports System.Math
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.IO
Imports System.Data.SqlClient
Imports System.ServiceModel

Partial Public Class RMRealizacijaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' All the work runs in the constructor. A rejected or failed service call returns early with
    ''' the hourglass cleared and no data source set.
    ''' </summary>
    Public Sub New(ByVal DSSource As DataSet, ByVal GrupnaPolja As String, _
          ByVal KontrolnoPolje As Short, _
          ByVal OdDatum As Date, ByVal DoDatuma As Date, _
          ByVal DnevnaObrada As Boolean, _
          ByVal sintetikaAnalitika As Short, _
          ByVal ProizvUvoznik As Byte, ByVal ObrJedPrimalac As Byte, _
          ByVal VrstaJM As Short)
        '---------------------------------------------------------------
        Me.InitializeComponent()
        SetHourGlass(True)

        '-----------------------------------------
        Dim bZIPovano As Boolean = False
        ' Filled only by the service call. If the service returns Nothing, dsKonacni stays an
        ' empty DataSet.
        Dim bytearrayZIP() As Byte
        Dim sPoruka As String = ""

        Dim dsKonacni As New DataSet
        '-----------------------------------------
        Dim CRM As New CloudRMServisi3.CloudRMServisi3Client
        '-----------------------------------------
        CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials and endpoint must be set before the first call. The address is looked up by
        ' the name CloudRMServisi3.
        CRM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try
            ' sPoruka and bZIPovano are read after the call as the service's message and its
            ' compression flag.
            bytearrayZIP = CRM.Report_RealizacijeRazno(gFirmaGUID, DSSource, OdDatum, DoDatuma, GrupnaPolja, KontrolnoPolje, BooleanUBit(DnevnaObrada), False, ProizvUvoznik, ObrJedPrimalac, gLanguage, VrstaJM, 0, sPoruka, bZIPovano)
            ' The client is closed right after a successful call. The Catch blocks use Abort
            ' instead, because a faulted WCF channel cannot be closed gracefully.
            CRM.Close()

            If Not String.IsNullOrEmpty(sPoruka) Then
                ' A message starting with "TIME:" is only shown in MyNotePad, and processing
                ' continues. Any other non-empty message is shown as a warning and ends the
                ' constructor before any band or binding is touched.
                If sPoruka.StartsWith("TIME:") Then
                    MyNotePad(sPoruka)
                Else
                    WarningMessage(sPoruka)
                    SetHourGlass(False)
                    Return
                End If
            End If

            If Not (bytearrayZIP Is Nothing) Then
                Dim MemStrim As New MemoryStream(bytearrayZIP)
                ' bZIPovano, set by the service, picks the decoding: compressed payloads go
                ' through UnZip_MS_HDD, and plain ones are read as DataSet XML from the same
                ' stream.
                If bZIPovano Then
                    dsKonacni = UnZip_MS_HDD(MemStrim)
                Else
                    dsKonacni.ReadXml(MemStrim)
                End If
                MemStrim.Dispose()
            End If

        Catch exC As CommunicationException
            CRM.Abort()
            ' Communication failures get the generic web service message. All other exceptions are
            ' reported with their full text under this report's name.
            GlobalWebServiceMessage()
            SetHourGlass(False)
            Exit Sub
        Catch ex As Exception
            CRM.Abort()
            GlobalServiceMessage("RMRealizacijaReport", ex.ToString)
            SetHourGlass(False)
            Exit Sub
        End Try
        '-----------------------------------------

        Dim br As Integer = GrupnaPolja.Split("|").GetLength(0)
        ' br counts the pipe-separated grouping fields, and the surplus headers are removed
        ' starting from GroupHeader5. For example, "A|B" gives br = 2, which removes GroupHeader5,
        ' 4 and 3 and keeps 1 and 2. Five or more fields keep all headers.
        Select Case br
            Case 0
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
                Bands.Remove(GroupHeader3)
                Bands.Remove(GroupHeader2)
                Bands.Remove(GroupHeader1)
            Case 1
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
                Bands.Remove(GroupHeader3)
                Bands.Remove(GroupHeader2)
            Case 2
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
                Bands.Remove(GroupHeader3)
            Case 3
                Bands.Remove(GroupHeader5)
                Bands.Remove(GroupHeader4)
            Case 4
                Bands.Remove(GroupHeader5)
        End Select

        ' When sintetikaAnalitika is 0, the detail rows are hidden and only the group and total
        ' bands print.
        If sintetikaAnalitika = 0 Then Detail.Visible = False
        '----------------------------------------------------------
        FixedResursi()

        lblValuta.Text = String.Format("({0})", GetFirma.DomVal)
        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(1118)
        lblKolicina.Text = LR(929)
        lblPDV.Text = LR(1970)
        lblPopust.Text = LR(1077)
        txtTitle.Text = LR(1037)
        lblMarza.Text = LR(1607)
        ' The caption is built from the first three characters of the resource text followed by ".
        ' %".
        lblMarzaPos.Text = LR(1035).Substring(0, 3) & ". %"
        ' KontrolnoPolje picks the value column heading: 1 and 2 have their own texts, and any
        ' other value uses the third.
        If KontrolnoPolje = 1 Then
            lblVrijednost.Text = LR(741)
        ElseIf KontrolnoPolje = 2 Then
            lblVrijednost.Text = LR(1401)
        Else
            lblVrijednost.Text = LR(2039)
        End If
        txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDatum, DateFormat.ShortDate), LR(609), FormatDateTime(DoDatuma, DateFormat.ShortDate))
        lblTotal.Text = LR(557)

        ' All six quantity fields, the detail and the five group levels, use the n format with gK
        ' as its precision. For example, gK = 2 shows 1234.5 as 1,234.50 under the current
        ' culture's separators.
        fldKolicina.DataBindings(0).FormatString = "{0:n" & CStr(gK) & "}"
        fldKolicinaG5.DataBindings(0).FormatString = "{0:n" & CStr(gK) & "}"
        fldKolicinaG4.DataBindings(0).FormatString = "{0:n" & CStr(gK) & "}"
        fldKolicinaG3.DataBindings(0).FormatString = "{0:n" & CStr(gK) & "}"
        fldKolicinaG2.DataBindings(0).FormatString = "{0:n" & CStr(gK) & "}"
        fldKolicinaG1.DataBindings(0).FormatString = "{0:n" & CStr(gK) & "}"

        ' A non-zero VrstaJM replaces the quantity caption. Values outside 1 to 4 keep the caption
        ' set earlier.
        If VrstaJM <> 0 Then
            Select Case VrstaJM
                Case 1
                    lblKolicina.Text = LR(778) & " " & LR(783)
                Case 2
                    lblKolicina.Text = LR(824) & " " & LR(783)
                Case 3
                    lblKolicina.Text = LR(1779)
                    ' The company with this exact JIB gets the fixed caption "m2" instead of the
                    ' resource text.
                    If GetFirma.JIB = "4202001540005" Then lblKolicina.Text = "m2"
                Case 4
                    lblKolicina.Text = LR(2038)
            End Select
        End If

        '==================================================
        Dim ij As Integer
        ' Users whose Profit right is below 1 see every MARZA zeroed before binding, so every
        ' margin percentage prints as 0. AcceptChanges marks the edited rows as unchanged.
        If GetUser.UserRights(gFirmaGUID).Profit < 1 Then
            For ij = 0 To dsKonacni.Tables(0).Rows.Count - 1
                dsKonacni.Tables(0).Rows(ij)("MARZA") = 0D
            Next
            dsKonacni.AcceptChanges()
        End If
        '==================================================
        DataSource = dsKonacni.Tables("UlaziIzlazi").Copy
        DataMember = "UlaziIzlazi"

        SetHourGlass(False)
        '---------------------------
        dsKonacni.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the header and footer texts. The user line is the first name plus the surname's
    ''' initial, and the current date and time are appended when the company's DatumNaDokumentima
    ''' flag is set.
    ''' </summary>
    Private Sub FixedResursi()
        '----------------------------------------------------------
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
        '----------------------------------------------------------
    End Sub


    '----------------------------------------------------------    
    Private Sub ReportFooter_BeforePrint(sender As Object, e As PrintEventArgs) Handles ReportFooter.BeforePrint
        '==========================================================================
        Dim _NVT As Decimal = CDec(fldNVT.Summary.GetResult)
        Dim _MARZAT As Decimal = CDec(fldMarzaT.Summary.GetResult)
        If _NVT = 0 Then
            lblMarzaPosT.Text = FormatNumber(0, 0)
        Else
            lblMarzaPosT.Text = FormatNumber((_MARZAT / _NVT) * 100, 0)
        End If
    End Sub

    '#### _lblMARZAPOS Pozicija 1 ############################ 
    Dim NV1 As Decimal = 0
    Dim MARZA1 As Decimal = 0

    ''' <summary>
    ''' Called when the label's summary range restarts, so that each range starts from zero.
    ''' </summary>
    Private Sub lblMarzaPos1_SummaryReset(sender As Object, e As EventArgs) Handles lblMarzaPos1.SummaryReset
        NV1 = 0 : MARZA1 = 0
    End Sub
    ''' <summary>
    ''' Adds each row's NV and MARZA as the report moves through the rows of the range.
    ''' </summary>
    Private Sub lblMarzaPos1_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblMarzaPos1.SummaryRowChanged
        NV1 += Convert.ToDecimal(GetCurrentColumnValue("NV"))
        MARZA1 += Convert.ToDecimal(GetCurrentColumnValue("MARZA"))
    End Sub
    ''' <summary>
    ''' A weighted margin, not an average of row percentages. For example, rows with NV 100/MARZA 10
    ''' and NV 300/MARZA 90 give 100 / 400 × 100 = 25, where averaging the row percentages would
    ''' give 20.
    ''' </summary>
    Private Sub lblMarzaPos1_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblMarzaPos1.SummaryGetResult
        If NV1 = 0 Then
            e.Result = FormatNumber(0, 0)
        Else
            e.Result = FormatNumber((MARZA1 / NV1) * 100, 0)
        End If
        ' Handled tells the report to print this result instead of computing its own summary.
        e.Handled = True
    End Sub

    '#### _lblMARZAPOS Pozicija 2 ############################ 
    Dim NV2 As Decimal = 0
    Dim MARZA2 As Decimal = 0

    Private Sub lblMarzaPos2_SummaryReset(sender As Object, e As EventArgs) Handles lblMarzaPos2.SummaryReset
        NV2 = 0 : MARZA2 = 0
    End Sub
    Private Sub lblMarzaPos2_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblMarzaPos2.SummaryRowChanged
        NV2 += Convert.ToDecimal(GetCurrentColumnValue("NV"))
        MARZA2 += Convert.ToDecimal(GetCurrentColumnValue("MARZA"))
    End Sub
    Private Sub lblMarzaPos2_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblMarzaPos2.SummaryGetResult
        If NV2 = 0 Then
            e.Result = FormatNumber(0, 0)
        Else
            e.Result = FormatNumber((MARZA2 / NV2) * 100, 0)
        End If
        e.Handled = True
    End Sub

    '#### _lblMARZAPOS Pozicija 3 ############################ 
    Dim NV3 As Decimal = 0
    Dim MARZA3 As Decimal = 0

    Private Sub lblMarzaPos3_SummaryReset(sender As Object, e As EventArgs) Handles lblMarzaPos3.SummaryReset
        NV3 = 0 : MARZA3 = 0
    End Sub
    Private Sub lblMarzaPos3_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblMarzaPos3.SummaryRowChanged
        NV3 += Convert.ToDecimal(GetCurrentColumnValue("NV"))
        MARZA3 += Convert.ToDecimal(GetCurrentColumnValue("MARZA"))
    End Sub
    Private Sub lblMarzaPos3_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblMarzaPos3.SummaryGetResult
        If NV3 = 0 Then
            e.Result = FormatNumber(0, 0)
        Else
            e.Result = FormatNumber((MARZA3 / NV3) * 100, 0)
        End If
        e.Handled = True
    End Sub

    '#### _lblMARZAPOS Pozicija 4 ############################ 
    Dim NV4 As Decimal = 0
    Dim MARZA4 As Decimal = 0

    Private Sub lblMarzaPos4_SummaryReset(sender As Object, e As EventArgs) Handles lblMarzaPos4.SummaryReset
        NV4 = 0 : MARZA4 = 0
    End Sub
    Private Sub lblMarzaPos4_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblMarzaPos4.SummaryRowChanged
        NV4 += Convert.ToDecimal(GetCurrentColumnValue("NV"))
        MARZA4 += Convert.ToDecimal(GetCurrentColumnValue("MARZA"))
    End Sub
    Private Sub lblMarzaPos4_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblMarzaPos4.SummaryGetResult
        If NV4 = 0 Then
            e.Result = FormatNumber(0, 0)
        Else
            e.Result = FormatNumber((MARZA4 / NV4) * 100, 0)
        End If
        e.Handled = True
    End Sub

    '#### _lblMARZAPOS Pozicija 5 ############################     
    Dim NV5 As Decimal = 0
    Dim MARZA5 As Decimal = 0

    Private Sub lblMarzaPos5_SummaryReset(sender As Object, e As EventArgs) Handles lblMarzaPos5.SummaryReset
        NV5 = 0 : MARZA5 = 0
    End Sub
    Private Sub lblMarzaPos5_SummaryRowChanged(sender As Object, e As EventArgs) Handles lblMarzaPos5.SummaryRowChanged
        NV5 += Convert.ToDecimal(GetCurrentColumnValue("NV"))
        MARZA5 += Convert.ToDecimal(GetCurrentColumnValue("MARZA"))
    End Sub
    Private Sub lblMarzaPos5_SummaryGetResult(sender As Object, e As SummaryGetResultEventArgs) Handles lblMarzaPos5.SummaryGetResult
        ' As in the other positions, a range whose NV totals 0 prints 0 rather than dividing by
        ' zero.
        If NV5 = 0 Then
            e.Result = FormatNumber(0, 0)
        Else
            e.Result = FormatNumber((MARZA5 / NV5) * 100, 0)
        End If
        e.Handled = True
    End Sub

End Class
