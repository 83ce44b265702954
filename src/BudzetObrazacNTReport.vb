' Builds a DevExpress cash-flow report for the current company and a date range. The constructor
' calls the budget web service, copies the first returned table into the report's data set, and
' fills the header labels from a definition table and from company properties. While rows print,
' the BeforePrint handler reformats each amount and sets bold or regular fonts from a flag column.
' Only the form code "NT" requests data and sets the title labels.
Imports DevExpress.XtraReports.UI

Public Class BudzetObrazacNTReport
    Public Sub New(ByVal Obrazac As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date)
        MyBase.New()
        '
        ' Required by the designer
        '
        InitializeComponent()

        Dim DS As New DataSet
        Dim DT As New DataTable("DTBudzetasi01")
        Dim strErrMsg As String = String.Empty
        ' Credentials and the endpoint address must be set on the client before the first service
        ' call; the address is looked up by the service name.
        Dim CB As New LineWin.CloudBudzet.CloudBudzetClient
        CB.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CB.ClientCredentials.UserName.Password = gAutoLoginPassword
        CB.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBudzet"))
        Try
            Select Case (Obrazac)
                Case "NT"
                    DS = CB.Budzet_Report_ObrazacNT(gFirmaGUID, OdDatuma, DoDatuma, strErrMsg)
            End Select
            ' Close runs only after a successful call. A faulted channel cannot be closed
            ' gracefully, so the catch block aborts it instead.
            CB.Close()
        Catch ex As Exception
            strErrMsg = ex.ToString
            CB.Abort()
        End Try

        ' Error text can come from the service's out parameter or from the exception. Either one
        ' replaces the title and stops before any binding, so the report prints the message with
        ' no rows.
        If strErrMsg <> "" Then
            Me.lblTitle.Text = strErrMsg
            Exit Sub
        End If


        ' The bindings and DataMember expect this name; table 1 is the header definition, and only
        ' its first row is read. Without a row, or where a field is null, the label stays empty.
        DS.Tables(0).TableName = "DTBudzetasiNT"
        DS.Tables(1).TableName = "Definicija"

        ' Clearing first leaves the copied table as the only table. Copy is needed because a
        ' DataTable can belong to only one DataSet at a time.
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(DS.Tables(0).Copy)


        'Uzimam podatke iz definicije
        Dim Definicija As DataRow = If(DS.Tables(1).Rows.Count > 0, DS.Tables(1).Rows(0), DS.Tables(1).NewRow)

        Me.lblNadleznoMinistrastvo.Text = NullToPrazno(Definicija("POM_VECINSKIVLASNIK"))
        Me.lblPotrosackaJedinica.Text = GetFirma.FirmaIme
        Me.lblOpcina.Text = GetFirma.GradIme
        Me.lblDjelatnost.Text = NullToPrazno(Definicija("POM_DJELATNOST"))
        Me.lblIdentifikacijski.Text = Kockice(GetFirma.JIB)
        Me.lblOperativni.Text = Kockice(GetFirma.PIB)
        Me.lblSifDjelatnosti.Text = Kockice(GetFirma.Statistika)
        Me.lblFond.Text = NullToPrazno(Definicija("POM_RACUNOVODJA"))
        Me.lblOrganizacijski.Text = NullToPrazno(Definicija("POM_RACUNOVODJAADRESA"))
        Me.lblFunkcionalni.Text = NullToPrazno(Definicija("POM_RACUNOVODJADOZVOLA"))

        ' Both dates use the current culture's short date format.
        Me.lblPeriod.Text = "Period izvještavanja: od " & FormatDateTime(OdDatuma, DateFormat.ShortDate) & " do " & FormatDateTime(DoDatuma, DateFormat.ShortDate) & " godine"
        Select Case (Obrazac)
            Case "NT"
                Me.lblTitle.Text = "Izvještaj o novčanim tokovima"
                Me.lblObrazac.Text = "Obrazac NT"
        End Select

    End Sub

    ''' <summary>
    ''' The handler is attached to fldRBR but rewrites fldIznos and fldBolde in the same row. For
    ''' example, "0" becomes " - ", and "-1500" becomes "(1,500)" under comma grouping, with no
    ''' decimals.
    ''' </summary>
    Private Sub fldRBR_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles fldRBR.BeforePrint
        ' A failed parse leaves the amount as bound; the fonts are still set. Errors are ignored so
        ' printing goes on.
        Try

            'NULA UMJESTO PRAZNOG POLJA ILI ZAGRADA ZA NEGATIVNE IZNOSE 
            If CDbl(fldIznos.Text) = 0 Then
                fldIznos.Text = " - "
            ElseIf CDec(fldIznos.Text) < 0 Then
                fldIznos.Text = "(" & FormatNumber(-CDec(fldIznos.Text), 0) & ")"
            End If
        Catch ex As Exception
        End Try
        Try

            ' Fonts are reassigned on every row, in both branches, because the same controls print
            ' each row. Without the Else branch, a bold row would leave the rows after it bold.
            If fldBolde.Text = "1" Then
                Me.fldKonto.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldAOP.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldIznos.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                Me.fldRBR.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
            Else
                Me.fldKonto.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldAOP.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldIznos.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                Me.fldRBR.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
            End If


        Catch ex As Exception
        End Try
    End Sub
End Class
