' Builds a printable statement of unpaid invoices for the given partners as of a given date. The
' constructor fills the sender, recipient and signature labels from the current firm and user. It
' then loads the open items through clsZatvaranjeStavki.ZatvaranjeRacunaKupDob, marks each row as
' due or not due, and binds the table as the report's data source. The BeforePrint handler later
' reads myIsEUR, which the constructor sets, to choose the currency caption.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils

Public Class IOSDospjeloNedospjelo

    ''' <summary>
    ''' Read only by the header handler, so the caption matches the amounts converted in the
    ''' constructor.
    ''' </summary>
    Private myIsEUR As Boolean = False

    Public Sub New(NizPartnera As String, NaDan As Date, Napomena As String, isPoDok As Boolean, Optional ByVal isEUR As Boolean = False, Optional ByVal isKupci As Boolean = True)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        myIsEUR = isEUR
        Dim i As Integer = 0
        lblPosiljalac.Text = LR(687) & ":" 'POŠILJAOC
        lblPrimalac.Text = LR(686) & ":" 'PRIMALAC
        lblM01.Text = GetFirma.FirmaIme
        lblM02.Text = GetFirma.Adresa
        lblM03.Text = "JIB: " & GetFirma.JIB
        lblM04.Text = GetFirma.ZIP & " " & GetFirma.GradIme
        lblM05.Text = GetFirma.DrzavaIme
        lblM06.Text = GetFirma.Tel & " Fax:" & GetFirma.Fax
        lblM07.Text = GetFirma.Email
        txtTitle.Text = "PREGLED NEPLAĆENIH RAČUNA"
        lblMolimo.Text = LR(1554) & " " & GetFirma.BankaPlate & " " & GetFirma.RacunPlate & ". " & LR(1555) & " " & GetFirma.Tel & "." 'Molimo vas da izvršite uplatu na račun:
        ' The note is appended only when it is non-empty; in VB a Nothing string also equals "",
        ' so Nothing is skipped too.
        If Napomena <> "" Then lblMolimo.Text = lblMolimo.Text & " " & Napomena

        lblUkupno.Text = LR(557) 'UKUPNO
        lblSef.Text = LR(1439) 'RUKOVODILAC SEKTORA
        lblM01A.Text = LR(288) 'DIREKTOR
        lblSef.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        lblSef.Borders = DevExpress.XtraPrinting.BorderSide.Top

        lblMjestoDatum.Text = GetFirma.GradIme & ", " & FormatDateTime(Now, DateFormat.ShortDate)
        ' The marker shows K when customers are listed and D otherwise; the same flag also goes to
        ' the query.
        If isKupci Then
            lblKupDob.Text = "K"
        Else
            lblKupDob.Text = "D"
        End If

        Dim pomstr As String = String.Empty

        Dim dTable As New DataTable("DTZatvaranje")

        Dim sPasS As String
        Dim sPasSmjesten As String

        'IZLISTAVANJE RACUNA KUPCA/DOBVLJACA NA DAN DATUM
        sPasS = String.Empty
        sPasSmjesten = EncryptString(NizPartnera, sPasS)
        ' The query receives the value of sPasS followed by the result of EncryptString.
        sPasSmjesten = sPasS & sPasSmjesten
        dTable = clsZatvaranjeStavki.ZatvaranjeRacunaKupDob(NaDan, sPasSmjesten, isKupci, isPoDok, True, False, 1, 0)
        ' The column is added after the query so that each row can carry a text status that the
        ' loops below fill in.
        dTable.Columns.Add("DOSPJELO", GetType(String))

        If isEUR Then
            For i = 0 To dTable.Rows.Count - 1
                ' All three amounts are divided by the same constant, so a row of 195.583 becomes
                ' 100 and closed plus open still add up to the total.
                dTable.Rows(i).Item("IZNOS") = dTable.Rows(i).Item("IZNOS") / 1.95583D
                dTable.Rows(i).Item("ZATVORENO") = dTable.Rows(i).Item("ZATVORENO") / 1.95583D
                dTable.Rows(i).Item("OTVORENO") = dTable.Rows(i).Item("OTVORENO") / 1.95583D
                ' Zero or negative DANI counts as not yet due, e.g. -5 or 0 gives NEDOSPJELO and 3
                ' gives DOSPJELO.
                If dTable.Rows(i).Item("DANI") <= 0 Then
                    dTable.Rows(i).Item("DOSPJELO") = "NEDOSPJELO"
                Else
                    dTable.Rows(i).Item("DOSPJELO") = "DOSPJELO"
                End If
            Next
        Else
            For i = 0 To dTable.Rows.Count - 1
                If dTable.Rows(i).Item("DANI") <= 0 Then
                    dTable.Rows(i).Item("DOSPJELO") = "NEDOSPJELO"
                Else
                    dTable.Rows(i).Item("DOSPJELO") = "DOSPJELO"
                End If
            Next
        End If

        Me.DataSource = dTable
        Me.DataMember = "DTZatvaranje"

        dTable.Dispose()

        txtCopyRight.Text = My.Application.Info.Copyright.ToString

        ' A timestamp is added after the user's first name and surname initial only when the firm
        ' setting asks for it.
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

    Private Sub lblNaOsnovu_BeforePrint(sender As Object, e As PrintEventArgs) Handles lblRacun.BeforePrint
        ' When txtX is "1", every caption except the open-amount one is blanked, that caption
        ' becomes the amount-to-pay text, and the listed labels are hidden. The Else branch
        ' restores all captions and shows the labels again, because values set in one print run
        ' stay in place for the next.
        If txtX.Text = "1" Then
            lblRacun.Text = " "
            lblDatum.Text = " "
            lblDPO.Text = " "
            lblDani.Text = " "
            lblIznos.Text = " "
            lblZatvoreno.Text = " "
            If Not myIsEUR Then
                lblOtvoreno.Text = LR(716) & " " & GetFirma.DomVal  'Za uplaitit u valuti
            Else
                lblOtvoreno.Text = LR(716) & " EUR"
            End If
            XrLabel2.Visible = False
            XrLabel3.Visible = False
            XrLabel4.Visible = False
            XrLabel5.Visible = False
            XrLabel6.Visible = False
            XrLabel8.Visible = False
            XrLabel9.Visible = False
        Else
            lblRacun.Text = LR(223) 'BROJ RACUNA
            lblDatum.Text = LR(261) 'DATUM
            lblDPO.Text = LR(933) 'DATUM DOSPIJECA
            lblDani.Text = LR(1615) 'BROJ DANA KASNJENJA/PREDUCENJA
            lblIznos.Text = LR(940) 'IZNOS
            lblZatvoreno.Text = LR(1430) 'ZATVORENO
            If Not myIsEUR Then
                lblOtvoreno.Text = LR(1431) & " " & GetFirma.DomVal 'OTVORENO
            Else
                lblOtvoreno.Text = LR(1431) & " EUR"
            End If
            XrLabel2.Visible = True
            XrLabel3.Visible = True
            XrLabel4.Visible = True
            XrLabel5.Visible = True
            XrLabel6.Visible = True
            XrLabel8.Visible = True
            XrLabel9.Visible = True
        End If
    End Sub
End Class
