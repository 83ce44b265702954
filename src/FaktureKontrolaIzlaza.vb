' Lets a user confirm outgoing line-item quantities in a DevExpress grid, and then marks the
' record as checked through a web service. The caller fills DTStavke and myFazId before the form
' loads. Load adds an empty KontrolnaKolona column and binds the table to the grid. Validating the
' code box finds a row by RMS_SIFRA and stores its handle in myRowHandle. Leaving the quantity
' editor writes the entered value into that row's KontrolnaKolona, clears the inputs and
' re-evaluates the finish button. The button is enabled only while every row's control value
' equals its RMS_IZLAZ.
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel

Public Class FaktureKontrolaIzlaza

    ''' <summary>
    ''' Record id sent to PromjeniStatusPredracuna on completion; the caller must set it.
    ''' </summary>
    Friend myFazId As Integer
    ''' <summary>
    ''' Items table supplied by the caller; it must not already contain a KontrolnaKolona column, or
    ''' the Add call in Load throws a duplicate-name exception.
    ''' </summary>
    Friend DTStavke As DataTable
    Private regularnaBoja As Color
    ''' <summary>
    ''' Handle of the row matched by the last validation; -1 means no row, which blocks the write in
    ''' ceKolicina_Leave.
    ''' </summary>
    Private myRowHandle As Integer = -1
    Private myArtikalStruktura As ArtikalStruktura

    Public Sub New()
        InitializeComponent()

        ' The grid columns and the quantity editor use the same numeric format, so an entered
        ' quantity shows with the same precision as RMS_IZLAZ.
        colRMS_IZLAZ.DisplayFormat.FormatString = "n" & gK
        KontrolnaKolona.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.DisplayFormat.FormatString = "n" & gK
        ceKolicina.Properties.EditFormat.FormatString = "n" & gK
        ceKolicina.Properties.Mask.EditMask = "n" & gK
        ceKolicina.Properties.Precision = gK

        ' Captured before any styling so RowCellStyle can restore the default colour once a cell
        ' stops matching.
        regularnaBoja = GVSta.Columns(1).AppearanceCell.BackColor
    End Sub

    Private Sub FaktureKontrolaIzlaza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DTStavke.Columns.Add("KontrolnaKolona", GetType(Decimal))
        GCSta.DataSource = DTStavke
        btnKontrolaZavrsena.Enabled = False
        Resursi()
    End Sub

    Private Sub Resursi()

        'colRMS_ID
        colRMS_ID.Caption = "ID"
        'colRMS_SIFRA
        colRMS_SIFRA.Caption = LR(181, -1)
        'colART_KATBR
        colART_KATBR.Caption = LR(340, -1)
        'colART_NAZIV
        colART_NAZIV.Caption = LR(1118, -1)
        'colART_JM
        colART_JM.Caption = LR(338, -1)
        'colRMS_IZLAZ
        colRMS_IZLAZ.Caption = LR(929, -1)
        'colAGP_NAZIV
        colAGP_NAZIV.Caption = LR(341, -1)
        'btnOtkazi
        btnOtkazi.Text = LR(15, 0)
        'btnKontrolaZavrsena
        btnKontrolaZavrsena.Text = "&Kontrola završena"
    End Sub

    Private Sub txtSifraBarkod_Validating(sender As Object, e As CancelEventArgs) Handles txtSifraBarkod.Validating
        Dim sifraBarkod As TextEdit = CType(sender, TextEdit)
        myArtikalStruktura = New ArtikalStruktura

        ' An empty code skips all lookups, so focus can leave the box without an error.
        If sifraBarkod.Text <> String.Empty Then
            myRowHandle = -1
            Dim found As Boolean = False
            Dim GV = GCSta.FocusedView
            Dim GVC = CType(GV, ColumnView)
            GV.BeginUpdate()
            Dim colRMSSifra = GVC.Columns("RMS_SIFRA")

            Try
                ' LocateByValue returns Integer.MinValue (the invalid row handle) when no row
                ' holds the value; the search starts at -1.
                myRowHandle = GVC.LocateByValue(myRowHandle, colRMSSifra, sifraBarkod.Text)
                If myRowHandle = Integer.MinValue Then
                    found = False
                    myRowHandle = -1
                    ceKolicina.Value = FMDec(0, gK)
                Else
                    found = True
                    ' Pre-fills the expected quantity so the user can confirm it or overwrite it.
                    ceKolicina.Value = FMDec(NullToNula(GVC.GetRowCellValue(myRowHandle, "RMS_IZLAZ")), gK)
                    GVC.FocusedRowHandle = myRowHandle
                    GVC.SelectRow(myRowHandle)
                End If
            Catch
                myRowHandle = -1
                found = False
            End Try

            If Not found Then
                ' When the text is not a row code, an asterisk-prefixed lookup is tried, and the
                ' grid is searched again with the Sifra it returns.
                Dim sifra As String = "*" & sifraBarkod.Text
                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(sifra, 0, True)
                If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
                    myRowHandle = -1
                    txtSifraBarkod.SelectAll()
                    ceKolicina.Value = FMDec(0, gK)
                    ErrorMessage("Uneseni artikal ne postoji na listi")
                    ' Cancelling keeps focus in the code box, so no quantity can be entered for an
                    ' item that is not on the list.
                    e.Cancel = True
                Else
                    myRowHandle = -1
                    myRowHandle = GVC.LocateByValue(myRowHandle, colRMSSifra, myArtikalStruktura.Sifra)
                    If myRowHandle = Integer.MinValue Then
                        myRowHandle = -1
                        txtSifraBarkod.SelectAll()
                        ErrorMessage("Uneseni artikal ne postoji na listi")

                        ceKolicina.Value = FMDec(0, gK)
                        e.Cancel = True
                    Else
                        ceKolicina.Value = FMDec(NullToNula(GVC.GetRowCellValue(myRowHandle, "RMS_IZLAZ")), gK)
                        GVC.FocusedRowHandle = myRowHandle
                        GVC.SelectRow(myRowHandle)
                    End If
                End If
            End If

            GV.EndUpdate()
        End If
    End Sub

    Private Sub ceKolicina_Leave(sender As Object, e As EventArgs) Handles ceKolicina.Leave
        ' Writes only for a matched row and a non-zero quantity. With RMS_IZLAZ 5 and an entry of
        ' 5, KontrolnaKolona becomes 5 and the cell turns YellowGreen; an entry of 0 leaves the
        ' row unchanged.
        If myRowHandle <> -1 AndAlso ceKolicina.Value <> 0D Then
            Dim GV As BaseView = GCSta.FocusedView
            Dim GVC As ColumnView
            GVC = CType(GV, ColumnView)
            GV.BeginUpdate()
            GVC.SetRowCellValue(myRowHandle, KontrolnaKolona, ceKolicina.Value)
            GV.EndUpdate()
        End If

        ' Always resets myRowHandle to -1, so a later Leave without a new validation cannot write
        ' into the previous row.
        ClearSta()
        PodesiDugmeKontrola()
    End Sub

    Private Sub GVSta_RowCellStyle(ByVal sender As Object, ByVal e As RowCellStyleEventArgs) _
        Handles GVSta.RowCellStyle
        ' Negative handles are skipped, and only the RMS_IZLAZ cell is coloured, by comparing it
        ' with the row's KontrolnaKolona.
        If e.RowHandle >= 0 Then
            Dim kontrolnaKolica As Decimal = NullToNula(GVSta.GetRowCellValue(e.RowHandle, KontrolnaKolona))
            Dim kolica As Decimal = NullToNula(GVSta.GetRowCellValue(e.RowHandle, colRMS_IZLAZ))
            If e.Column.FieldName = "RMS_IZLAZ" Then
                If kontrolnaKolica = kolica Then
                    e.Appearance.BackColor = Color.YellowGreen
                Else
                    e.Appearance.BackColor = regularnaBoja
                End If
            End If
        End If
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Me.Close()
    End Sub

    Private Sub ClearSta()
        txtSifraBarkod.Text = String.Empty
        ceKolicina.Value = FMDec(0, gK)
        myRowHandle = -1
    End Sub

    Private Function PodesiDugmeKontrola() As Boolean
        Dim x As Integer, kontrolnaKolica As Decimal, kolica As Decimal

        Dim svi_oznaceni As Boolean = True

        ' Stops at the first mismatch; with zero rows the loop never runs and the result stays
        ' True.
        For x = 0 To GVSta.RowCount - 1

            kontrolnaKolica = NullToNula(GVSta.GetRowCellValue(x, KontrolnaKolona))
            kolica = NullToNula(GVSta.GetRowCellValue(x, colRMS_IZLAZ))

            If kontrolnaKolica = kolica Then
                svi_oznaceni = True
            Else
                svi_oznaceni = False
                Exit For
            End If
        Next

        btnKontrolaZavrsena.Enabled = svi_oznaceni

        Return svi_oznaceni
    End Function

    Private Sub btnKontrolaZavrsena_Click(sender As Object, e As EventArgs) Handles btnKontrolaZavrsena.Click
        ' Re-checks all rows before calling the service.
        If PodesiDugmeKontrola() Then
            Dim ws As New CloudRMServisi7.CloudRMServisi7Client

            Dim success As Boolean = False

            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))

            Try
                ' Sets status 4 for myFazId under the company GUID.
                ws.PromjeniStatusPredracuna(gFirmaGUID, myFazId, 4)
                ws.Close()
                success = True
            Catch ex As Exception
                ' A failure is only logged; the form still closes below.
                GlobalServiceMessage("classServisiRM_" & System.Reflection.MethodBase.GetCurrentMethod().Name, ex.ToString)
            Finally
                If Not success Then
                    ' A failed channel is aborted instead of closed, because Close on a faulted
                    ' WCF client throws.
                    ws.Abort()
                End If
            End Try
            Me.Close()
        End If
    End Sub
End Class
