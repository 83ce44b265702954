' Builds a printable monthly payroll report for one company from a DataSet fetched from the
' SolreRel service. The constructor does all the work in order. It calls the service and stops
' early on a reported error or exception. It then fills the company header from GetFirma, formats
' a period string from the first returned row and recomputes one income column for some rows.
' Finally it copies the table into PlateDataSet1, the report's data source, and swaps label texts
' when gLanguage selects the second language.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting

Partial Public Class PLMIP1023Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtPeriod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtJIB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSifra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtNaziv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The constructor empties this and adds a copy of the service's first table, so any tables
    ''' defined at design time are gone at run time.
    ''' </summary>
    Friend WithEvents PlateDataSet1 As PlateDataSet
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel53 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel81 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel80 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel79 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel78 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel77 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel76 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel75 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel73 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel71 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine

    ''' <summary>
    ''' On any early exit the report keeps its designer label texts and no data is bound.
    ''' </summary>
    Public Sub New(ByVal PLZID As Integer, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal ENTITET As Short)

        ' This call is required by the designer.
        InitializeComponent()
        Dim ErrorMessage As String = String.Empty

        ' Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet("PlateDataSet1")
        ' The endpoint address is set from Get_BL_Service_URI, so the call goes there rather than
        ' to the address in configuration.
        Dim svrPlate As New SolreRel.SolreRelClient
        svrPlate.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        svrPlate.ClientCredentials.UserName.Password = gAutoLoginPassword
        svrPlate.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            ' ErrorMessage is checked after the call, and non-blank text is shown as a warning
            ' before the constructor returns without filling any label.
            ds = svrPlate.MIP1023_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, 0, ErrorMessage)

            If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                WarningMessage(ErrorMessage)
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception, including communication failures, is reported with its full text
            ' under the report name.
            GlobalServiceMessage("PLMIP1023Report", ex.ToString)
            Exit Sub
        Finally
            ' Finally also runs on each Exit Sub above, so the client is closed, or aborted when
            ' faulted, on every path out of the Try.
            If svrPlate.State = System.ServiceModel.CommunicationState.Faulted Then
                svrPlate.Abort()
            Else
                svrPlate.Close()
            End If
        End Try

        ' Header fields come from GetFirma rather than the service data, so they are filled even
        ' when no rows come back.
        txtNaziv.Text = GetFirma.FirmaIme
        txtSifra.Text = GetFirma.Statistika

        txtJIB.Text = GetFirma.JIB

        Dim PeriodString As String = ""
        If ds.Tables(0).Rows.Count > 0 Then

            ' Only the first row sets the period, and 800 is subtracted from PLZ_MJESEC to get the
            ' month. For example, a stored 802 starts the range at "1.2.", and the next line ends
            ' it on the month's last day from Date.DaysInMonth, 28 or 29 depending on the year.
            PeriodString = "1." & ds.Tables(0).Rows(0)("PLZ_MJESEC") - 800 & "." & ds.Tables(0).Rows(0)("PLZ_GODINA") & ". - "
            PeriodString = PeriodString & Date.DaysInMonth(CInt(ds.Tables(0).Rows(0)("PLZ_GODINA")), CInt(ds.Tables(0).Rows(0)("PLZ_MJESEC") - 800)) & "." & ds.Tables(0).Rows(0)("PLZ_MJESEC") - 800 & "." & ds.Tables(0).Rows(0)("PLZ_GODINA") & "."
            ' When PLZID is -1, PLZ_DIO is left out. Any other value appends it in parentheses.
            If PLZID <> -1 Then
                PeriodString = PeriodString & "  (" & ds.Tables(0).Rows(0)("PLZ_DIO") & ")"
            End If
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Rows with PLS_BENEFICIRANISTAZ equal to 2 have F16_PRIHOD_UMANJEN replaced by
                ' NETO plus F20_POREZ, so NETO 1000 and F20_POREZ 80 give 1080. Other rows keep
                ' the service value.
                If ds.Tables(0).Rows(i)("PLS_BENEFICIRANISTAZ") = 2 Then
                    ds.Tables(0).Rows(i)("F16_PRIHOD_UMANJEN") = ds.Tables(0).Rows(i)("NETO") + ds.Tables(0).Rows(i)("F20_POREZ")
                End If
            Next
        Else
            'Report nema sumanju bas bas nicega
            PeriodString = " - "
        End If
        txtPeriod.Text = PeriodString
        ' The recomputed cells are marked unchanged, so the copied table carries no pending edits.
        ds.Tables(0).AcceptChanges()
        PlateDataSet1.Tables.Clear()
        ' A copy is needed because a DataTable that already belongs to ds cannot be added to a
        ' second DataSet.
        PlateDataSet1.Tables.Add(ds.Tables(0).Copy)

        ' gLanguage is lowercased first, so any casing of "hrvatski" selects these texts. For
        ' other values, the title, section and footer labels keep their designer text.
        If gLanguage.ToLower = "hrvatski" Then
            txtTitle.Text = "Mjesečno izvješće o isplaćenim plaćama, ostvarenim koristima i drugim oporezivim prihodima zaposlenika od nesamostalne djelatnosti, plaćenim doprinosima i akontaciji poreza na dohodak"
            XrLabel8.Text = "Dio  1 - Podatci o poslodavcu/isplatitelju i poreznom obvezniku"
            XrLabel9.Text = "1) JIB/JMB poslodavca/isplatitelja"
            XrLabel13.Text = "4) Broj Uposlenih"
            XrLabel14.Text = "5) Ukupan prihod (zbroj kol. 10 sa svih listova)"
            XrLabel16.Text = "6) Ukupan iznos doprinosa (zbroj kol. 15 sa svih listova)"
            XrLabel17.Text = "7) Ukupan iznos osobnog odbitka (zbroj kol. 18 sa svih listova)"
            XrLabel18.Text = "8) Ukupan iznos poreza (zbroj kol. 20 sa svih listova)"
            XrLabel10.Text = "Dio  2 - Podatci o isplaćenim plaćama i drugim oporezivim naknadama, obračunatim, obustavljenim i uplaćenim doprinosima i porezu"
            XrLabel40.Text = "17)" & vbCrLf & "Faktor osobnog odbitka prema poreznoj kartici"
            XrLabel41.Text = "18)" & vbCrLf & "Iznos osobnog odbitka" & vbCrLf & "(17 x 300 KM) "
            XrLabel35.Text = "22)" & vbCrLf & "Stupanj uvećanja"

            XrLabel79.Text = "Upoznat sam sa sankcijama propisanim Zakonom o Poreznoj upravi FBiH i izjavljujem da su svi podatci navedeni u ovoj prijavi točni, potpuni i jasni te potvrđujem da su svi porezi i doprinosi za ovog uposlenika uplaćeni."
            XrLabel80.Text = "Potpis poslodavca / isplatitelja"

        End If
    End Sub

End Class
