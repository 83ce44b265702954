' Builds a printed issue-slip report from rows that a remote service returns, where the Vrsta
' argument chooses the service call, the column handling and the header text. The constructor
' fetches a DataTable, rewrites some columns row by row, and puts the result into RmIzvjestaji1 as
' "IzdatnicaDT" before it sets captions and number formats. Data must be bound before the caption
' code runs, because some captions depend on the same Vrsta and JIB checks. The two lookup
' functions turn numeric codes into names by their position in an array, and FixedResursi fills
' the footer.
Imports DevExpress.XtraReports.UI
Imports System.Runtime.CompilerServices

Public Class RMIzdatnica
    ''' <summary>
    ''' Number of decimal places used in the quantity and stock format strings, taken from gK but
    ''' capped at 3.
    ''' </summary>
    Dim myGK As Short
    ''' <summary>
    ''' Status names in code order, each prefixed with its own index, so index 3 gives "3." followed
    ''' by LR(2343).
    ''' </summary>
    Private ReadOnly nizIsporukeStatus As String() = {"0." + LR(1152), "1." + LR(1153), "2." + LR(1154), "3." + LR(2343), "4." + LR(1155)}


    Sub New(ByVal FazID_Fazovi As String, ByVal Sklad As Short, Optional ByVal ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC", Optional ByVal Vrsta As Short = 0, Optional ByVal Title As String = "", Optional ByVal UmjestoPrimaoca As String = "", Optional ByVal isDodaniOpis As Short = 0)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If gK > 3 Then
            myGK = 3
        Else
            myGK = gK
        End If


        Dim iR As Integer = 0
        Dim c As classCjenovnik
        Dim strPoruka As String = ""
        Dim dt As New DataTable
        ' Credentials and endpoint are set before any call, because the client is used only once
        ' and then closed.
        Dim ws As New CloudRM.CloudRMClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Try
            Dim strSortID As String = ""
            Dim strSortPass As String = String.Empty
            ' An empty sort text sends an empty sort ID; otherwise the value that EncryptString
            ' leaves in strSortPass is placed in front of the encrypted text.
            If ParSortBy <> "" Then
                strSortID = EncryptString(ParSortBy, strSortPass)
                strSortID = strSortPass & strSortID
            End If
            ' Each listed Vrsta calls a different service method; any other value leaves dt as the
            ' empty table created above.
            If Vrsta = 0 Or Vrsta = 2 Then
                dt = ws.PrintIzdatnica(gFirmaGUID, FazID_Fazovi, strSortID).Tables(0).Copy
            ElseIf Vrsta = 1 Then
                dt = ws.PrintIzdatnica_Fazovi(gFirmaGUID, FazID_Fazovi, strSortID, Title, Vrsta).Tables(0).Copy
            ElseIf Vrsta = 11 Then
                'DATUM ROKA
                dt = ws.PrintIzdatnica_Fazovi_Rokovi(gFirmaGUID, FazID_Fazovi, strSortID, Title, Vrsta).Tables(0).Copy

            ElseIf Vrsta = 12 Then
                dt = ws.PrintIzdatnica_Fazovi_Rokovi_K_Metoda(gFirmaGUID, FazID_Fazovi, strSortID, Title, Vrsta, Sklad, strPoruka).Tables(0).Copy
            ElseIf Vrsta = 4 Then

                Dim dsX As DataSet = New DataSet
                dsX = ws.PrintZaostaci(gFirmaGUID, FazID_Fazovi, strSortID, strPoruka)
                ' A non-empty message from the service stops construction, so the report gets no
                ' data source; the client is closed before the message is shown.
                If strPoruka <> "" Then
                    ws.Close()
                    GlobalServiceMessage("RMIzdatnica_Zaostaci", strPoruka)
                    Exit Sub
                End If
                dt = dsX.Tables(0).Copy
                dsX.Dispose()
            ElseIf Vrsta = 5 Then

                dt = ws.PrintIzdatnica_NC(gFirmaGUID, FazID_Fazovi, strSortID, Title, Vrsta).Tables(0).Copy
            End If
            ws.Close()

        Catch ex As System.Net.WebException
            ws.Abort()
            GlobalWebServiceMessage()
            Exit Sub
        Catch exc As Exception
            ws.Abort()
            GlobalServiceMessage("RMIzdatnica", exc.ToString)
            Exit Sub
        End Try
        With lblStanje
            .Text = LR(921) 'Stanje  
        End With
        With lblDatum
            .Text = LR(261) 'Datum 
        End With

        Dim strIDNI As String = ""
        ' For ordinary slips, each row gets a readable delivery method name, with a free-delivery
        ' note added when RMZ_ISPORUKA_BESPLATNA is non-zero.
        If Vrsta = 0 Then
            For iR = 0 To dt.Rows.Count - 1

                strIDNI = Isporuke_GetNacinaIsporuke_Naziv(dt.Rows(iR).Item("RMZ_ISPORUKA_NACIN"))

                If dt.Rows(iR).Item("RMZ_ISPORUKA_BESPLATNA") <> 0 Then strIDNI = strIDNI & " (" & LR(947) & ")"

                dt.Rows(iR).Item("ISPORUKA") = strIDNI


                Dim jib As String = NullToPrazno(GetFirma.JIB)
                ' For these JIB values the stock column shows the discount and the date is
                ' cleared; the captions are set again on every row but always to the same text.
                If jib = "4272081000004" Or jib = "4200419860003" Or jib = "" Or jib = "0000000000000" Then
                    dt.Rows(iR).Item("STANJE") = dt.Rows(iR).Item("POPUSTPOS")

                    lblStanje.Text = LR(1077) + " %" 'Popust 

                    dt.Rows(iR).Item("DATUM") = DBNull.Value
                    lblDatum.Text = "Namireno"
                End If
            Next

            ' Commits the edits so the rows carry no pending changes when the report reads them.
            dt.AcceptChanges()
        End If

        If isDodaniOpis = 1 Then


            For iR = 0 To dt.Rows.Count - 1

                ' Adds the extra description on a new line under the name; a null description
                ' becomes an empty string.
                dt.Rows(iR).Item("NAZIV") = dt.Rows(iR).Item("NAZIV") & ControlChars.CrLf & NullToPrazno(dt.Rows(iR).Item("RMS_DODATNIOPIS"))
            Next

            dt.AcceptChanges()
        End If

        'end dodatni opis


        If Vrsta = 0 Then
            For iR = 0 To dt.Rows.Count - 1
                ' Looks up the price-list entry for the item code in the given warehouse and adds
                ' its trimmed description to the name.
                c = New classCjenovnik(dt.Rows(iR).Item("SIFRA"), Sklad, 1)
                If Not c Is Nothing Then
                    dt.Rows(iR).Item("NAZIV") = dt.Rows(iR).Item("NAZIV") & " " & NullToPrazno(c.Opis).Trim
                End If
            Next

            dt.AcceptChanges()
        End If


        Dim jib2 As String = NullToPrazno(GetFirma.JIB)
        If jib2 = "4272049610003" Or jib2 = "4200419860004" Then

            ' For these JIB values DATUM is rebuilt as a string column so it can hold
            ' descriptions; the new column is empty and sits at the end of the schema.
            dt.Columns.Remove("DATUM")
            dt.Columns.Add("DATUM", GetType(String))
            If Vrsta = 0 Then


                For iR = 0 To dt.Rows.Count - 1
                    c = New classCjenovnik(dt.Rows(iR).Item("SIFRA"), Sklad, 1)
                    If Not c Is Nothing Then
                        dt.Rows(iR).Item("DATUM") = NullToPrazno(c.Opis).Trim
                    End If
                Next

                dt.AcceptChanges()
            End If

            ' ToTable returns a new table in DATUM order, which is why dt is replaced with it.
            Dim dv As New DataView(dt)
            dv.Sort = "DATUM"


            dt.Dispose()
            dt = dv.ToTable()
            dv.Dispose()


        End If
     
        ' Clears earlier tables so the dataset holds only this table, under the name IzdatnicaDT.
        RmIzvjestaji1.Tables.Clear()
        dt.TableName = "IzdatnicaDT"

        RmIzvjestaji1.Tables.Add(dt)
        dt.Dispose()


        ' Vrsta 2 hides the first signature and widens XrLabel15 to fill the space it leaves.
        If Vrsta = 2 Then
            lblDOK.Text = Title
            lblDatum.Text = "Namireno"
            lblPotpis1.Visible = False
            XrLabel15.SizeF = New SizeF(746.83, 16)
        ElseIf Vrsta = 4 Then
            lblDOK.Text = LR(3063) ' Zahtjev za proi
        Else
            lblDOK.Text = LR(2872) ' Izdatnica
        End If

        lblRBR.Text = LR(481)  'R. BR.
        lblSifra.Text = LR(181)  'Šifra 
        lblNaziv.Text = LR(336)  'Naziv
        lblJM.Text = LR(1073)  'Jed.Mjere
        lblKol.Text = LR(929)  'Količina
        lblKatBr.Text = LR(340) ' Kat.Br.

        lblPotpis1.Text = LR(2736)
        lblPotpis2.Text = LR(1227)
        lblPotpis3.Text = LR(2737)

        FixedResursi()


        ' Vrsta 0 and 2 show warehouse details, but only when the warehouse record is in use;
        ' otherwise the header labels keep their design-time text.
        If Vrsta = 0 Or Vrsta = 2 Then
            Dim sk As New classSklad(Sklad)

            If sk.SKH_InUse Then
                lblFirmaNaziv.Text = sk.SKH_Naziv
                lblFirmaAdresa.Text = sk.SKH_Adresa
                lblFirmaZipGrad.Text = sk.SKH_ZIP + " " + sk.SKH_GradIme
                lblFirmaTel.Text = "Tel:" & sk.SKH_Telefon
                lblFirmaEMail.Text = sk.SKH_Email
                lblFirmaWWW.Text = sk.SKH_WWW
                lblFirmaJIB.Text = sk.SKH_JIB
                lblFirmaSud.Text = sk.SKH_SUD
                lblFirmaPIB.Text = GetFirma.PIB
            End If
            sk.Dispose()

            If Vrsta = 2 Then
                fldSumKol.Visible = False
            End If
        Else
            ' Every other Vrsta shows the firm's own details instead.
            lblFirmaNaziv.Text = GetFirma.FirmaIme
            lblFirmaAdresa.Text = GetFirma.Adresa
            lblFirmaZipGrad.Text = GetFirma.ZIP + " " + GetFirma.GradIme
            lblFirmaTel.Text = "Tel:" & GetFirma.Tel
            lblFirmaEMail.Text = GetFirma.Email
            lblFirmaWWW.Text = GetFirma.WWWW
            lblFirmaJIB.Text = GetFirma.JIB
            lblFirmaSud.Text = GetFirma.SUD
            lblFirmaPIB.Text = GetFirma.PIB

            lblStanje.Text = LR(778) + " " + LR(342) '"Magacin"
        End If

        ' With myGK = 2 the format is "{0:n2}", so 1234.5 prints as 1,234.50 under the current
        ' culture's separators.
        fldKol.DataBindings(0).FormatString = "{0:n" & myGK & "}"
        fldStanje.DataBindings(0).FormatString = "{0:n" & myGK & "}"

        If Vrsta = 4 Then
            fldKol.DataBindings(0).FormatString = "{0:n" & myGK & "}"
            ' For Vrsta 4 the date field also gets a numeric format, so that column holds
            ' quantities instead of dates.
            fldDatum.DataBindings(0).FormatString = "{0:n" & myGK & "}"
            fldStanje.DataBindings(0).FormatString = "{0:n" & myGK & "}"

            lblKol.Text = LR(1178) ' Za proizvoditi                 
            lblDatum.Text = LR(2343)  'Status   
            lblStanje.Text = LR(3063) ' Zahtjev za proi                 
        End If

        If Vrsta = 11 Or Vrsta = 12 Then

            lblStanje.Text = LR(2038) ' Rok proizvodnje                 
            lblDatum.Text = LR(1663)  'Rok isporuke   
        End If

        If Vrsta = 5 Then
            lblDatum.Text = "NC"
            ' Vrsta 5 shows the NC value in the date column, with gNC decimal places.
            fldDatum.DataBindings(0).FormatString = "{0:n" & gNC & "}"
        End If

        Dim jib3 As String = NullToPrazno(GetFirma.JIB)
        ' Matches the JIB check above that filled DATUM with location descriptions, so the caption
        ' is renamed to fit.
        If jib3 = "4272049610003" Or jib3 = "4200419860004" Then
            lblDatum.Text = "Lokacija"
        End If

        ' A non-empty text replaces the bound recipient block with fixed, multiline text in a box
        ' of fixed size that cannot grow.
        If UmjestoPrimaoca <> "" Then
            XrLabel6.DataBindings.Clear()
            XrLabel6.SizeF = New SizeF(295, 104)
            XrLabel6.CanGrow = False
            XrLabel6.Multiline = True
            XrLabel6.Text = UmjestoPrimaoca
        End If


    End Sub
    ''' <summary>
    ''' Returns the entry at position NI in the delivery-method array, so NI = 2 gives the third
    ''' entry; a negative or too-large NI gives an empty string.
    ''' </summary>
    Friend Function Isporuke_GetNacinaIsporuke_Naziv(ByVal NI As Short) As String
        '-------------------------------------
        'Namjena : vraca naziv nacina isporuke za datu sifru
        'Parametri: 
        '           NI - sifra nacina isporuke
        '---------------------------------
        Dim Naziv As String = ""
        Dim strNazivNI As String
        Dim m_nizIsporukeNacin() As String

        Dim i As Short
        i = 0

        m_nizIsporukeNacin = Get_nizIsporukeNacin()

        For Each strNazivNI In m_nizIsporukeNacin

            If i = NI Then
                Naziv = strNazivNI
                Exit For
            End If
            i += 1
        Next


        Return Naziv
    End Function
    ''' <summary>
    ''' Uses the same positional lookup on nizIsporukeStatus, so SI = 3 returns "3." followed by
    ''' LR(2343), and an out-of-range SI returns an empty string.
    ''' </summary>
    Friend Function Isporuke_GetStatusIsporuke_Naziv(ByVal SI As Short) As String
        '-------------------------------------
        'Namjena : vraca naziv statusa isporuke za dato id
        'Parametri: 
        '           SI - id statusa isporuke 
        '---------------------------------
        Dim Naziv As String = ""
        Dim strNazivSI As String

        Dim i As Short
        i = 0

        For Each strNazivSI In nizIsporukeStatus

            If i = SI Then
                Naziv = strNazivSI
                Exit For
            End If
            i += 1
        Next


        Return Naziv
    End Function
    Private Sub FixedResursi()
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
