' Lists posted orders for a year and takes the focused one back, sending both calls to a back end
' chosen by the form's flags. myPosiljalacHotel = 1 overrides everything and uses classPosjeta.
' Otherwise myPosiljalac picks CloudAlati for 21 and CloudGK for the rest: 5 and 61 have their own
' list calls, and any other value uses the general one. The flags must be set before the form
' loads, because Load shows chkPovezani and fills the grid from them. Column names differ by
' source, so Kolona finds type, number and date by name suffix.
Imports System.ServiceModel

''' <summary>
''' Povrat proknjizenog naloga: lista naloga za godinu i povrat izabranog.
''' myPosiljalac 1 glavna knjiga (PopulateGridPovratNaloga, BrisiNalog iz GK), 5 stalna sredstva
''' (PopulateGridPovratNaloga_Stalna, PovratNaloga_Stalna), 21 fakture usluga (CloudAlati
''' FU_PovratNalogaGrid, FU_VratiNalog), 61 ulazne fakture (UF_PovratNalogaGrid, BrisiNalog iz GK);
''' myPosiljalacHotel 1 hotel (classPosjeta, CloudHotel PovratNaloga_*).
''' </summary>
Public Class GKPovratNalogaForm
    Friend myPosiljalac As Integer
    Friend myPosiljalacHotel As Integer

    Private Function KlijentGK() As CloudGK.CloudGKClient
        Dim xws As New CloudGK.CloudGKClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Return xws
    End Function

    Private Function KlijentAlati() As CloudAlati.CloudAlatiClient
        Dim xws As New CloudAlati.CloudAlatiClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Return xws
    End Function

    ''' <summary>The value of the row's column whose name ends with the given name (VN, NALOG, DATNALOG).</summary>
    Private Shared Function Kolona(ByVal red As DataRow, ByVal ime As String) As Object
        ' ime must be upper case, since only the column name is upper-cased; a column named
        ' "gk_VN" matches "VN", and the first matching column wins.
        For Each c As DataColumn In red.Table.Columns
            If c.ColumnName.ToUpper = ime OrElse c.ColumnName.ToUpper.EndsWith("_" & ime) Then Return red(c)
        Next
        Return Nothing
    End Function

    Private Sub GKPovratNalogaForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        ' A positive gUserGodina takes precedence over the current year.
        sePeriod.EditValue = If(gUserGodina > 0, CInt(gUserGodina), Now.Year)
        ' The linked-orders option is shown only for the general ledger list, the only call that
        ' receives it.
        chkPovezani.Visible = (myPosiljalacHotel <> 1 AndAlso myPosiljalac = 1)
        PopulateGrid()
    End Sub

    Private Sub GKPovratNalogaForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The default instance is reused by the ribbon; the hotel flag belongs to one opening.
        myPosiljalacHotel = 0
    End Sub

    Friend Sub PopulateGrid()
        ' The year goes as text to the services and as an integer to classPosjeta.
        Dim period As String = CStr(NullToNula(sePeriod.EditValue))
        Dim poruka As String = String.Empty
        Dim ds As DataSet = Nothing
        Try
            SetHourGlass(True)
            If myPosiljalacHotel = 1 Then
                ds = classPosjeta.PopulateGridPovratNaloga(gHotel_ObjekatID, CInt(period))
            ElseIf myPosiljalac = 21 Then
                Dim xws = KlijentAlati()
                ds = xws.FU_PovratNalogaGrid(gFirmaGUID, period)
                xws.Close()
            Else
                Dim xws = KlijentGK()
                Select Case myPosiljalac
                    Case 5
                        ds = xws.PopulateGridPovratNaloga_Stalna(gFirmaGUID, period, poruka)
                    Case 61
                        ds = xws.UF_PovratNalogaGrid(gFirmaGUID, period)
                    Case Else
                        ds = xws.PopulateGridPovratNaloga(gFirmaGUID, period, CShort(If(chkPovezani.Checked, 1, 0)), poruka)
                End Select
                xws.Close()
            End If
            ' Only the CloudGK calls for 5 and for the general case fill poruka; the others leave
            ' it empty.
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As Exception
            GlobalServiceMessage("GKPovratNalogaForm-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
        ' Binding happens after the hourglass is reset, and a failed or empty load leaves the
        ' previous list on screen.
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCNalozi.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    ''' <summary>Returns the focused order; True when the service took it back.</summary>
    Friend Function VratiNalog() As Boolean
        Dim red As DataRow = GVNalozi.GetFocusedDataRow
        If red Is Nothing Then Return False
        Dim vn As String = NullToPrazno(Kolona(red, "VN"))
        Dim nalog As String = NullToPrazno(Kolona(red, "NALOG"))
        Dim dat As Object = Kolona(red, "DATNALOG")
        ' A missing order date falls back to now, which for BrisiNalog also sets the year to the
        ' current one.
        Dim datNalog As Date = If(dat Is Nothing OrElse IsDBNull(dat), Now, CDate(dat))
        Dim poruka As String = String.Empty
        Dim ok As Boolean = False
        Try
            SetHourGlass(True)
            If myPosiljalacHotel = 1 Then
                ok = classPosjeta.PovratNaloga_Execute(vn, nalog, datNalog)
            ElseIf myPosiljalac = 21 Then
                Dim xws = KlijentAlati()
                ok = xws.FU_VratiNalog(gFirmaGUID, vn, nalog, datNalog, poruka)
                xws.Close()
            Else
                Dim xws = KlijentGK()
                If myPosiljalac = 5 Then
                    ok = xws.PovratNaloga_Stalna(gFirmaGUID, vn, nalog, datNalog, poruka)
                Else
                    ' For 61 and every value other than 5 and 21, the order is taken back through
                    ' BrisiNalog, with the year taken from the order date.
                    ok = xws.BrisiNalog(gFirmaGUID, vn, nalog, CShort(Year(datNalog)), True, poruka)
                End If
                xws.Close()
            End If
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
        Catch ex As Exception
            GlobalServiceMessage("GKPovratNalogaForm-VratiNalog", ex.ToString)
            ' An exception counts as a failed return, so btnPovrat_Click neither plays the sound
            ' nor reloads the list.
            ok = False
        Finally
            SetHourGlass(False)
        End Try
        Return ok
    End Function

    Private Sub btnPovrat_Click(sender As Object, e As EventArgs) Handles btnPovrat.Click
        Dim red As DataRow = GVNalozi.GetFocusedDataRow
        If red Is Nothing Then Exit Sub
        ShowYesNo("Povrat naloga " & NullToPrazno(Kolona(red, "VN")) & "-" & NullToPrazno(Kolona(red, "NALOG")) & "?", "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        If VratiNalog() Then
            Sviraj("SNIMI")
            PopulateGrid()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
