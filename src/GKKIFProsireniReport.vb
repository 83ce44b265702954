' Builds this report entirely in its constructor from the DataSet returned by
' classGKServisi.KIF_Prosireni, which must hold at least three tables. The first table is copied
' into the report's data component and also summed into two totals. The second table's SESTICA
' values are totalled and laid out per GKM_KONTO in one multi-line text. The third table's F47
' values are totalled. Header labels get company data and LR texts, and an optional flag hides the
' recap labels.
Imports DevExpress.XtraReports.UI
Partial Public Class GKKIFProsireniReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Holds the copy of the first result table, and the report rows come from this copy.
    ''' </summary>
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents txtFirma3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtValuta As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFirma1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblF01 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel66 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel69 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPrihodi As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSestica As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupnoPrihodiGK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupnoPrihodiKIF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupnoPDVGK As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtF47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUkupnoPDVKIF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPDV As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPrihodiPoKontima As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPrihodiKonta As DevExpress.XtraReports.UI.XRLabel

	Public Sub New(OdDat As Date, DoDat As Date, Knjiga As String, Samo As Int16, KnjigaOpisno As String, Vrsta As Int16, Optional BezRekap As Boolean = False)

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		Dim dset As DataSet
		dset = classGKServisi.KIF_Prosireni(OdDat, DoDat, Knjiga, Samo, Vrsta)
		RmIzvjestaji1.Tables.Clear()
		' The copy is taken before the loop below zeroes F12. Printed rows therefore keep their
		' original F12 values, while the totals use the zeroed ones.
		RmIzvjestaji1.Tables.Add(dset.Tables(0).Copy())
		CType(txtFirma1, XRFieldEmbeddableControl).Text = GetFirma.FirmaIme
		CType(txtFirma2, XRFieldEmbeddableControl).Text = GetFirma.Adresa & " " & GetFirma.GradIme
		CType(txtFirma3, XRFieldEmbeddableControl).Text = GetFirma.JIB
		CType(txtFirma4, XRFieldEmbeddableControl).Text = "(identifikacijski broj za indirektne poreze)"
		' Dates are joined as strings through implicit conversion, so their format follows the
		' current culture.
		CType(txtPeriod, XRFieldEmbeddableControl).Text = LR(608) & ":" & OdDat & "  " & LR(609) & ":" & DoDat
		CType(txtValuta, XRFieldEmbeddableControl).Text = GetFirma.DomVal
		CType(lblUkupno, XRFieldEmbeddableControl).Text = LR(557)
		CType(txtTitle, XRFieldEmbeddableControl).Text = LR(1989) & " - " & KnjigaOpisno
		CType(txtCopyRight, XRFieldEmbeddableControl).Text = My.Application.Info.Copyright
		Dim brojac As Integer = 0
		Dim iznos1 As Decimal = 0
		Dim iznos2 As Decimal = 0
		Dim iznos3 As Decimal = 0
		Dim iznos4 As Decimal = 0
		Dim lbl As String = ""
		For brojac = 0 To dset.Tables(0).Rows.Count() - 1

			' A row with nonzero F08 adds no F12 to the total. For example, F08=5, F10=100 and
			' F12=20 add only 100 to iznos1.
			If dset.Tables(0).Rows(brojac)("F08") <> 0D Then
				dset.Tables(0).Rows(brojac)("F12") = 0D
			End If
			' iznos1 accumulates F10+F12 and iznos3 accumulates F11+F13 over every row of the
			' first table.
			iznos1 = iznos1 + dset.Tables(0).Rows(brojac)("F10") + dset.Tables(0).Rows(brojac)("F12")
			iznos3 = iznos3 + dset.Tables(0).Rows(brojac)("F11") + dset.Tables(0).Rows(brojac)("F13")
		Next brojac

		CType(txtPrihodi, XRFieldEmbeddableControl).Text = FormatNumber(iznos1, 2)
		CType(txtPDV, XRFieldEmbeddableControl).Text = FormatNumber(iznos3, 2)
		For brojac = 0 To dset.Tables(1).Rows.Count - 1
			iznos2 += (NullToNula(dset.Tables(1).Rows(brojac)("SESTICA")))
			' Starts a new line before entries 3, 6, 9 and so on, so three konto entries share
			' each line. Entries 0 to 2 form the first line.
			If brojac Mod 3 = 0 And brojac <> 0 Then
				lbl += vbCrLf
			End If
			' Each entry is two spaces, the konto padded right with dots to 12 characters, then
			' the amount padded left with dots to 20. For example, konto "6000" gets 8 trailing
			' dots.
			lbl += "  " & (NullToPrazno(dset.Tables(1).Rows(brojac)("GKM_KONTO"))).PadRight(12, ".") & FormatNumber((NullToNula(dset.Tables(1).Rows(brojac)("SESTICA"))), 2).PadLeft(20, ".")

		Next brojac
		CType(txtSestica, XRFieldEmbeddableControl).Text = FormatNumber(iznos2, 2)
		For brojac = 0 To dset.Tables(2).Rows.Count - 1
			iznos4 += (NullToNula(dset.Tables(2).Rows(brojac)("F47")))
		Next brojac
		CType(txtF47, XRFieldEmbeddableControl).Text = FormatNumber(iznos4, 2)

		' An empty second table leaves this text empty and txtSestica at 0.00.
		CType(txtPrihodiKonta, XRFieldEmbeddableControl).Text = lbl


		If Vrsta = 1 Then
			CType(txtValuta, XRFieldEmbeddableControl).Text = LR(1637) & " " & CType(txtValuta, XRFieldEmbeddableControl).Text
		ElseIf Vrsta = 2 Then
			CType(txtValuta, XRFieldEmbeddableControl).Text = LR(253) & " " & CType(txtValuta, XRFieldEmbeddableControl).Text
		End If
		' All values have been read into labels by this point. The report keeps only the table
		' copy added above.
		dset.Dispose()
		' The totals are still computed. They are only hidden from the printed recap.
		If BezRekap Then

			lblUkupnoPrihodiKIF.Visible = False
			lblUkupnoPrihodiGK.Visible = False
			lblUkupnoPDVKIF.Visible = False
			lblUkupnoPDVGK.Visible = False
			txtPrihodi.Visible = False
			txtSestica.Visible = False
			txtPDV.Visible = False
			txtF47.Visible = False
			lblPrihodiPoKontima.Visible = False
			txtPrihodiKonta.Visible = False
		End If
		If gLanguage.ToLower = "hrvatski" Then CType(txtFirma4, XRFieldEmbeddableControl).Text = "(identifikacijski broj za neizravne poreze)"
	End Sub


End Class
