' A report that loads a calculation document, prepares its rows and prints them with per-group
' totals. The constructor either uses the DataSet it is given or fetches one from the CloudRM
' service, sending the sort text encrypted. It then writes a margin percentage into every row. For
' wholesale and production kinds it replaces the partner and accompanying-document columns with
' data from the source warehouse. Finally it binds a copy of the "RobnoTablica" table to
' RmIzvjestaji1. While the report prints, each value label's BeforePrint computes price times
' quantity and its AfterPrint adds the printed figure to a running total. GroupFooter1 prints
' those totals and then clears them, and a flag suppresses one page header at a time.
Partial Public Class ObrazacKCM
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Starts True, so the first PageHeader_BeforePrint cancels the first page header.
    ''' </summary>
    Protected bPageBreak As Boolean = True
    ''' <summary>
    ''' Running group totals, filled by the AfterPrint handlers and cleared in
    ''' GroupFooter1_AfterPrint.
    ''' </summary>
    Protected decTotalZav As Decimal = 0
    Protected decTotalFV As Decimal = 0
    Protected decTotalFVNeto As Decimal = 0

    Friend WithEvents RmIzvjestaji1 As RMIzvjestaji
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSkladiste As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatumfakture As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFaktura As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObrJed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDatum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDPO As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblObrazac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKontrolisao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblKreirao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldUlaz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldFC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldNC As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZavisniV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents fldZavisni As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblZavisniSuma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFVSuma As DevExpress.XtraReports.UI.XRLabel

    Public Sub New(ByVal sourceDS As DataSet, ByVal RMZ_ID As Integer, ByVal mySort As String, ByVal myVD As VrsteDokumenata, ByVal PodVD As String, Optional ByVal isBarKod As Int16 = 0, Optional ByVal Prij_saSkladID As Integer = 0)
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Any early Return below leaves the constructor with no labels set and no data bound.
        Dim myDS As New DataSet("Izvjestaji1")
        If sourceDS Is Nothing Then
            Dim strError As String = ""
            Dim myService As New CloudRM.CloudRMClient
            myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            myService.ClientCredentials.UserName.Password = gAutoLoginPassword
            myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Dim myString As String = String.Empty
            ' The sort expression is sent encrypted, with myString placed in front of the
            ' encrypted text.
            Dim mySortEncrypted As String = EncryptString(mySort, myString)
            mySortEncrypted = myString + mySortEncrypted

            Try
                myDS = myService.PrintReportsKalkulacija(gFirmaGUID, RMZ_ID, mySortEncrypted, PodVD, strError)
                ' A non-empty error text only produces a warning; any data that came back is still
                ' used.
                If Not String.IsNullOrEmpty(strError) Then
                    WarningMessage(strError)
                End If
                ' The channel is closed before the empty-result check, so it is closed whether or
                ' not the report returns here.
                myService.Close()
                If myDS Is Nothing OrElse myDS.Tables.Count = 0 Then Return
            Catch ex As Exception
                ' On an exception the channel is aborted rather than closed, since a faulted WCF
                ' channel cannot be closed normally.
                myService.Abort()
                GlobalServiceMessage("ObrazacKCV_LReport", ex.ToString)
                Return
            End Try
        Else
            myDS = sourceDS
        End If

        lblDatum.Text = LR(261)
        lblObrJed.Text = LR(932) & ":"
        lblFaktura.Text = LR(1276)
        lblDatumfakture.Text = LR(261)
        lblDPO.Text = LR(933)
        lblValuta.Text = LR(710)
        ' The decimal places come from gK and gNC; for example, gNC = 2 gives the format "{0:n2}".
        fldUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldFC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        fldNC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        ' The warehouse header is looked up from the first row only, when the result table has
        ' rows. The same header text is then written on each pass of the loop
        ' below.
        Dim myRow As DataRow = Nothing
        If myDS.Tables(0).Rows.Count > 0 Then
            myRow = classSklad.cacheSklad.Rows.Find(myDS.Tables(0).Rows(0).Item("RMZ_SKLADISTE"))
        End If
        Dim myI As Integer
        Dim myM As Decimal = 0
        For myI = 0 To myDS.Tables(0).Rows.Count - 1
            If Not myRow Is Nothing Then
                txtSkladiste.Text = myRow.Item("SKL_ID") & "-" & NullToPrazno(myRow.Item("SKH_NAZIV")) & " " & NullToPrazno(myRow.Item("SKH_ADRESA")) & ", " & NullToPrazno(myRow.Item("G_GRADIME")) & ", " & NullToPrazno(myRow.Item("SKH_TEL")) & " JIB:" & NullToPrazno(myRow.Item("SKH_JIB"))
            End If
            ' A zero RMS_NC yields 100 instead of dividing by zero. Otherwise the margin is
            ' RMS_MARZA / RMS_NC * 100; for example, 15 / 60 * 100 gives 25, which is written as
            ' "25.00% ".
            If myDS.Tables(0).Rows(myI).Item("RMS_NC") = 0D Then
                myM = 100
            Else
                myM = myDS.Tables(0).Rows(myI).Item("RMS_MARZA") / myDS.Tables(0).Rows(myI).Item("RMS_NC") * 100
            End If
            ' The VDNaziv column is reused to carry the margin text for display.
            myDS.Tables(0).Rows(myI).Item("VDNaziv") = FormatNumber(myM, 2) & "% "
        Next
        ' Marks the edited rows as unchanged so the data is treated as unmodified.
        myDS.AcceptChanges()
        ' Built from Prij_saSkladID for every document kind, but read only in the case below, and
        ' disposed right after it.
        Dim myP As New classSklad(Prij_saSkladID)
        Select Case myVD
            ' For these kinds, the row's own document number and date become the accompanying
            ' document. The partner becomes the source warehouse's ID, name, address and JIB.
            Case VrsteDokumenata.VeleprodajnePrijenosnice, VrsteDokumenata.VeleprodajneKalkulacije, VrsteDokumenata.ProizvodneKalkulacije
                For myI = 0 To myDS.Tables(0).Rows.Count - 1
                    myDS.Tables(0).Rows(myI).Item("RMZ_DOKPRATECI") = myDS.Tables(0).Rows(myI).Item("RMZ_DOK")
                    myDS.Tables(0).Rows(myI).Item("RMZ_DATDOKPRATECI") = myDS.Tables(0).Rows(myI).Item("RMZ_DATDOK")
                    myDS.Tables(0).Rows(myI).Item("RMZ_PARTNER") = Prij_saSkladID & " - " & NullToPrazno(myP.SKH_Naziv) & ", " & NullToPrazno(myP.SKH_Adresa) & " JIB:" & NullToPrazno(myP.SKH_JIB)
                    myDS.Tables(0).Rows(myI).Item("PARTNERGRAD") = myP.SKH_GradIme
                Next
                myDS.AcceptChanges()
        End Select
        myP.Dispose()

        Me.RmIzvjestaji1.Tables.Clear()
        ' A copy is added because a DataTable already owned by myDS cannot be added to another
        ' DataSet. The copy also survives the Dispose that follows.
        RmIzvjestaji1.Tables.Add(myDS.Tables("RobnoTablica").Copy())
        myDS.Dispose()
        Call FixedResursi()
        ' Document kinds not listed here leave lblObrazac with its designed text.
        Select Case myVD
            Case VrsteDokumenata.MaloprodajneKalkulacije, VrsteDokumenata.MaloprodajnePrijenosnice
                lblObrazac.Text = "Obrazac KCM"
            Case VrsteDokumenata.VeleprodajneKalkulacije, VrsteDokumenata.VeleprodajnePrijenosnice
                lblObrazac.Text = "Obrazac KCV"
            Case VrsteDokumenata.ProizvodneKalkulacije, VrsteDokumenata.ProizvodnePrijenosnice
                lblObrazac.Text = ""
        End Select
        lblKreirao.Text = LR(1226)
        lblKontrolisao.Text = "Odgovorno lice"
    End Sub
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & ", " & GetFirma.GradIme & ", JIB:" & GetFirma.JIB & ", PIB:" & GetFirma.PIB
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        ' The current date and time are added after the user's name only when the company setting
        ' asks for it.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub


    Private Sub lblFV_AfterPrint(ByVal sender As Object, ByVal e As EventArgs) Handles lblFV.AfterPrint
        ' Parses the text that lblFV_BeforePrint just wrote, so the total uses the rounded,
        ' printed value.
        decTotalFV += Convert.ToDecimal(lblFV.Text)
    End Sub

    Private Sub lblZavisniV_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblZavisniV.BeforePrint
        Try
            ' Both label texts are converted implicitly. For example, 1.5 * 10 prints 15.00, and
            ' empty or non-numeric text throws and prints 0.00.
            lblZavisniV.Text = FormatNumber(fldZavisni.Text * fldUlaz.Text, 2)
        Catch ex As Exception
            lblZavisniV.Text = FormatNumber(0, 2)
        End Try
    End Sub

    Private Sub lblZavisniV_AfterPrint(ByVal sender As Object, ByVal e As EventArgs) Handles lblZavisniV.AfterPrint
        ' Adds to the total only when the printed text parses as a number.
        If IsNumeric(lblZavisniV.Text) Then
            decTotalZav += Convert.ToDecimal(lblZavisniV.Text)
        End If
    End Sub

    Private Sub lblFV_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblFV.BeforePrint
        Try
            ' Invoice value is the invoice price times the quantity received, rounded to two
            ' places.
            lblFV.Text = FormatNumber(fldFC.Text * fldUlaz.Text, 2)
        Catch ex As Exception
            lblFV.Text = FormatNumber(0, 2)
        End Try
    End Sub


    ''' <summary>
    ''' Runs after BeforePrint has shown the totals, so the next group starts from zero.
    ''' </summary>
    Private Sub GroupFooter1_AfterPrint(ByVal sender As Object, ByVal e As EventArgs) Handles GroupFooter1.AfterPrint
        decTotalZav = 0
        decTotalFV = 0
        decTotalFVNeto = 0
    End Sub

    Private Sub GroupFooter1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        ' Prints the sums built up by the detail rows of the current group.
        lblZavisniSuma.Text = FormatNumber(decTotalZav, 2)
        lblFVSuma.Text = FormatNumber(decTotalFV, 2)
    End Sub

    Private Sub XrPageBreak1_AfterPrint(ByVal sender As Object, ByVal e As EventArgs)
        ' Sets the flag again so the next PageHeader_BeforePrint cancels one header.
        bPageBreak = True
    End Sub

    Private Sub PageHeader_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PageHeader.BeforePrint
        ' Cancelling clears the flag, so only one header is skipped each time the flag is set.
        If bPageBreak Then
            bPageBreak = False
            e.Cancel = True
        End If
    End Sub

End Class
