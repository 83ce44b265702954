' Fetches one of seven electronic payroll exports from the SolreRel service and writes the bytes
' to a file the user picks. Load fills the kind combo from Vrste and defaults the month and year
' to the current ones and the date to today. btnExport_Click passes the combo index to Izvoz,
' which picks the service call by that index, so Vrste and the Select Case must keep the same
' order. An empty or null result ends the export without opening a save dialog.
Imports System.ServiceModel

''' <summary>
''' Elektronski izvozi plata u fajl (SolreRel): EPP, EPP2, EPP XML, EPP XML po obracunskim
''' jedinicama, MIP-1023, MIP-1023 RS (za mjesec i godinu na datum) i SYNOLIA-1022 (za godinu na datum).
''' </summary>
Public Class PlateUpitnaExporti

    ''' <summary>
    ''' Indexes 2 and 3 are also what btnExport_Click checks to add the ".xml" extension.
    ''' </summary>
    Private ReadOnly Vrste As String() = {"EPP", "EPP2", "EPP XML", "EPP XML ObrJed", "MIP-1023", "MIP-1023 RS", "SYNOLIA-1022"}

    Private Sub PlateUpitnaExporti_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        cboVrsta.Properties.Items.AddRange(Vrste)
        cboVrsta.SelectedIndex = 0
        seMjesec.EditValue = Now.Month
        seGodina.EditValue = Now.Year
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
    End Sub

    ''' <summary>The bytes of the chosen export for the month, year and date given.</summary>
    Friend Function Izvoz(ByVal Vrsta As Integer) As Byte()
        Dim poruka As String = String.Empty
        ' An empty spin editor becomes 0 through NullToNula, and that 0 is passed to the service
        ' unchanged.
        Dim mjesec As Short = CShort(NullToNula(seMjesec.EditValue))
        Dim godina As Short = CShort(NullToNula(seGodina.EditValue))
        ' A blank date is reset to today before CDate so the conversion has a value to read.
        If deDatum.Text = "" Then deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Dim datum As Date = CDate(deDatum.EditValue)
        Dim bajti As Byte() = Nothing
        Try
            SetHourGlass(True)
            Dim clPlateClnt = New SolreRel.SolreRelClient
            clPlateClnt.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            clPlateClnt.ClientCredentials.UserName.Password = gAutoLoginPassword
            clPlateClnt.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
            Select Case Vrsta
                Case 0 : bajti = clPlateClnt.Elektronski_EPP(gFirmaGUID, mjesec, godina, poruka)
                Case 1 : bajti = clPlateClnt.Elektronski_EPP2(gFirmaGUID, mjesec, godina, poruka)
                Case 2 : bajti = clPlateClnt.Elektronski_EPP_XML(gFirmaGUID, mjesec, godina, poruka)
                Case 3 : bajti = clPlateClnt.Elektronski_EPP_XML_ObrJed(gFirmaGUID, mjesec, godina, poruka)
                ' Only cases 4 to 6 use the date, and case 6 sends the year without the month.
                Case 4 : bajti = clPlateClnt.Elektronski_MIP1023(gFirmaGUID, mjesec, godina, datum, poruka)
                Case 5
                    ' The RS call is always given an empty jib.
                    Dim jib As String = String.Empty
                    bajti = clPlateClnt.Elektronski_MIP1023_RS(gFirmaGUID, mjesec, godina, datum, jib, poruka)
                Case 6 : bajti = clPlateClnt.Elektronski_SYNOLIA1022(gFirmaGUID, godina, datum, poruka)
            End Select
            clPlateClnt.Close()
        Catch ex As Exception
            GlobalServiceMessage("PlateUpitnaExporti-Izvoz", ex.ToString)
            ' On failure the poruka warning below is skipped, and the caller stops because the
            ' result is Nothing.
            Return Nothing
        Finally
            SetHourGlass(False)
        End Try
        ' This runs after Finally has cleared the hourglass, and it also runs when bytes did come
        ' back.
        If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Return bajti
    End Function

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ' SelectedIndex -1 (nothing chosen) falls back to 0, the first kind.
        Dim vrsta As Integer = Math.Max(cboVrsta.SelectedIndex, 0)
        Dim bajti As Byte() = Izvoz(vrsta)
        If bajti Is Nothing OrElse bajti.Length = 0 Then Exit Sub
        Using sfd As New SaveFileDialog
            ' Spaces become underscores and the year is appended, so index 2 gives "EPP_XML_" plus
            ' the year plus ".xml"; the other kinds get no extension.
            sfd.FileName = Vrste(vrsta).Replace(" ", "_") & "_" & CStr(seGodina.EditValue) & If(vrsta = 2 OrElse vrsta = 3, ".xml", "")
            If sfd.ShowDialog = DialogResult.OK Then
                System.IO.File.WriteAllBytes(sfd.FileName, bajti)
                Sviraj("SNIMI")
            End If
        End Using
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
