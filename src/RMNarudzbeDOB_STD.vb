''' <summary>
''' Builds a printed report for one order document: the constructor fetches the order's rows from
''' the CloudRM service, fills the labels with localized text and the company's contact details,
''' and, depending on Vrsta, rewrites item codes or amounts. It then loads the table into
''' RmIzvjestaji1 as "RobnoTablica" and sets the number formats. myGK holds gK capped at 3.
''' </summary>
Public Class RMNarudzbeDOB_STD
    Dim myGK As Short
    Public Sub New(DokNaslov As String, ZagID As String, xSortBy As String, datum1 As Date, Optional Vrsta As Short = 0, Optional Valuta As String = "KM")
        InitializeComponent()
        Try
            Dim sMessage As String = ""
            Dim i As Integer
            Dim oArtikal As classArtikal = New classArtikal()
            Dim oPartnerii As New classPartneri()
            Dim oRtable As New DataTable
            Dim oRobno As New LineWin.CloudRM.CloudRMClient
            oRobno.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            oRobno.ClientCredentials.UserName.Password = gAutoLoginPassword
            oRobno.Endpoint.Address = New System.ServiceModel.EndpointAddress(LineWin.Get_BL_Service_URI("CloudRM"))
            If gK > 3 Then
                myGK = 3
            Else
                myGK = gK
            End If
            Try
                ' The table is copied out of the returned DataSet because a DataTable can belong
                ' to only one DataSet, and it is added to RmIzvjestaji1 later. sMessage is passed
                ' to the call and appended to any error text.
                oRtable = oRobno.PrintNarudzbaDOB(gFirmaGUID, CInt(ZagID), xSortBy, sMessage).Tables(0).Copy
                oRobno.Close()
            Catch ex As Exception
                ' Abort is used instead of Close because Close on a faulted WCF channel can throw.
                ' Exit Sub then leaves the report with no data and with its labels unset.
                oRobno.Abort()
                GlobalServiceMessage("RMNarudzbaDOB", sMessage & " " & ex.Message)
                Exit Sub
            End Try
            lblDOK.Text = DokNaslov
            Me.lblRBR.Text = LR(481, -1)
            ' Both branches show fldSumNV. The licensed branch also hides fldValuta and uses fixed
            ' Bosnian contract labels.
            If ImaLicencuZENDELOR() Then
                Me.lblSifra.Text = LR(181, -1) & "/ACC code"
                Me.lblBrojUgovora.Text = "Broj ugovora:"
                Me.lblDatUgovora.Text = "Datum ugovora:"
                Me.fldSumNV.Visible = True
                Me.fldValuta.Visible = False
                Me.lblIznos.Text = LR(709, -1)
            Else
                Me.lblSifra.Text = LR(181, -1)
                Me.lblBrojUgovora.Text = LR(369, -1) & ":"
                Me.lblDatUgovora.Text = LR(261, -1) & ":"
                Me.lblIznos.Text = LR(709, -1)
                Me.fldSumNV.Visible = True
            End If
            Me.lblDatum.Text = LR(261, -1)
            Me.lblJM.Text = LR(1073, -1)
            Me.lblNaziv.Text = LR(336, -1)
            Me.lblnaruceno.Text = LR(1178, -1)
            Me.lblIsporuceno.Text = LR(1179, -1)
            Me.lblCijena.Text = LR(922, -1)
            Me.lblDobavljac.Text = LR(497, -1) & ":"
            Me.lblNarucilac.Text = LR(1190, -1) & ":"
            '---ovo sam dodao
            Me.lblZaSkladiste.Text = LR(1040, -1) & ":"
            Me.lblUgovor.Text = LR(2401, -1) & ":"
            Call FixedResursi()
            Me.lblNar1.Text = GetFirma.FirmaIme
            Me.lblNar2.Text = GetFirma.JIB
            Me.lblNar3.Text = GetFirma.Adresa
            Me.lblnar4.Text = GetFirma.ZIP & " " & GetFirma.GradIme
            Me.lblNar5.Text = GetFirma.DrzavaIme
            Me.lblNar6.Text = "Tel:" & GetFirma.Tel & " Fax:" & GetFirma.Fax
            Me.lblNar7.Text = "Email:" & GetFirma.Email
            ' With Vrsta 1, each row's RMS_SIFRA is replaced by the OrgBroj of the item it names,
            ' which costs one classArtikal lookup per row. Any other value except 2 leaves the
            ' rows unchanged.
            If Vrsta = 1 Then
                Me.lblSifra.Text = LR(478, -1)
                For i = 0 To oRtable.Rows.Count - 1
                    oArtikal = New classArtikal(CStr(oRtable.Rows(i)("RMS_SIFRA")))
                    oRtable.Rows(i)("RMS_SIFRA") = oArtikal.OrgBroj
                    oArtikal.Dispose()
                Next
                oRtable.AcceptChanges()
            ElseIf Vrsta = 2 Then
                For i = 0 To oRtable.Rows.Count - 1
                    ' With Vrsta 2, each row's RMS_IZLAZNV is set from RMS_FC times
                    ' RMS_POS_UDIOZAVODA, passed through FMDec with 2. For example, 10.5 times 3
                    ' gives 31.5.
                    oRtable.Rows(i)("RMS_IZLAZNV") = FMDec(CDec(oRtable.Rows(i)("RMS_FC") * oRtable.Rows(i)("RMS_POS_UDIOZAVODA")), 2)
                Next
                oRtable.AcceptChanges()
            End If
            lblValuta.Text = Valuta

            RmIzvjestaji1.Tables.Clear()
            oRtable.TableName = "RobnoTablica"
            RmIzvjestaji1.Tables.Add(oRtable)
            oRtable.Dispose()

            'DataBind
            fldNaruceno.DataBindings(0).FormatString = "{0:n" & gK & "}"
            ' Quantities show gK decimals and prices show gZ decimals. For example, gK = 3 gives
            ' "{0:n3}".
            fldPotvrdjeno.DataBindings(0).FormatString = "{0:n" & gK & "}"
            fldCijena.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            '-------------------------------------------------------

            lblDatumNarudzbe.Text = FormatDateTime(datum1, DateFormat.ShortDate)
        Catch ex As Exception
            ' Any other failure puts the full exception text in the document title label.
            Me.lblDOK.Text = ex.ToString
        End Try
     End Sub
    Private Sub FixedResursi()
            Me.txtCopyRight.Text = My.Application.Info.Copyright.ToString
            If GetFirma.DatumNaDokumentima = True Then
                ' The signature is the first name, the surname's initial and a dot. The current
                ' date and time are added only when the company setting DatumNaDokumentima is on.
                Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
            Else
                Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            End If
        End Sub
End Class
