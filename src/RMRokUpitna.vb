' Collects an optional partner code, article code and date, then opens a ribbon print preview of
' an RMRokoviReport built from those values. When a code field is left, the partner or article
' code is looked up and its name is shown beside it. If the lookup finds nothing, a search form is
' opened with the typed text, and a callback writes the chosen code and name back into the form.
' In the article field, a leading "/", "*" or "-" picks the search mode and the caption. The radio
' group's index decides whether the report gets the date as text or as a Date.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class RMRokUpitna

    ''' <summary>
    ''' Picks the help topic for the help button; values other than 1, 2 and 3 open nothing. It is
    ''' Friend so a caller can set it before showing the form.
    ''' </summary>
    Friend myVS As Short = 0
    Private cPartner As classPartneri
    ''' <summary>
    ''' Holds the article field's value from when it got focus, so Validating can skip the lookup
    ''' when the text was not edited.
    ''' </summary>
    Private OLDSifra As String = ""
    Private _konto As Short
    Private _KontoKodSifre As Short = -1
    ''' <summary>
    ''' Holds the last resolved article, set either by Validating or by the search form's callback.
    ''' </summary>
    Private myArtikalStruktura As ArtikalStruktura

    Private Sub RMRokUpitna_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()

        deRok.EditValue = FMDT(Now, DateFormat.ShortDate)

        txtPartner.Focus()
    End Sub

    Private Sub KontniPlanForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case 1
                HelpPoziv(121326)
            Case 2
                HelpPoziv(131527)
            Case 3
                HelpPoziv(1415029)
        End Select

        ' Cancelling stops the form from entering standard context-help mode after the topic has
        ' been opened.
        e.Cancel = True
    End Sub

    Private Sub Resursi()
        Me.Text = LR(1663, -1) '"Pregled zaliha po rokovima trajanja"
        lblPartner.Text = LR(495, -1)   '"Partner"
        lblSifra.Text = LR(181, -1)     '"Šifra"
        lblROK.Text = LR(1663, -1)

        lbnPartner.Text = ""
        lbnSifra.Text = ""

        btnIzlaz.Text = LR(15, 0)      '"Izlaz"
        btnPrintaj.Text = LR(160, 0)   '"Printaj"

        'Prilagodba korisničkih interfejsa
        If ImaLicencuCyteRen() Then
            ' Removing index 1 shifts any later items down, which changes the SelectedIndex values
            ' that Printaj switches on.
            rgSintAnalitika.Properties.Items.RemoveAt(1)
        End If
    End Sub

#Region "Šifra artikla"
    Private Sub txtSifra_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.GotFocus
        OLDSifra = NullToPrazno(CType(sender, TextEdit).EditValue)

        'Selekcija svog teksta
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSifra.EditValueChanged
        ' The caption is chosen only when the first character is typed, so later keystrokes leave
        ' it alone; "/", "*" and "-" match the search modes used in Validating.
        If Me.txtSifra.Text.Length = 1 Then
            Select Case Me.txtSifra.Text.Substring(0, 1)
                Case "/"
                    lblSifra.Text = LR(340, -1) '"Dio šifre"
                Case "*"
                    lblSifra.Text = LR(339, -1) '"Bar Kod"
                Case "-"
                    lblSifra.Text = LR(1118, -1) '"Naziv artikla"
                Case Else
                    lblSifra.Text = LR(181, -1) '"Šifra"
            End Select
        Else
            If Me.txtSifra.Text.Length = 0 Then
                lblSifra.Text = LR(181, -1) '"Šifra"
                lbnSifra.Text = String.Empty
            End If
        End If
    End Sub

    Private Sub txtSifra_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles txtSifra.Validating
        Dim myText As TextEdit = CType(sender, TextEdit)

        If myText.Text <> "" Then
            ' If the value is the same as at focus, the lookup is skipped and the name already
            ' shown is kept.
            If OLDSifra = myText.EditValue Then
                Exit Sub
            End If

            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(myText.Text, 0, False)
            ' An empty name means the lookup failed, so the search form opens with the typed text
            ' and a mode taken from its first character.
            If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                'Trazim u bazi sa mogucnoscu dodavanja
                Dim frmArtikli As New ArtikliForm
                frmArtikli.PosiljalacVrijednost = myText.Text

                Select Case myText.Text.Substring(0, 1)
                    Case "/"
                        frmArtikli.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Case "*"
                        frmArtikli.VrstaPoziva = VrstaPozivaEnum.BarKod
                    Case "-"
                        frmArtikli.VrstaPoziva = VrstaPozivaEnum.Naziv
                    Case Else
                        frmArtikli.VrstaPoziva = VrstaPozivaEnum.Sifra
                End Select

                frmArtikli.SetArtikalCallBack = AddressOf ArtikalCallBack
                ' If the search is abandoned, the field and name are cleared and e.Cancel keeps
                ' focus in the field.
                If frmArtikli.ShowDialog() <> DialogResult.OK Then
                    txtSifra.Text = String.Empty
                    lblSifra.Text = LR(181, -1)
                    lbnSifra.Text = String.Empty
                    e.Cancel = True
                End If
                frmArtikli.Close()
                frmArtikli.Dispose()
            Else
                lblSifra.Text = LR(181, -1) '"Šifra"

                ' Replaces the typed text, such as a barcode or partial code, with the article's
                ' own code.
                myText.EditValue = myArtikalStruktura.Sifra
                Me.lbnSifra.Text = myArtikalStruktura.NazivZaLablu
            End If
        Else
            Me.lbnSifra.Text = String.Empty
        End If
    End Sub
    Private Sub ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        Me.txtSifra.Text = Sifra
        ' Called by the search form when an article is chosen; it looks the article up again to
        ' get the name for the label.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, 0, True)
        Me.lbnSifra.Text = myArtikalStruktura.NazivZaLablu
    End Sub
#End Region

#Region "Šifra partnera"
    Private Sub txtPartner_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPartner.LostFocus
        If txtPartner.Text <> "" Then
            ' A Naziv of "" from the lookup is treated as "partner not found".
            cPartner = New classPartneri(txtPartner.Text)
            If cPartner.Naziv <> "" Then
                lbnPartner.Text = cPartner.Naziv
            Else
                Dim frmPartneri As New PartneriForm(1)
                frmPartneri.SetPartnerCallBack = AddressOf PartnerCallback

                ' Only a leading "-" sets name search; any other text leaves the form's default
                ' mode.
                If txtPartner.Text.StartsWith("-") Then frmPartneri.VrstaPoziva = VrstaPozivaEnum.Naziv
                frmPartneri.PosiljalacVrijednost = txtPartner.Text

                If frmPartneri.ShowDialog(Me) <> DialogResult.OK Then
                    txtPartner.Text = String.Empty
                    lbnPartner.Text = String.Empty
                End If
                frmPartneri.Close()
                frmPartneri.Dispose()
            End If
            ' The lookup object is disposed in both branches, after the search form has closed.
            cPartner.Dispose()
        Else
            lbnPartner.Text = String.Empty
        End If
    End Sub
    Private Sub PartnerCallback(ByVal PartnerSifra As String, ByVal PartnerNaziv As String)
        Me.txtPartner.Text = PartnerSifra
        Me.lbnPartner.Text = PartnerNaziv
    End Sub
#End Region

    Private Sub btnIzlaz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintaj.Click
        Printaj()
    End Sub

    Private Sub Printaj()
        Dim moj1 As String = ""
        Dim moj2 As Date

        ' Index 0 passes the date as text from DatToStr, or "" when the date is blank. Index 1
        ' passes a Date and falls back to today when blank. Any other index leaves moj1 as "" and
        ' moj2 at its default Date value.
        Select Case rgSintAnalitika.SelectedIndex
            Case 0
                If deRok.Text = "" Then
                    moj1 = ""
                Else
                    moj1 = DatToStr(CDate(deRok.EditValue))
                End If
            Case 1
                If deRok.Text = "" Then
                    moj2 = FMDT(Now, DateFormat.ShortDate)
                Else
                    moj2 = CDate(deRok.EditValue)
                End If
        End Select

        ' Partner and article are passed as the raw field text, and the radio index is passed as a
        ' Short mode.
        Dim myRPT As XtraReport = New RMRokoviReport(txtPartner.Text, txtSifra.Text, moj1, moj2, CType(rgSintAnalitika.SelectedIndex, Short))

        Dim PrintTool As New ReportPrintTool(myRPT, False)
        PrintTool.ShowRibbonPreview()

    End Sub

End Class
