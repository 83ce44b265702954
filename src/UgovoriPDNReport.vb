' Builds a printed form report for the given contract list. The constructor fetches the rows from
' the SolreRel service and, when the first row has a date, fills the header through FiksniResursi.
' It then pads the table with blank rows and binds a copy to PlateDataSet1. Any error text ends up
' in the title box.
#Region " Imports "

Imports LineWin.SolreRel
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid


#End Region

Public Class UgovoriPDNReport


    Public Sub New(ByVal NizUgovora As String, Optional Vrsta As Integer = 0)
        InitializeComponent()

        Dim VMPlate As SolreRelClient = New SolreRelClient()

        VMPlate.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        VMPlate.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials and endpoint must be set before the first service call.
        VMPlate.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim Poruka As String = String.Empty

        Try
            Dim ds As DataSet = VMPlate.UgovoriOD_PrintObrazaca(gFirmaGUID, 9, NizUgovora, Poruka)
            VMPlate.Close()

            If ds.Tables(0).Rows.Count > 0 AndAlso Not IsDBNull(ds.Tables(0).Rows(0).Item("DATUM")) Then


                ' A blank payout date falls back to DATUM, so the Date conversion below gets a
                ' value.
                If NullToPrazno(ds.Tables(0).Rows(0).Item("DATUMISPLATE")) = "" Then
                    ds.Tables(0).Rows(0).Item("DATUMISPLATE") = ds.Tables(0).Rows(0).Item("DATUM")
                End If

                FiksniResursi(Month(CDate(ds.Tables(0).Rows(0).Item("DATUM"))), Year(CDate(ds.Tables(0).Rows(0).Item("DATUM"))), CType(ds.Tables(0).Rows(0).Item("DATUM"), Date), CType(ds.Tables(0).Rows(0).Item("DATUMISPLATE"), Date))
            End If

            If ds.Tables(0).Rows.Count < 22 Then


                ' The loop runs from 0 to 22 minus the count inclusive, so it adds 23 minus the
                ' count rows; for example, 5 rows gain 18, giving 23.
                For i As Integer = 0 To 22 - ds.Tables(0).Rows.Count
                    Dim dr As DataRow
                    dr = ds.Tables(0).NewRow()
                    dr.Item("PartnerJMB") = ""
                    ds.Tables(0).Rows.Add(dr)
                Next

                ' Marks the padding rows as unchanged so they are not seen as pending edits.
                ds.Tables(0).AcceptChanges()
            End If


            If Vrsta = 1 Then
                txtObrazac.Text = "Obrazac APR - 1036"
                txtTitile.Text = "Akontacija poreza po odbitku rezidenta"
                txtVrsta.Text = "X"
            End If

            ' The report is bound to a copy, so ds can be disposed safely afterwards.
            PlateDataSet1.Tables.Clear()
            PlateDataSet1.Tables.Add(ds.Tables(0).Copy)
            ds.Dispose()


        Catch ex As Exception
            ' Abort is used instead of Close because the channel may be faulted after the
            ' exception.
            VMPlate.Abort()
            Poruka = ex.ToString()

        End Try
        If Poruka <> "" Then
            txtTitile.Text = Poruka
        End If

    End Sub
    Private Sub FiksniResursi(ByVal Mjesec As Short, _
                          ByVal Godina As Short, ByVal Datum As Date, ByVal DatumIsplate As Date)

        txtNaziv.Text = GetFirma().FirmaIme
        txtAdresa.Text = GetFirma().Adresa
        txtJIB.Text = Kockice(GetFirma().JIB)
        Dim sMonth As String = CType(Mjesec, String)

        ' A single-digit month is zero-padded, so 3 becomes "03" before boxing.
        If sMonth.Length = 1 Then
            sMonth = "0" + sMonth
        End If
        sMonth = Kockice(sMonth) + "/" + Kockice(Godina.ToString())

        txtMjesec.Text = sMonth


        Try
            ' The date uses the current culture's short format, with any dots replaced by slashes.
            Dim sIsplata As String = FormatDateTime(DatumIsplate, vbShortDate)
            sIsplata = sIsplata.Replace(".", "/")
            txtIsplata.Text = Kockice(sIsplata)
        Catch
            txtIsplata.Text = ""
        End Try

    End Sub


End Class
