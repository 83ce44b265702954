' Builds a balance-sheet report for a given date from a DataSet returned by the CloudGK service.
' The first table becomes the report's data. The header labels are filled from the firm record and
' from the first row of the third table. After this report renders, a second report is built from
' the second and third tables, and its pages are appended after this report's own pages. A
' BeforePrint handler reformats four amount labels for each printed row and switches their font
' between bold and regular using a flag field.
Imports DevExpress.XtraReports.UI

Public Class GKBilansStanjaReport

    Public Sub New(Datum As Date)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet
        Dim dt As New DataTable("DTBilansStanja")
        Dim lMsgText As String = String.Empty
        Dim ZK_Client As CloudGK.CloudGKClient = New CloudGK.CloudGKClient

        ' The service call authenticates with the global auto-login user name and password, and
        ' the endpoint address is resolved by name at run time.
        ZK_Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ZK_Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        ZK_Client.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            ' If the call fails, the error is shown and the report is left empty.
            ds = ZK_Client.GK_BilansStanja(gFirmaGUID, Datum)
            ZK_Client.Close()
        Catch ex As Exception
            ' Abort is used instead of Close because closing a faulted WCF channel can itself
            ' throw, while Abort tears the channel down without waiting.
            ZK_Client.Abort()
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' Copy keeps the table name, so the table added to DS_Reports1 below is named
        ' DTBilansStanja.
        ds.Tables(0).TableName = "DTBilansStanja"
        ds.Tables(1).TableName = "DTBilansUspjeha"

        ' A DataTable can belong to only one DataSet, so a copy is added rather than the service's
        ' own table.
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(ds.Tables(0).Copy())

        Dim dtUsp As DataTable = New DataTable
        dtUsp = ds.Tables(2).Copy()

        txtTitle.Text = "BILANS/BILANCA STANJA"

        lblPeriod.Text = "na dan " & FormatDateTime(Datum, DateFormat.ShortDate) & ". godine"

        lblNazivPravnogLica.Text = GetFirma.FirmaIme
        ' The third table must have at least one row, because every Rows(0) lookup here and below
        ' throws otherwise.
        lblDjelatnost.Text = CType(ds.Tables(2).Rows(0)("POM_DJELATNOST"), String)
        lblSjediste.Text = GetFirma.Adresa & ", " & GetFirma.GradIme
        lblIDBroj.Text = Kockice(GetFirma.JIB)
        lblPDVBroj.Text = Kockice(GetFirma.PIB)
        lblSifraDjelatnosti.Text = Kockice(GetFirma.Statistika)
        lblSifraOpcine.Text = Kockice(GetFirma.SifOpcine)

        lblNazivBanke1.Text = GetFirma.BankaPlate
        lblBrojRacuna1.Text = Kockice(GetFirma.RacunPlate)
        lblNazivBanke2.Text = ds.Tables(2).Rows(0)("POM_BANKA2")
        lblBrojRacuna2.Text = Kockice(ds.Tables(2).Rows(0)("POM_BANKARACUN2"))
        lblNazivBanke3.Text = ds.Tables(2).Rows(0)("POM_BANKA3")
        lblBrojRacuna3.Text = Kockice(ds.Tables(2).Rows(0)("POM_BANKARACUN3"))

        ' This report's pages must exist before the second report's pages are appended after them.
        CreateDocument()

        Dim GKBilansUspjehaReport As New GKBilansStanjaReport2(ds.Tables(1), dtUsp)

        GKBilansUspjehaReport.CreateDocument()

        Me.Pages.AddRange(GKBilansUspjehaReport.Pages)

        ' Without this, page numbers would follow each report's own count instead of running on
        ' across the combined page list.
        Me.PrintingSystem.ContinuousPageNumbering = True

    End Sub

    ''' <summary>
    ''' Zero becomes " - ", and a negative value becomes a bracketed whole number: -1234 becomes
    ''' "(1,234)", with the group separator taken from the current culture. Positive values keep
    ''' their text. Any text that does not parse as a number makes CDbl throw.
    ''' </summary>
    Private Sub XrLabel7_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles XrLabel7.BeforePrint

        'RIGHT
        If CDbl(XrLabel42.Text) = 0 Then
            XrLabel42.Text = " - "
        ElseIf CDec(XrLabel42.Text) < 0 Then
            XrLabel42.Text = "(" & FormatNumber(-(CDec(XrLabel42.Text)), 0) & ")"
        End If
        If CDbl(XrLabel43.Text) = 0 Then
            XrLabel43.Text = " - "
        ElseIf CDec(XrLabel43.Text) < 0 Then
            XrLabel43.Text = "(" & FormatNumber(-(CDec(XrLabel43.Text)), 0) & ")"
        End If

        If CDbl(XrLabel40.Text) = 0 Then
            XrLabel40.Text = " - "
        ElseIf CDec(XrLabel40.Text) < 0 Then
            XrLabel40.Text = "(" & FormatNumber(-(CDec(XrLabel40.Text)), 0) & ")"
        End If

        If CDbl(XrLabel41.Text) = 0 Then
            XrLabel41.Text = " - "
        ElseIf CDec(XrLabel41.Text) < 0 Then
            XrLabel41.Text = "(" & FormatNumber(-(CDec(XrLabel41.Text)), 0) & ")"
        End If

        ' Only the exact text "1" gives bold. Any other value, including an empty one, resets
        ' these labels to regular, so a bold row does not carry over to the next row.
        If fldBOLDE.Text = "1" Then

            'LEFT
            XrLabel33.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            'RIGHT
            XrLabel42.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            XrLabel43.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            XrLabel40.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            XrLabel41.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))

        Else
            'LEFT
            XrLabel33.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            'RIGHT
            XrLabel42.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            XrLabel43.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            XrLabel40.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            XrLabel41.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        End If

    End Sub

End Class
