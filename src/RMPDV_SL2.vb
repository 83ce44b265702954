Imports DevExpress.XtraReports.UI


Public Class RMPDV_SL2
    Public Sub New(FazID As Integer, isFU As Boolean, Optional ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC")
        ' Ovaj poziv dizajner je obavezan.
        InitializeComponent()

        Dim gridCurrency As Integer = modMain.GetFirma.GZCijene  'logika je takva da u vazecoj valuti izlistavamo stavke
        Dim gridPicture As Integer = modMain.GetFirma.GKolicina  'logika je takva da u vazecoj valuti izlistavamo stavke

        Me.lblBrojObrasca.Text = ""
        Dim rowCtr As Integer
        Dim myRow As DataRow

        Dim objDataSet As New DataSet("Izvjestaji1")
        '===============================================
        Dim MyService As New CloudRM.CloudRMClient
        ' The service call authenticates with the global auto-login credentials, and the endpoint
        ' comes from Get_BL_Service_URI for the CloudRM service.
        MyService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        MyService.ClientCredentials.UserName.Password = gAutoLoginPassword
        MyService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim My_Str_filter As String = ""
        Dim Sort_1 As String = String.Empty
        ' The sort expression sent to the service is Sort_1 followed by whatever EncryptString
        ' returns for ParSortBy.
        My_Str_filter = EncryptString(ParSortBy, Sort_1)
        My_Str_filter = Sort_1 + My_Str_filter
        Try
            ' isFU picks which of the two print operations fills the data set. Both take the same
            ' firm GUID, invoice ID and encoded sort.
            If isFU = False Then
                objDataSet = MyService.PrintFaktura(gFirmaGUID, FazID, My_Str_filter)
            Else
                objDataSet = MyService.PrintFaktura_FU(gFirmaGUID, FazID, My_Str_filter)
            End If
            MyService.Close()
        Catch ex As Exception
            ' On failure the channel is aborted rather than closed, and the error is reported.
            ' Exit Sub then leaves the report with its designer contents and an empty
            ' lblBrojObrasca.
            MyService.Abort()
            GlobalServiceMessage("RMPDV_SL2", ex.ToString)
            Exit Sub
        End Try

        '================================================

        Dim ctr As Integer
        Dim sumBEZPDV As Decimal = 0
        Dim sumPDV As Decimal = 0
        Dim sumSAPDV As Decimal = 0
        ' An empty generic partner code turns off the clearing below.
        Dim izostajePartner As String = GetFirma.GenerickiPartnerMaloprodaje

        ' The totals cover every returned row, including rows past the tenth that the next loop
        ' removes. For example, with 13 rows all 13 amounts are summed, although only ten rows
        ' survive.
        For ctr = 0 To objDataSet.Tables(0).Rows.Count - 1

            'sumiramo vrijednosti
            sumBEZPDV += objDataSet.Tables(0).Rows(ctr).Item("IZNOSBEZ")
            sumPDV += objDataSet.Tables(0).Rows(ctr).Item("POREZ_PRECIZNI")
            sumSAPDV += objDataSet.Tables(0).Rows(ctr).Item("IZNOSSA")

            If izostajePartner <> "" Then
                ' The test uses the first row's PARTNER_SIFRA. When that matches, the partner
                ' name, JMB, country and street are blanked on the current row, and therefore on
                ' every row.
                If izostajePartner = objDataSet.Tables(0).Rows(0)("PARTNER_SIFRA") Then
                    objDataSet.Tables(0).Rows(ctr)("PARTNER_NAZIV") = ""
                    objDataSet.Tables(0).Rows(ctr)("PARTNER_JMB") = ""
                    objDataSet.Tables(0).Rows(ctr)("PARTNER_DRZAVA") = ""
                    objDataSet.Tables(0).Rows(ctr)("PARTNER_ULICA") = ""
                End If
            End If

            ' With DOK "123" and receipt "45", the two firms listed below get "BF: 45". Every
            ' other firm gets "123 (45)".
            If NullToPrazno(objDataSet.Tables(0).Rows(ctr)("FISKLANI_ISJECAK")).Trim <> "" Then
                'ako postoji veze sa brojem porezne fiskalnog pojedinacnog isjecka ispisi ga uz dokument
                If gFirmaGUID = "3c78519e867c4f38861baf49e972f1a2" OrElse gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
                    'ove firme isijecaju SRB dijelove i ispisuju u poreznom iznos obrasca bez posebne rubrike, zato za potrebe ovog izvjestaja oznacujemo sa skracenicom BF (bez fiskalnog isjecka)
                    objDataSet.Tables(0).Rows(ctr)("DOK") = "BF: " & objDataSet.Tables(0).Rows(ctr)("FISKLANI_ISJECAK")
                Else
                    'ostale firme instaliraju poseban SRB fiskalni i nema problema sa vidljivoscu na obrascima u cjelosti
                    objDataSet.Tables(0).Rows(ctr)("DOK") &= " (" & objDataSet.Tables(0).Rows(ctr)("FISKLANI_ISJECAK") & ")"
                End If


            End If

        Next

        'redukujemo red na 10 prvih stavki
        For ctr = objDataSet.Tables(0).Rows.Count - 1 To 0 Step -1
            ' The loop walks backwards so that RemoveAt does not shift rows that are still to be
            ' visited. Index 0 receives the grand totals. Indices 1 to 9 keep their other columns
            ' but lose the date, document, amounts and RBR, so only the first line shows figures.
            If ctr > 9 Then
                objDataSet.Tables(0).Rows.RemoveAt(ctr)
            ElseIf ctr = 0 Then
                objDataSet.Tables(0).Rows(ctr)("IZNOSBEZ") = sumBEZPDV
                objDataSet.Tables(0).Rows(ctr)("POREZ_PRECIZNI") = sumPDV
                objDataSet.Tables(0).Rows(ctr)("IZNOSSA") = sumSAPDV
            Else
                objDataSet.Tables(0).Rows(ctr)("DATDOK") = DBNull.Value
                objDataSet.Tables(0).Rows(ctr)("DOK") = DBNull.Value
                objDataSet.Tables(0).Rows(ctr)("IZNOSBEZ") = DBNull.Value
                objDataSet.Tables(0).Rows(ctr)("POREZ_PRECIZNI") = DBNull.Value
                objDataSet.Tables(0).Rows(ctr)("IZNOSSA") = DBNull.Value
                objDataSet.Tables(0).Rows(ctr)("RBR") = DBNull.Value
            End If
        Next

        'dodajemo prazne redove da popunimo obrazac do kraja
        If objDataSet.Tables(0).Rows.Count < 10 Then

            ' The upper bound is evaluated once, before the loop starts. With 4 rows it is 10 - 4
            ' - 1 = 5, so six rows are added and the table ends at ten.
            For rowCtr = 0 To 10 - objDataSet.Tables(0).Rows.Count - 1

                myRow = objDataSet.Tables(0).NewRow()
                myRow("DATDOK") = DBNull.Value
                myRow("DOK") = DBNull.Value
                myRow("IZNOSBEZ") = DBNull.Value
                myRow("POREZ_PRECIZNI") = DBNull.Value
                myRow("IZNOSSA") = DBNull.Value
                myRow("RBR") = DBNull.Value
                objDataSet.Tables(0).Rows.Add(myRow)
            Next
        End If
        ' This marks all remaining and added rows as Unchanged before the table is copied.
        objDataSet.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' The table named Faktura is what the report receives. The edits above were made on
        ' Tables(0), so they reach the report when that is the same table.
        Me.RmIzvjestaji1.Tables.Add(objDataSet.Tables("Faktura").Copy())
        objDataSet.Dispose()

        '===============================
        Me.lblFirmaNaziv.Text = GetFirma.FirmaIme
        Me.lblFirmaAdresa.Text = GetFirma.Adresa
        Me.lblFirmaZipGrad.Text = GetFirma.ZIP & " " & GetFirma.GradIme

        ' All twelve PIB boxes are cleared first, so a short or missing PIB leaves the unused
        ' boxes empty.
        Me.lblPIB0.Text = ""
        Me.lblPIB1.Text = ""
        Me.lblPIB2.Text = ""
        Me.lblPIB3.Text = ""
        Me.lblPIB4.Text = ""
        Me.lblPIB5.Text = ""
        Me.lblPIB6.Text = ""
        Me.lblPIB7.Text = ""
        Me.lblPIB8.Text = ""
        Me.lblPIB9.Text = ""
        Me.lblPIB10.Text = ""
        Me.lblPIB11.Text = ""


        Try
            ' Each of the first twelve PIB characters goes into its own box. A 13-character PIB
            ' shows its first twelve characters, and the rest match no case. Any exception is
            ' swallowed, so the PIB boxes stay as far as they got.
            Dim sPIB As String = NullToPrazno(GetFirma.PIB).Trim
            If sPIB <> "" Then
                For iPibCtr As Integer = 0 To sPIB.Length - 1
                    Select Case iPibCtr
                        Case 0
                            Me.lblPIB0.Text = sPIB.Substring(0, 1)
                        Case 1
                            Me.lblPIB1.Text = sPIB.Substring(1, 1)
                        Case 2
                            Me.lblPIB2.Text = sPIB.Substring(2, 1)
                        Case 3
                            Me.lblPIB3.Text = sPIB.Substring(3, 1)
                        Case 4
                            Me.lblPIB4.Text = sPIB.Substring(4, 1)
                        Case 5
                            Me.lblPIB5.Text = sPIB.Substring(5, 1)
                        Case 6
                            Me.lblPIB6.Text = sPIB.Substring(6, 1)
                        Case 7
                            Me.lblPIB7.Text = sPIB.Substring(7, 1)
                        Case 8
                            Me.lblPIB8.Text = sPIB.Substring(8, 1)
                        Case 9
                            Me.lblPIB9.Text = sPIB.Substring(9, 1)
                        Case 10
                            Me.lblPIB10.Text = sPIB.Substring(10, 1)
                        Case 11
                            Me.lblPIB11.Text = sPIB.Substring(11, 1)
                    End Select


                Next

            End If


        Catch
        End Try


        Dim sOZNAKAOBJEKTA As String = ""
        ' After padding the table holds ten rows, so the first row is available here.
        If objDataSet.Tables(0).Rows.Count > 0 Then
            sOZNAKAOBJEKTA = NullToPrazno(objDataSet.Tables(0).Rows(0)("OZNAKA")).ToUpper()
            ' The check is case-insensitive because of ToUpper. If OZNAKA already names the SL2
            ' form, it is used as the number. Otherwise the number is built from DOK, KONTO and
            ' OBRJED_SIFRA, and DOK may already carry the fiscal receipt suffix added above.
            If sOZNAKAOBJEKTA.Contains("SL2") OrElse sOZNAKAOBJEKTA.Contains("SL-2") Then
                Me.lblBrojObrasca.Text = "Broj:" & objDataSet.Tables(0).Rows(0)("OZNAKA") & "  od  " & FormatDateTime(objDataSet.Tables(0).Rows(0)("DATDOK"), DateFormat.ShortDate)
            Else
                Me.lblBrojObrasca.Text = "Broj: SL2/" & objDataSet.Tables(0).Rows(0)("DOK") & "-" & objDataSet.Tables(0).Rows(0)("KONTO") & "-" & objDataSet.Tables(0).Rows(0)("OBRJED_SIFRA") & "  od  " & FormatDateTime(objDataSet.Tables(0).Rows(0)("DATDOK"), DateFormat.ShortDate)
            End If
        Else
            Me.lblBrojObrasca.Text = ""
        End If

        If objDataSet.Tables(0).Rows.Count > 0 Then
            Dim sKupacAkoImaInfo As String = NullToPrazno(objDataSet.Tables(0).Rows(0)("PRIMALAC_OPIS")).Trim
            If sKupacAkoImaInfo <> "" Then

                'podrazumijevamo da se radi o informacijama koje smo vec ocekivali
                If sKupacAkoImaInfo.Contains("Broj putne isprave:") Then

                    Dim arrStavke As String()
                    ' The text is split on line feeds only, so with CRLF input each line keeps a
                    ' trailing carriage return. Lines after the fifth match no case and are
                    ' dropped.
                    arrStavke = sKupacAkoImaInfo.Split(ChrW(10))
                    Dim iUka As Integer
                    For iUka = 0 To arrStavke.Length - 1
                        Try
                            Select Case iUka
                                Case 0 : Me.lblKupac0.Text = arrStavke(0).ToString
                                Case 1 : Me.lblKupac1.Text = arrStavke(1).ToString
                                Case 2 : Me.lblKupac2.Text = arrStavke(2).ToString
                                Case 3 : Me.lblKupac3.Text = arrStavke(3).ToString
                                Case 4 : Me.lblKupac4.Text = arrStavke(4).ToString
                            End Select

                        Catch
                            ' An error while filling a line switches to the single lblKupac label.
                            ' Lines filled earlier stay hidden.
                            Me.lblKupac.Visible = True
                            Me.lblKupac0.Visible = False
                            Me.lblKupac1.Visible = False
                            Me.lblKupac2.Visible = False
                            Me.lblKupac3.Visible = False
                            Me.lblKupac4.Visible = False
                        End Try
                    Next

                Else
                    Me.lblKupac.Visible = True
                    Me.lblKupac0.Visible = False
                    Me.lblKupac1.Visible = False
                    Me.lblKupac2.Visible = False
                    Me.lblKupac3.Visible = False
                    Me.lblKupac4.Visible = False
                End If
            Else
                Me.lblKupac.Visible = True
                Me.lblKupac0.Visible = False
                Me.lblKupac1.Visible = False
                Me.lblKupac2.Visible = False
                Me.lblKupac3.Visible = False
                Me.lblKupac4.Visible = False
            End If
        Else
            Me.lblKupac.Visible = True
            Me.lblKupac0.Visible = False
            Me.lblKupac1.Visible = False
            Me.lblKupac2.Visible = False
            Me.lblKupac3.Visible = False
            Me.lblKupac4.Visible = False
        End If

        ' The language name is compared case-insensitively. The Replace calls only change words
        ' that appear in the designer text.
        If gLanguage.ToLower = "hrvatski" Then
            Me.XrLabel29.Text = "Ukupan iznos naknade s PDV-a"
            Me.XrLabel3.Text = "Naziv prodavatelja (Obveznik PDV-a):"
            Me.XrLabel5.Text = "Identifikacijski broj:"
            Me.XrLabel16.Text = "Datum računa"
            Me.XrLabel19.Text = "Broj računa"
            Me.XrLabel30.Text = "- Ovaj obrazac popunjava prodavatelj" & vbNewLine
            Me.XrLabel30.Text &= "- Računi priloženi uz ovaj obrazac moraju biti ovjereni (pečatom) na graničnom prijelazu " & vbNewLine
            Me.XrLabel30.Text &= "- Originalni obrazac, ovjeren od strane carinskog organa, potrebno je dostaviti prodavatelju u roku od tri mjeseca od dana izdavanja računa" & vbNewLine
            Me.XrLabel30.Text &= "- Na zahtjev carinskog službenika kupac mora pokazati robu." & vbNewLine
            Me.XrLabel49.Text = "Potpis podnositelja zahtjeva"
            Me.XrLabel34.Text = Me.XrLabel34.Text.Replace("uslove", "uvjete")
            Me.XrLabel35.Text = Me.XrLabel35.Text.Replace("uslove", "uvjete")
            Me.XrLabel33.Text = Me.XrLabel33.Text.Replace("prodavaoca", "prodavatelja")

        End If

        Call FixedResursi()
    End Sub
    ''' <summary>
    ''' Writes the footer. The user stamp is the first name, the first letter of the surname and a
    ''' period, and the current date and time are added only when the firm's DatumNaDokumentima flag
    ''' is set.
    ''' </summary>
    Private Sub FixedResursi()
        Me.txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima = True Then
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub


End Class
