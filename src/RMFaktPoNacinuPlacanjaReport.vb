' Builds a report of invoice turnover by payment method. The constructor fetches data from a
' remote service for the given warehouses, date range and grouping options, copies the
' PrometFakturaDT table into the report's dataset, sets localized captions and, when rows exist,
' appends a per-PARTNER summary text. FixedResursi fills the company and printing-user header
' fields. If the service call fails, the error is reported and the constructor returns before any
' data, captions or summary are set.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System
Imports System.Data
Public Class RMFaktPoNacinuPlacanjaReport

    Sub New(ByVal nizSkladista As String, ByVal odDatuma As Date, ByVal doDatuma As Date,
                ByVal Grupa As Short, Nula_BezDnevne As Short)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim dsIzvjestaj As New DataSet("RMIzvjestaji1")

        Dim proxy As New CloudRMServisi.CloudRMServisiClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Try
            dsIzvjestaj = proxy.Fakture_PrometPoNacinuPlacanja(gFirmaGUID, odDatuma, doDatuma, nizSkladista, Grupa, Nula_BezDnevne)
            proxy.Close()
        Catch ex As Exception
            ' Abort rather than Close tears down a channel that may already be faulted.
            proxy.Abort()
            GlobalServiceMessage("RMFaktPoNacinuPlacanjaReport", ex.ToString)
            Exit Sub
        End Try

        Me.RmIzvjestaji1.Tables.Clear()
        ' Copy is needed because a DataTable can belong to only one DataSet, and Add rejects a
        ' table that is still owned by dsIzvjestaj.
        Me.RmIzvjestaji1.Tables.Add(dsIzvjestaj.Tables("PrometFakturaDT").Copy)

        FixedResursi()

        ' Grupa decides which group field shows dates: 0 gives fldGrupa2 the date format, and any
        ' other value gives it to fldGrupa1.
        If Grupa = 0 Then
            fldGrupa2.DataBindings(0).FormatString = "{0:dd.MM.yyyy.}"
        Else
            fldGrupa1.DataBindings(0).FormatString = "{0:dd.MM.yyyy.}"
        End If

        txtTitle.Text = LR(2127)
        txtSubTitle.Text = LR(1040) & ":" & nizSkladista

        txtSubTitle2.Text = LR(608) & " " & FormatDateTime(odDatuma, DateFormat.ShortDate) _
                    & " " & LR(609) & " " & FormatDateTime(doDatuma, DateFormat.ShortDate)

        lblTotal.Text = LR(557)
        lblNacinPlacanja.Text = LR(1271)

        lblIznos.Text = LR(709)


        lblSmjena.Text = LR(2092)
        lblKasa.Text = LR(2091)
        lblKorisnik.Text = LR(2268)

        Dim TableRekap As New DataTable
        TableRekap.Columns.Add("PARTNER", GetType(String))
        TableRekap.Columns.Add("MPV2", GetType(Decimal))

        Dim rekap As String = ""

        Dim ds As New DataSetHelper

        ' Values 0 and 1 drop the cash register, shift and user group headers, so only 2 or higher
        ' keeps them.
        If Nula_BezDnevne < 2 Then
            Me.Bands.Remove(Me.GHKasa)
            Me.Bands.Remove(Me.GHSmjena)
            Me.Bands.Remove(Me.GHKorisnik)
        End If

        If dsIzvjestaj.Tables(0).Rows.Count > 0 Then

            ' Groups rows by PARTNER and totals MPV into the MPV2 column of TableRekap, with no
            ' row filter.
            ds.InsertGroupByInto(TableRekap, dsIzvjestaj.Tables("PrometFakturaDT"), "PARTNER,SUM(MPV) MPV2", "", "PARTNER")

            rekap = rekap & "REKAPITULACIJA:" & vbNewLine
            For i As Integer = 0 To TableRekap.Rows.Count - 1
                ' The partner is padded to 50 characters and the amount, formatted with two
                ' decimals, to 20 characters, so rows line up when shown in a monospaced font.
                rekap = rekap & TableRekap.Rows(i)("PARTNER").ToString.PadRight(50, " ")
                rekap = rekap & FormatNumber(TableRekap.Rows(i)("MPV2"), 2).ToString.PadLeft(20, " ") & vbNewLine
            Next

        End If

        dsIzvjestaj.Dispose()
        TableRekap.Dispose()

        lblRekap.Text = rekap

    End Sub

    Private Sub FixedResursi()
        'Podaci o firmi
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        ' The print time is appended only when the company setting asks for dates on documents;
        ' the user always appears as first name plus surname initial.
        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else : txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
