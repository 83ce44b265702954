' Builds a synthetic stock-card report for one warehouse kind. The constructor calls the
' CloudRMServisi4 service, which returns a byte array that is either unzipped or read as XML into
' a DataSet. The KarticeRobe table from that DataSet is copied into the report's own dataset.
' Bands are then shown or hidden by the level argument, and titles and captions are filled from
' localized LR texts. Any error ends the constructor early.
Imports System.IO
Imports System.ServiceModel
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRMServisi4

Partial Public Class RMKarticeRobeSintRpt
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New(ByVal myVS As VrsteSkladista, ByVal NizSkladista As String, ByVal nizGrupa As String, odDatuma As Date, doDatuma As Date, ByVal saDnevnom As Boolean, iNivo As Short, iProizvodjacVrsta As Short, ProizvodjacSifra As String, ProizvodjacNaziv As String, ByVal VN As String, ByVal SamoTekuci As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ds As New DataSet("RMIzvjestaji1")

        'Provjera ili je došlo do neke greške u komunikaciji...
        Dim oCloud As New CloudRMServisi4Client
        ' Credentials come from the auto-login globals, and the endpoint address is looked up by
        ' service name.
        oCloud.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        oCloud.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        oCloud.Endpoint.Address = New EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi4"))

        Dim sError As String = ""

        Try
            Dim bZipovanPaket As Boolean
            ' The call reports failures through sError and tells, through bZipovanPaket, whether
            ' the bytes are a zipped package or plain XML.
            Dim ba() As Byte = oCloud.RM_KarticeRobe_Report_Sint_PS(modConstants.gFirmaGUID, myVS, NizSkladista, nizGrupa, odDatuma, doDatuma, saDnevnom, modConstants.gLanguage, iProizvodjacVrsta, ProizvodjacSifra, VN, SamoTekuci, sError, bZipovanPaket)

            oCloud.Close()
            ' A service-reported error shows a warning and leaves the report without data or
            ' titles.
            If sError <> "" Then modPomocneFunkcije.WarningMessage(sError) : Exit Sub
            ' When no bytes come back, ds stays empty, so the table copy below is skipped.
            If Not ba Is Nothing Then
                Dim myStream As New MemoryStream(ba)

                If bZipovanPaket = True Then
                    ds = modZipUnzip.UnZip_MS_HDD(myStream)
                Else
                    ds.ReadXml(myStream)
                End If

                myStream.Dispose()
            End If

        Catch ex As Exception
            ' After an exception the channel may be faulted, so Abort is used, because Close can
            ' throw on a faulted channel.
            oCloud.Abort()
            sError = ex.ToString
        End Try

        ' Transport or parsing failures are shown in the title instead of a warning.
        If sError <> "" Then Me.txtTitle.Text = sError : Exit Sub

        ' fake RP
        If GetUser().UserRights(gFirmaGUID).Profit = 0 AndAlso ds.Tables.Count > 0 Then
            ' Users whose Profit right is 0 get both margin columns zeroed before the copy, so
            ' margins print as 0.
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ds.Tables(0).Rows(i).Item("RMS_ULAZMARZAV") = 0D
                ds.Tables(0).Rows(i).Item("RMS_IZLAZMARZAV") = 0D
            Next
        End If

        If ds.Tables.Count > 0 Then
            Me.RmIzvjestaji1.Tables.Clear()
            ' A DataTable can belong to only one DataSet, and ds is disposed next, so a copy is
            ' added. This needs a table named KarticeRobe.
            Me.RmIzvjestaji1.Tables.Add(DirectCast(ds.Tables("KarticeRobe").Copy(), DataTable))
        End If
        ds.Dispose()

        ' Level 0 hides the detail and group bands, level 1 hides only the detail band, and any
        ' other value shows all bands.
        If iNivo = 0 Then 'None-Robno
            Me.Detalji.Visible = False
            Me.GHGrupa.Visible = False
            Me.GlavniOpis.Text = LR(1125)
        ElseIf iNivo = 1 Then 'MP
            Me.Detalji.Visible = False
            Me.GlavniOpis.Text = LR(1125) & "/" & LR(341)
        Else '2 SK
            Me.GlavniOpis.Text = LR(1125) & "/" & LR(341) & "/" & LR(346)
        End If

        '//NAME
        Call FixedResursi()


        ' Any other warehouse kind leaves the title and the warehouse subtitle unset.
        Select Case myVS
            Case VrsteSkladista.MaloprodajnoSkladiste
                Me.txtTitle.Text = LR(1604) & " - " & LR(86)
                Me.txtSubTitle3.Text = LR(1041) & ": " & NizSkladista
            Case VrsteSkladista.ProizvodnoSkladiste
                Me.txtTitle.Text = LR(1604) & " - " & LR(88)
                Me.txtSubTitle3.Text = LR(1040) & ": " & NizSkladista
            Case VrsteSkladista.VeleprodajnoSkladiste
                Me.txtTitle.Text = LR(1604) & " - " & LR(73)
                Me.txtSubTitle3.Text = LR(1040) & ": " & NizSkladista
        End Select

        Me.txtSubTitle2.Text = LR(608) & " " & CStr(odDatuma) & " " & LR(609) & " " & CStr(doDatuma)
        Me.Valuta.Text = GetFirma().DomVal

        'Prosiri
        CType(fldUlaz.DataBindings(0), XRBinding).FormatString = "{0:n" & gK & "}"
        ' gK sets the decimals, so gK = 3 gives "{0:n3}" and 1234.5 prints as 1,234.500.
        CType(fldIzlaz.DataBindings(0), XRBinding).FormatString = "{0:n" & gK & "}"
        CType(fldStanje.DataBindings(0), XRBinding).FormatString = "{0:n" & gK & "}"


        ulaz.Text = LR(209)
        izlaz.Text = LR(56)
        stanje.Text = LR(921)
        Kolicina.Text = LR(929)

        duguje.Text = LR(453)
        potrazuje.Text = LR(454)
        Saldo.Text = LR(485)

        vrijednost.Text = LR(1308)

        ukalMarza.Text = LR(1606)
        realMarza.Text = LR(1607)
        ukalPorez.Text = LR(1028)
        realPorez.Text = LR(1029)
        Ukupno.Text = LR(557)

        lblNV.Text = LR(741)
        ' The producer or supplier name is appended only when a code is given. Kind 0 means
        ' producer and any other kind means supplier.
        If ProizvodjacSifra <> "" Then
            If iProizvodjacVrsta = 0 Then 'prozivodjac
                Me.txtSubTitle3.Text &= "   " & LR(344) & ": " & ProizvodjacNaziv
            Else 'dodavac
                Me.txtSubTitle3.Text &= "   " & LR(1908) & ": " & ProizvodjacNaziv
            End If
        End If

    End Sub

    Private Sub FixedResursi()
        'NAME
        Me.txtMojaFirma.Text = GetFirma().FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma().DatumNaDokumentima = True Then
            ' The user prints as first name plus surname initial, e.g. "Ana K. ", and the current
            ' time is added only when the firm's setting asks for dates.
            Me.txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & CStr(Now)
        Else
            Me.txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
    End Sub

End Class
