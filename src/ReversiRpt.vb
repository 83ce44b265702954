Imports System.Drawing.Printing

Public Class ReversiRpt
    Sub New(ByVal REZ_ID As Integer, ByVal iNacin As Int16)
        InitializeComponent()
        ' Stays empty unless the service call throws; every data-dependent step below is gated on
        ' it, so a failure still produces a report with only the default title, footer and fixed
        ' header.
        Dim eror As String = ""
        Dim BL_S As New LineWin.CloudRMServisi7.CloudRMServisi7Client()
        BL_S.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL_S.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL_S.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi7"))

        Dim dsG As New DataSet("DS_UCD1")
        Try
            dsG = BL_S.PrintRevers(gFirmaGUID, REZ_ID)
            BL_S.Close()
        Catch ex As Exception
            eror = ex.Message
            ' Abort rather than Close, because a WCF channel that faulted cannot be closed
            ' cleanly.
            BL_S.Abort()
            GlobalServiceMessage("ReversiRpt", ex.ToString())
        End Try

        Dim vrstaDokumenta As String = ""
        Dim napomenaVezaDokument As String = ""
        naslov.Text = "REVERSNI LIST"
        vrstaReversa.Text = ""
        lblFuterNapomena.Text = "Potpisivanjem ovog dokumenta saglasni ste sa opštim uslovima pružanja servisnih usluga koje možete preuzeti u našim poslovnim jedinicama ili na našoj internet stranici " & GetFirma().WWWW


        If String.IsNullOrEmpty(eror) Then
            Select Case dsG.Tables(0).Rows(0)("REZ_VD")
                Case 0 : vrstaDokumenta = "Opšti revers"
                Case 1 : vrstaDokumenta = "Revers za ovlašteni servis"
                Case 2 : vrstaDokumenta = "Revers za reklamaciju robe"
                Case 3 : vrstaDokumenta = "Revers za transport robe"
                Case 4 : vrstaDokumenta = "Revers za reklamaciju servisa"
            End Select

            Dim RowSkl As DataRow
            napomenaVezaDokument = ""
            ' Rows.Find looks up by the cached table's primary key. A warehouse that is not found
            ' leaves the field blank instead of failing.
            RowSkl = classSklad.cacheSklad.Rows.Find(dsG.Tables(0).Rows(0)("REZ_SKLADISTE"))
            If Not RowSkl Is Nothing Then
                napomenaVezaDokument = "<font face='Tahoma' size='2'>"
                napomenaVezaDokument &= RowSkl("SKH_NAZIV") & "</br>"
                napomenaVezaDokument &= RowSkl("SKH_ADRESA") & ", " & RowSkl("SKH_ZIP") & " " & RowSkl("G_GRADIME") & "</br>"
                napomenaVezaDokument &= RowSkl("SKH_TEL") & "</br>"
                napomenaVezaDokument &= RowSkl("SKH_EMAIL")
                napomenaVezaDokument &= "</font>"
            End If

            fldSkladisteRTF.Html = napomenaVezaDokument
            ' Reset so that a missing or unknown partner leaves the partner field empty rather
            ' than repeating the warehouse block.
            napomenaVezaDokument = ""

            If NullToPrazno(dsG.Tables(0).Rows(0)("REZ_PARTNER")) <> "" Then
                RowSkl = classPartneri.cachePartneri.Rows.Find(dsG.Tables(0).Rows(0)("REZ_PARTNER"))
                If Not RowSkl Is Nothing Then
                    napomenaVezaDokument = "<font face='Tahoma' size='2'>"
                    napomenaVezaDokument &= RowSkl("P_NAZIV") & "</BR>"
                    napomenaVezaDokument &= RowSkl("P_ULICA") & ", " & RowSkl("P_ZIP") & " " & RowSkl("G_GRADIME") & "</BR>"
                    ' The phone line is added only when present, which avoids an empty line break
                    ' in the address block.
                    If Not String.IsNullOrEmpty(NullToPrazno(RowSkl("P_TEL"))) Then
                        napomenaVezaDokument &= RowSkl("P_TEL") & "</br>"
                    End If
                    napomenaVezaDokument &= RowSkl("P_EMAIL")
                    napomenaVezaDokument &= "</font>"
                End If
            End If

            fldPartnerRTF.Html = napomenaVezaDokument

            vrstaReversa.Text = "Vrsta reversnog lista: " & vrstaDokumenta
            ' Mode 1 reuses the same layout as a transport order. It retitles the header, relabels
            ' the two party captions and hides the service-terms footer.
            If iNacin = 1 Then
                naslov.Text = "TRANSPORTNI NALOG"
                vrstaReversa.Text = ""
                lblFuterNapomena.Text = ""
                lblFuterNapomena.Visible = False
                lblMjestoPrijema.Text = "Pošiljalac"
                lblOpremuDostavio.Text = "Primalac"
            End If


            dsG.AcceptChanges()
            DS_UCD1.Tables.Clear()
            ' A copy is needed because a DataTable can belong to only one DataSet, and dsG is
            ' disposed right after.
            DS_UCD1.Tables.Add(dsG.Tables("DTRevers").Copy)
            dsG.Dispose()
        End If

        FixedResursi()
    End Sub

    Private Sub FixedResursi()
        mojaFirma.Text = GetFirma().FirmaIme & ", " & GetFirma.Adresa & ", " & GetFirma().ZIP & " " & GetFirma().GradIme & ", Tel:" & GetFirma().Tel
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima Then
            ' The user line is the first name, the surname's initial and a period. The current
            ' date and time are appended only when the company setting asks for dates on
            ' documents.
            txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser().Ime + " " + Strings.Left(GetUser().Prezime, 1) & ". "
        End If
    End Sub

End Class
