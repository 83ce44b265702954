' Loads one document's rows from the CloudRM service and shapes them for a printed report. The
' rows come from one of two service calls, chosen by isNarudzbaKupca. Their columns are then
' renamed to the generic names the report fields bind to, and several row values are combined for
' display. Labels are set to match whichever of the two variants was loaded. The result is bound
' as the report's only table, and FixedResursi fills the footer.
Imports LineWin.modPomocneFunkcije
Public Class RMNalogSkladistu

      ''' <summary>
      ''' Number of decimal places used for the quantity column, taken from gK but never more than
      ''' 3.
      ''' </summary>
      Private myGK As Int16
      Public Sub New(ByVal DokNaslov As String, ByVal FazID As Integer, ByVal ParDodatniOpis As String, ByVal ParMasaZapremina As String, ByVal ParRok As String, ByVal ParDok As String, ByVal ParSortBy As String, ByVal isFU As Boolean, ByVal isNarudzbaKupca As Boolean, Optional ByVal Sklad As Integer = 0)
            '
            ' Required for Windows Form Designer support
            '
            InitializeComponent()
            ' For example, gK = 5 gives myGK = 3, so quantities are formatted with "{0:n3}".
            If gK > 3 Then
                  myGK = 3
            Else
                  myGK = gK
            End If

            Dim dtFaktura As New DataTable
            ' The client logs in with the auto-login user and password, and its endpoint address
            ' is looked up by service name.
            Dim WSP As New CloudRM.CloudRMClient
            WSP.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            WSP.ClientCredentials.UserName.Password = gAutoLoginPassword
            WSP.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Dim enKriter As String
            Dim Key As String = String.Empty
            ' With the Braravik licence, the caller's sort order is replaced by the price-list
            ' description.
            If ImaLicencuBraravik() Then
                  ParSortBy = "dbo.tblSkladCijene.SKC_OPIS ASC"
            End If

            ' The sort criterion is sent encrypted, with Key placed in front of the ciphertext.
            enKriter = EncryptString(ParSortBy, Key)
            enKriter = Key & enKriter

            Dim cC As classCjenovnik
            Try
                  ' If either call fails, the client is aborted and the error is shown. The
                  ' constructor then returns early, so the report gets no data and no label setup.
                  If isNarudzbaKupca = True Then
                        dtFaktura = WSP.PrintNalogSkladistuIzNarudzbe(gFirmaGUID, FazID, enKriter).Tables(0).Copy
                  Else
                        dtFaktura = WSP.PrintFaktura(gFirmaGUID, FazID, enKriter).Tables(0).Copy
                  End If
                  WSP.Close()
            Catch ex As Exception
                  WSP.Abort()
                  MsgBox(ex.ToString)
                  Exit Sub
            End Try
            ' FB1 is filled in the row loop below with each row's PRIMALAC_OPIS.
            dtFaktura.Columns.Add("FB1", GetType(System.String))
            If ParDodatniOpis = "1" Then
                  DetailReport.Visible = True
            Else
                  DetailReport.Visible = False
            End If

            dtFaktura.Columns("ARTIKAL_SIFRA").ColumnName = "ST1"
            dtFaktura.Columns("ARTIKAL_KAT").ColumnName = "ST2"
            dtFaktura.Columns("ARTIKAL_NAZIV").ColumnName = "ST3"
            ' The two variants map source columns differently. Orders put stock in BR1, the serial
            ' number in ST4 and the price in ST5. Invoices put the price in BR1 and the serial
            ' number in ST5.
            If isNarudzbaKupca = True Then
                  dtFaktura.Columns("STANJE").ColumnName = "BR1"
                  dtFaktura.Columns("SERBR").ColumnName = "ST4"
                  dtFaktura.Columns("CIJENASA").ColumnName = "ST5"
            Else
                  dtFaktura.Columns("CIJENASA").ColumnName = "BR1"
                  dtFaktura.Columns("SERBR").ColumnName = "ST5"
            End If

            dtFaktura.Columns("KOL").ColumnName = "BR2"
            fldBR2.DataBindings(0).FormatString = "{0:n" & myGK & "}"
            dtFaktura.Columns("PARTNER_NAZIV").ColumnName = "FA1"
            dtFaktura.Columns("PARTNER_ULICA").ColumnName = "FA2"
            dtFaktura.Columns("PARTNER_ZIP").ColumnName = "FA3"
            dtFaktura.Columns("PARTNER_TEL").ColumnName = "FA4"
            dtFaktura.Columns("PARTNER_JMB").ColumnName = "FA5"
            dtFaktura.Columns("PARTNER_DRZAVA").ColumnName = "FA7"

            dtFaktura.Columns("KOMERCIJALIST_NAZIV").ColumnName = "FB2"

            Dim dpObracunataStopa As String = String.Empty
            ' For example, item name "Vijak" with unit "kom" becomes "Vijak (kom)", and DOK gets
            ' its DATDOK appended in brackets. Under the licence, LOCATION replaces the
            ' serial-number column for the current variant.
            For i As Integer = 0 To dtFaktura.Rows.Count - 1
                  dtFaktura.Rows(i)("ST3") = dtFaktura.Rows(i)("ST3") & " (" & dtFaktura.Rows(i)("ARTIKAL_JM") & ")"
                  dtFaktura.Rows(i)("FB1") = dtFaktura.Rows(i)("PRIMALAC_OPIS")
                  dtFaktura.Rows(i)("DOK") = dtFaktura.Rows(i)("DOK") & " (" & dtFaktura.Rows(i)("DATDOK") & ")"

                  If ImaLicencuBraravik() Then
                        If isNarudzbaKupca = True Then
                              dtFaktura.Rows(i)("ST4") = dtFaktura.Rows(i)("LOKACIJA")
                        Else
                              dtFaktura.Rows(i)("ST5") = dtFaktura.Rows(i)("LOKACIJA")
                        End If

                  End If
            Next


            lblDOK.Text = DokNaslov
            lblKomercijalist.Text = LR(932, -1) & ":"
            lblRBR.Text = LR(481, -1)
            lblST1.Text = LR(181, -1)
            lblST2.Text = LR(340, -1)
            lblST3.Text = LR(336, -1) & " (" & LR(1073, -1) & ")"
            If isNarudzbaKupca = True Then
                  lblBR1.Text = "Stanje"
                  lblST5.Text = LR(1216, -1)
                  lblST4.Text = LR(1273, -1)
                  ' Under the licence, the serial-number column's heading is replaced, matching
                  ' the LOKACIJA values copied into it.
                  If ImaLicencuBraravik() Then
                        lblST4.Text = LR(2237, -1)
                  End If
            Else
                  lblBR1.Text = LR(1216, -1)
                  lblST5.Text = LR(1273, -1)
                  If ImaLicencuBraravik() Then
                        lblST5.Text = LR(2237, -1)
                  End If
            End If
            lblBR2.Text = LR(929, -1)
            lblFA.Text = LR(495, -1) & ":"
            lblFB.Text = LR(686, -1) & ":"

            lblPotpis4.Text = LR(2238, -1)

            ' In the invoice variant ST4 is unused, so it is hidden and ST3 is widened to 275 to
            ' take its space. The BR1 sum is hidden there as well, because BR1 holds prices.
            If isNarudzbaKupca = False Then
                  lblST4.Visible = False
                  fldST4.Visible = False
                  lblST3.SizeF = New System.Drawing.SizeF(275, 41.75)
                  fldST3.SizeF = New System.Drawing.SizeF(275, 16.75)
                  sumBR1.Visible = False
            End If

            FixedResursi()
            If dtFaktura.Rows.Count > 0 Then
                  ' Only the first row's note is cleaned, and only when it contains a closing tag.
                  If NullToPrazno(dtFaktura.Rows(0)("NAPOMENA")).Contains("</") Then
                        dtFaktura.Rows(0)("NAPOMENA") = OcistiHTMLTagove(dtFaktura.Rows(0)("NAPOMENA"))
                  End If
            End If

            For i As Integer = 0 To dtFaktura.Rows.Count - 1
                  ' Each item's price-list description for warehouse Sklad is appended to its
                  ' name.
                  cC = New classCjenovnik(dtFaktura.Rows(i)("ST1"), Sklad, 1)
                  If Not cC Is Nothing Then
                        dtFaktura.Rows(i)("ST3") = dtFaktura.Rows(i)("ST3") & " " & NullToPrazno(cC.Opis).Trim
                  End If
            Next

            dtFaktura.AcceptChanges()
            ' Any earlier tables are removed so the report holds only this one.
            Me.RmIzvjestaji1.Tables.Clear()
            dtFaktura.TableName = "Garancija"
            Me.RmIzvjestaji1.Tables.Add(dtFaktura)
            dtFaktura.Dispose()
      End Sub
      Private Sub FixedResursi()
            txtCopyRight.Text = My.Application.Info.Copyright
            If GetFirma.DatumNaDokumentima Then
                  txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
            Else
                  txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
            End If
      End Sub
End Class
