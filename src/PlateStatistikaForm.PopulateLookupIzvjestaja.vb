' Each of four lookup editors is filled from the CloudCommon service when the form loads, and four
' printable components share one report header. One client, given the auto-login credentials and
' the endpoint from Get_BL_Service_URI, serves all four Statistika_Combo calls. It is closed after
' the last fetch, or aborted in Finally if anything threw first. An error is only reported, so
' lookups filled before the failure keep their data and the later ones stay empty.
Imports LineWin.CloudCommon

Partial Public Class PlateStatistikaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub PopulateLookupIzvjestaja()

        ' Credentials and address are set before the first call because that call opens the
        ' channel.
        Dim vCloudCommon As New CloudCommonClient
        vCloudCommon.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        vCloudCommon.ClientCredentials.UserName.Password = gAutoLoginPassword
        vCloudCommon.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudCommon"))

        Dim vStatistika_Kadrovska As New DataTable("Kadrovi")
        Dim vStatistika_Osnovice As New DataTable("Osnovice")
        Dim vStatistika_Dodaci As New DataTable("Dodaci")
        Dim vStatistika_Obustave As New DataTable("Obustave")
        Dim vNewRowKadrovska As DataRow
        ' This becomes True only after Close returns, so Finally can tell a clean shutdown from a
        ' failed one.
        Dim vClosedCloudCommon As Boolean = False

        Try

            ' Only the first table of the returned DataSet is used, and it must have STA_ID and
            ' STA_NAZIV columns. A row with STA_ID 0 and the text from LR(314, -1) is inserted at
            ' index 0, so it is listed first, and EditValue = 0 selects it.
            vStatistika_Kadrovska = vCloudCommon.Statistika_Combo(gFirmaGUID, enumTipStatistikeGlobal.Kadrovska).Tables(0)
            vNewRowKadrovska = vStatistika_Kadrovska.NewRow()
            vNewRowKadrovska("STA_ID") = 0
            vNewRowKadrovska("STA_NAZIV") = LR(314, -1)
            vStatistika_Kadrovska.Rows.InsertAt(vNewRowKadrovska, 0)
            LookUpKadrovska.Properties.DataSource = vStatistika_Kadrovska.DefaultView
            LookUpKadrovska.Properties.DisplayMember = "STA_NAZIV"
            LookUpKadrovska.Properties.ValueMember = "STA_ID"
            ' The display column is appended to the editor's column collection rather than
            ' replacing it.
            Dim vColumnaStat1 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("STA_NAZIV", LR(336, -1), 180)
            LookUpKadrovska.Properties.Columns.Add(vColumnaStat1)
            LookUpKadrovska.EditValue = 0

            ' This repeats the Kadrovska steps for the Osnovice type, reusing the same row
            ' variable.
            vStatistika_Osnovice = vCloudCommon.Statistika_Combo(gFirmaGUID, enumTipStatistikeGlobal.Osnovice).Tables(0)
            vNewRowKadrovska = vStatistika_Osnovice.NewRow()
            vNewRowKadrovska("STA_ID") = 0
            vNewRowKadrovska("STA_NAZIV") = LR(314, -1)
            vStatistika_Osnovice.Rows.InsertAt(vNewRowKadrovska, 0)
            LookUpOsnovice.Properties.DataSource = vStatistika_Osnovice.DefaultView
            LookUpOsnovice.Properties.DisplayMember = "STA_NAZIV"
            LookUpOsnovice.Properties.ValueMember = "STA_ID"
            Dim vColumnaStat2 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("STA_NAZIV", LR(336, -1), 180)
            LookUpOsnovice.Properties.Columns.Add(vColumnaStat2)
            LookUpOsnovice.EditValue = 0

            ' This repeats the same steps for the Dodaci type.
            vStatistika_Dodaci = vCloudCommon.Statistika_Combo(gFirmaGUID, enumTipStatistikeGlobal.Dodaci).Tables(0)
            vNewRowKadrovska = vStatistika_Dodaci.NewRow()
            vNewRowKadrovska("STA_ID") = 0
            vNewRowKadrovska("STA_NAZIV") = LR(314, -1)
            vStatistika_Dodaci.Rows.InsertAt(vNewRowKadrovska, 0)
            LookUpDodaci.Properties.DataSource = vStatistika_Dodaci.DefaultView
            LookUpDodaci.Properties.DisplayMember = "STA_NAZIV"
            LookUpDodaci.Properties.ValueMember = "STA_ID"
            Dim vColumnaStat3 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("STA_NAZIV", LR(336, -1), 180)
            LookUpDodaci.Properties.Columns.Add(vColumnaStat3)
            LookUpDodaci.EditValue = 0

            vStatistika_Obustave = vCloudCommon.Statistika_Combo(gFirmaGUID, enumTipStatistikeGlobal.Obustave).Tables(0)
            ' The channel is closed as soon as the fourth fetch returns, before the last lookup is
            ' built.
            vCloudCommon.Close()
            vClosedCloudCommon = True

            vNewRowKadrovska = vStatistika_Obustave.NewRow()
            vNewRowKadrovska("STA_ID") = 0
            vNewRowKadrovska("STA_NAZIV") = LR(314, -1)
            vStatistika_Obustave.Rows.InsertAt(vNewRowKadrovska, 0)
            LookUpObustave.Properties.DataSource = vStatistika_Obustave.DefaultView
            LookUpObustave.Properties.DisplayMember = "STA_NAZIV"
            LookUpObustave.Properties.ValueMember = "STA_ID"
            Dim vColumnaStat4 As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("STA_NAZIV", LR(336, -1), 180)
            LookUpObustave.Properties.Columns.Add(vColumnaStat4)
            LookUpObustave.EditValue = 0

        Catch ex As Exception

            ' The full exception text is reported and not rethrown, so the form still opens.
            GlobalServiceMessage("KarticeRobnoPivot-PopulateLookupIzvjestaja", ex.ToString)

        Finally

            ' Abort is used when a call or Close itself threw, since a faulted channel cannot be
            ' closed gracefully.
            If Not vClosedCloudCommon Then
                vCloudCommon.Abort()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' The lookups are populated once, when the form first loads.
    ''' </summary>
    Private Sub PlateStatistikaForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PopulateLookupIzvjestaja()
    End Sub

    ''' <summary>
    ''' A single handler serves all four components, so every printed report gets the same header.
    ''' </summary>
    Private Sub PrintableComponent_CreateReportHeaderArea(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs) _
        Handles PrintableComponent1.CreateReportHeaderArea, PrintableComponent2.CreateReportHeaderArea, PrintableComponent3.CreateReportHeaderArea,
            PrintableComponent4.CreateReportHeaderArea
        ' The screen title is centred in a box half the page wide; the firm name sits top left.
        Dim textH As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(Me.Text, Color.Navy, New RectangleF(e.Graph.ClientPageSize.Width \ 4 + 40, 0, e.Graph.ClientPageSize.Width \ 2, 40), DevExpress.XtraPrinting.BorderSide.None)
        ' The title box starts at a quarter of the page width plus 40 and spans half the page
        ' width. With a width of 800, it runs from 240 to 640, so its centre sits 40 right of the
        ' page centre.
        textH.Font = New Font("Tahoma", 14, FontStyle.Bold)
        textH.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        
        ' The firm name goes in a fixed 150 by 25 box at the page origin, left-aligned, in smaller
        ' regular type.
        Dim textF As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString(GetFirma.FirmaIme, Color.Black, New RectangleF(0, 0, 150, 25), DevExpress.XtraPrinting.BorderSide.None)
        textF.Font = New Font("Tahoma", 8.25, FontStyle.Regular)
        textF.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Near)
    End Sub
End Class
