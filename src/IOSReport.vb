''' <summary>
''' Builds a printable partner balance report for one date and partner list from the DataTable
''' returned by clsZatvaranjeStavki.ZatvaranjeRacunaKupDob. The constructor does all the setup in
''' one pass. It fills the sender block from GetFirma and picks one of two title and signature
''' layouts by isIOS. It also hides the per-row columns in summary mode, loads the data (rescaling
''' it when isEUR is set) and binds it as the DataSource. The EUR and summary flags are kept in
''' fields because the BeforePrint handler runs later, during rendering, and reads them to set
''' column captions and colours.
''' </summary>
Public Class IOSReport
    Private myIsEUR As Boolean = False
    Private myZbirno As Boolean = False
    Public Sub New(NizPartnera As String, NaDan As Date, isIOS As Boolean, isKupci As Boolean, Napomena As String, bSamoNule As Boolean, isPoDok As Boolean, Optional isUpozorenje As Boolean = False, Optional isEUR As Boolean = False, Optional isZbirno As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        myIsEUR = isEUR
        myZbirno = isZbirno
        ' Add any initialization after the InitializeComponent() call.
        Dim iRec As Integer = 0

        lblPosiljalac.Text = LR(687, -1) & ":"
        lblPrimalac.Text = LR(686, -1) & ":"

#Region "Podaci Firme"
        lblM01.Text = GetFirma().FirmaIme
        lblM02.Text = GetFirma().Adresa
        lblM03.Text = "JIB: " & GetFirma().JIB
        lblM04.Text = GetFirma().ZIP & " " & GetFirma().GradIme
        lblM05.Text = GetFirma().DrzavaIme
        lblM06.Text = GetFirma().Tel & " Fax:" & GetFirma().Fax
        lblM07.Text = GetFirma().Email
#End Region

        ' Without isIOS, the title comes from LR(1437) or, when isUpozorenje is set, from
        ' LR(2385), with Napomena appended if it is not empty. The reply, agreement and
        ' second-signature labels are hidden. lblSef is moved to (0,120) and given a dotted top
        ' border, so it prints as a single signature line.
        If isIOS = False Then
            'Ako nije IOS
            If isUpozorenje = False Then
                txtTitle.Text = LR(1437, -1).ToUpper
            Else
                txtTitle.Text = LR(2385, -1).ToUpper
            End If

            If Not Napomena = "" Then txtTitle.Text += " " & Napomena
            lblNaOsnovu.Text = LR(1552, -1) & " " & FormatDateTime(NaDan, DateFormat.ShortDate) & " " & LR(1553, -1) & ":"

            lblMolimo.Text = LR(1554, -1) & " " & GetFirma().BankaPlate & " " & GetFirma().RacunPlate & ". " & LR(1555, -1) & " " & GetFirma().Tel & "."
            lblUkupno.Text = LR(557, -1)

            lblSef.Text = LR(1439, -1)
            lblSef.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
            lblSef.Borders = DevExpress.XtraPrinting.BorderSide.Top
            lblDatumPotpisa.Visible = False
            lblDatumPotpisa2.Visible = False

            lblM01A.Text = LR(288, -1)

            XrLabel17.Visible = False
            lblM01AA.Visible = False
            lblKorisnik.Visible = False
            lblMP1.Text = ""
            lblMP2.Text = ""
            lblSef.LocationF = New PointF(0, 120)
            lblSaglasniSmo.Visible = False
            lblOsporavamo.Visible = False
            lblSef2.Visible = False
            XrLabel23.Visible = False
            XrLabel24.Visible = False
            XrLabel19.Visible = False
            XrLabel20.Visible = False
            XrLabel21.Visible = False

            lblMjestoDatum.Text = GetFirma().GradIme & ", " & FormatDateTime(Now(), DateFormat.ShortDate)
        Else

            ' With isIOS, both signature blocks stay visible with empty captions. Napomena goes
            ' into lblMolimo instead of the title, and the lblSaglasniSmo wording depends on
            ' isKupci.
            txtTitle.Text = LR(2449, -1).ToUpper

            lblNaOsnovu.Text = LR(1552, -1) & " " & FormatDateTime(NaDan, DateFormat.ShortDate) & " " & LR(1913, -1) & ":"

            lblMolimo.Text = LR(2370, -1) & " " & Napomena
            lblUkupno.Text = LR(557, -1)

            lblSef.Text = ""
            lblSef2.Text = ""
            lblDatumPotpisa.Text = LR(2450, -1)
            lblDatumPotpisa2.Text = LR(2450, -1)

            lblM01A.Text = GetFirma().FirmaIme
            lblM01AA.Text = LR(2834, -1)
            If isKupci Then
                lblSaglasniSmo.Text = LR(2371, -1)
            Else
                lblSaglasniSmo.Text = LR(3257, -1)
            End If
            lblOsporavamo.Text = LR(2689, -1)
            lblMjestoDatum.Text = GetFirma().GradIme & ", " & FormatDateTime(Now(), DateFormat.ShortDate)
        End If

        ' The single-letter marker follows isKupci: "K" when it is True, "D" otherwise.
        If isKupci = True Then
            lblKupDob.Text = "K"
        Else
            lblKupDob.Text = "D"
        End If

        ' Summary mode hides the Detail band and every column caption above it, so no per-row
        ' lines print. XrLabel8 and XrLabel9 are handled later in BeforePrint.
        If isZbirno Then
            lblRacun.Visible = False
            lblDatum.Visible = False
            lblDPO.Visible = False
            lblDani.Visible = False
            lblIznos.Visible = False
            lblZatvoreno.Visible = False
            lblOtvoreno.Visible = False
            Detail.Visible = False
        End If

        Dim szFilter As String = String.Empty
        Dim dt As New DataTable("DTZatvaranje")

        Dim sSQL As String = String.Empty
        ' sSQL goes in empty, and whatever it holds after EncryptString returns is placed in front
        ' of the result. The combined string is what ZatvaranjeRacunaKupDob receives as the
        ' partner filter.
        Dim szPartneri As String = EncryptString(NizPartnera, sSQL)
        szPartneri = sSQL & szPartneri

        ' The returned table must contain IZNOS, ZATVORENO and OTVORENO columns, because the EUR
        ' step below reads them by name.
        dt = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(NaDan, szPartneri, isKupci, isPoDok, isIOS, bSamoNule, 1, 0)
        ' Each of the three amounts is divided by 1.95583 in place, so an IZNOS of 195.583 becomes
        ' 100. The captions set in BeforePrint then show EUR instead of GetFirma().DomVal.
        If isEUR = True Then
            For iRec = 0 To dt.Rows.Count - 1
                dt.Rows(iRec)("IZNOS") = dt.Rows(iRec)("IZNOS") / 1.95583D
                dt.Rows(iRec)("ZATVORENO") = dt.Rows(iRec)("ZATVORENO") / 1.95583D
                dt.Rows(iRec)("OTVORENO") = dt.Rows(iRec)("OTVORENO") / 1.95583D
            Next
        End If

        Me.DataSource = dt
        Me.DataMember = "DTZatvaranje"

        dt.Dispose()

#Region "FooterText"
        txtCopyRight.Text = My.Application.Info.Copyright.ToString()
        ' The footer always shows the user's first name and surname initial, for example "Ana K.
        ' ". The current date and time are appended only when DatumNaDokumentima is set.
        If GetFirma().DatumNaDokumentima Then
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
#End Region
    End Sub

    ''' <summary>
    ''' Runs during rendering each time lblNaOsnovu prints. Both branches assign every caption and
    ''' visibility, so the header never keeps a state left over from an earlier print. When txtX
    ''' shows "1", the column captions become blanks, XrLabel2 to XrLabel9 are hidden, and only
    ''' lblOtvoreno keeps a caption, taken from LR(716) rather than LR(1431).
    ''' </summary>
    Private Sub lblNaOsnovu_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblNaOsnovu.BeforePrint
        If txtX.Text = "1" Then
            lblRacun.Text = " "
            lblDatum.Text = " "
            lblDPO.Text = " "
            lblDani.Text = " "
            lblIznos.Text = " "
            lblZatvoreno.Text = " "
            If myIsEUR = False Then
                lblOtvoreno.Text = LR(716, -1) & " " & GetFirma().DomVal
            Else
                lblOtvoreno.Text = LR(716, -1) & " EUR"
            End If
            XrLabel2.Visible = False
            XrLabel3.Visible = False
            XrLabel4.Visible = False
            XrLabel5.Visible = False
            XrLabel6.Visible = False
            XrLabel8.Visible = False
            XrLabel9.Visible = False
        Else
            lblRacun.Text = LR(223, -1)
            lblDatum.Text = LR(261, -1)
            lblDPO.Text = LR(933, -1)
            lblDani.Text = LR(1615, -1)
            lblIznos.Text = LR(940, -1)
            lblZatvoreno.Text = LR(1430, -1)
            If myIsEUR = False Then
                lblOtvoreno.Text = LR(1431, -1) & " " & GetFirma().DomVal
            Else
                lblOtvoreno.Text = LR(1431, -1) & " EUR"
            End If
            XrLabel2.Visible = True
            XrLabel3.Visible = True
            XrLabel4.Visible = True
            XrLabel5.Visible = True
            XrLabel6.Visible = True
            XrLabel8.Visible = True
            XrLabel9.Visible = True
        End If
        ' In summary mode XrLabel8 and XrLabel9 may still be made visible above, but they print in
        ' white.
        If myZbirno Then
            XrLabel8.ForeColor = Color.White
            XrLabel9.ForeColor = Color.White
        End If
    End Sub

End Class
