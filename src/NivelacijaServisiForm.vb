' Creates a new header on the server for the warehouse in mySkladiste and hands its ID back to the
' opening form. The caller sets the Friend fields before showing the form, because Load reads
' MyPosiljalac to build the mode list and to choose which controls appear. On Create,
' btnKreiraj_Click checks the input and calls Kreiraj, which picks one of three service calls by
' MyPosiljalac. A non-zero ID goes to PopulateRobnoCallback, and then the form closes.
Imports System.ServiceModel

''' <summary>
''' Novo zaglavlje nivelacije, inventure ili periodicne inventure na skladistu mySkladiste, samo
''' zaglavlje, sa svim siframa ili sa upisanim siframa (Nivelacija_Nova, Inventura_Nova,
''' InventuraPeriodicna_Nova prema MyPosiljalac); ID novog zaglavlja ide kroz PopulateRobnoCallback.
''' </summary>
Public Class NivelacijaServisiForm
    ''' <summary>
    ''' Any value other than "Inventura" or "InventuraPeriodicna" takes the Nivelacija_Nova branch
    ''' in Kreiraj.
    ''' </summary>
    Friend MyPosiljalac As String = "Nivelacija"
    Friend mySkladiste As Short
    Friend MyVS As VrsteSkladista
    Friend MyVD As VrsteDokumenata
    Friend PopulateRobnoCallback As PopulateRMDelegat

    Private Sub NivelacijaServisiForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        dtDatum.DateTime = Now.Date
        lueObrJed.Properties.DataSource = classObrJed.PopulateLookupObrJed(False)
        lueObrJed.Properties.DisplayMember = "DM"
        lueObrJed.Properties.ValueMember = "VM"
        cboVrsta.Properties.Items.Clear()
        ' Periodicna inventura nema "samo zaglavlje" (Vrsta 1 ili 2), pa stavke pocinju od 1.
        If MyPosiljalac <> "InventuraPeriodicna" Then cboVrsta.Properties.Items.Add("Samo zaglavlje")
        cboVrsta.Properties.Items.Add("Sve sifre")
        cboVrsta.Properties.Items.Add("Upisane sifre")
        cboVrsta.SelectedIndex = 0
        Dim jeInventura As Boolean = (MyPosiljalac = "Inventura")
        chkSamoStanje.Visible = jeInventura
        chkNaNulu.Visible = jeInventura
        lueObrJed.Enabled = (MyPosiljalac <> "InventuraPeriodicna")
    End Sub

    ''' <summary>Vrsta za servis: 0 samo zaglavlje, 1 sve sifre, 2 niz sifri.</summary>
    Friend Function Vrsta() As Short
        ' The periodic list has no first item, so its index is shifted by one. Index 0 ("Sve
        ' sifre") gives 1, and index 1 gives 2.
        If MyPosiljalac = "InventuraPeriodicna" Then Return CShort(cboVrsta.SelectedIndex + 1)
        Return CShort(cboVrsta.SelectedIndex)
    End Function

    ''' <summary>Upisane sifre (jedna u redu ili odvojene zarezom) u tabeli SIFRA.</summary>
    Friend Function SifreDS() As DataSet
        Dim ds As New DataSet
        Dim dt As DataTable = ds.Tables.Add("SIFRE")
        dt.Columns.Add("SIFRA", GetType(String))
        ' For example, "A1, B2" followed by a line break and "C3" gives A1, B2 and C3. The empty
        ' piece between CR and LF is dropped by RemoveEmptyEntries, and whitespace-only pieces are
        ' dropped by the Trim check.
        For Each s As String In memSifre.Text.Split(New Char() {","c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            If s.Trim <> "" Then dt.Rows.Add(s.Trim)
        Next
        Return ds
    End Function

    ''' <summary>Pravi zaglavlje; vraca njegov ID (0 kad servis odbije, poruka u sMessage).</summary>
    Friend Function Kreiraj(ByRef sMessage As String) As Integer
        Dim ws As New CloudRM.CloudRMClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim noviID As Integer
        Dim obrJed As String = NullToPrazno(lueObrJed.EditValue)
        Select Case MyPosiljalac
            Case "Inventura"
                noviID = ws.Inventura_Nova(gFirmaGUID, dtDatum.DateTime.Date, mySkladiste, Vrsta(), SifreDS(), obrJed, chkSamoStanje.Checked, chkNaNulu.Checked, CShort(MyVD), sMessage)
            Case "InventuraPeriodicna"
                noviID = ws.InventuraPeriodicna_Nova(gFirmaGUID, dtDatum.DateTime.Date, mySkladiste, Vrsta(), SifreDS(), sMessage)
            Case Else
                noviID = ws.Nivelacija_Nova(gFirmaGUID, dtDatum.DateTime.Date, mySkladiste, Vrsta(), SifreDS(), obrJed, sMessage)
        End Select
        ws.Close()
        Return noviID
    End Function

    Private Sub btnKreiraj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKreiraj.Click
        ' Kind 2 needs typed codes, so an empty memo stops here before any service call is made.
        If Vrsta() = 2 AndAlso memSifre.Text.Trim = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim sMessage As String = ""
        Dim noviID As Integer
        SetHourGlass(True)
        Try
            noviID = Kreiraj(sMessage)
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("NivelacijaServisiForm", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A service message is shown even when an ID came back. An ID of 0 keeps the form open so
        ' the user can change the input and try again.
        If NullToPrazno(sMessage) <> "" Then WarningMessage(sMessage)
        If noviID = 0 Then Exit Sub
        ' The callback is optional. The form closes after any non-zero ID, whether or not a
        ' callback is set.
        If PopulateRobnoCallback IsNot Nothing Then PopulateRobnoCallback.Invoke(noviID)
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
