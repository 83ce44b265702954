' Lets the user tick rows in a grid and run one of three batch operations on their SS_SIFRA codes
' for a chosen date range. Before the form loads, the caller sets MyPosliljalac and can set the
' callback. On Load, MyPosliljalac picks the title, the labels and the grid's data source. Accept
' gathers the ticked codes into a quoted, comma-separated list and passes it to the procedure for
' the current mode. That procedure calls classSSDnevni and, if it gets back a valid id, notifies
' the caller and closes the form.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Public Class StalnaServisiForm

    ''' <summary>
    ''' Selects the mode, so it must be set before Load. Resursi, PopulateGW and the Accept handler
    ''' compare it against three literal values. Any other value keeps the designer title and
    ''' labels, loads grid source 1, and makes Accept do nothing once at least one row is ticked.
    ''' </summary>
    Friend MyPosliljalac As String = ""
    Dim selektiranO As GridCheckMarkSelection

    ''' <summary>
    ''' Set by the caller through the write-only property below. When it is Nothing, a successful
    ''' run still closes the form but notifies no one.
    ''' </summary>
    Private _PopulateSSDnevniCallback As PopulateGKDnevniDelegat

    Public WriteOnly Property PopulateSSDnevniCallback() As PopulateGKDnevniDelegat
        Set(value As PopulateGKDnevniDelegat)
            _PopulateSSDnevniCallback = value
        End Set
    End Property

    Private Sub StalnaServisiForm_HelpButtonClicked(sender As Object, e As CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(150101)
        ' Cancelling stops the standard help mode from starting after the help call.
        e.Cancel = True
    End Sub

    Private Sub StalnaServisiForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Resursi()
        PopulateGW()
    End Sub

    Private Sub Resursi()
        Select Case MyPosliljalac
            Case "Amortizacija"
                Me.Text = LR(102, -1) & " - " & LR(880, -1)
                lblOdDat.Text = LR(568, -1)
                lblDoDat.Text = LR(569, -1)
            Case "Rashod"
                Me.Text = LR(102, -1) & " - " & LR(882, -1)
                ' This mode passes only an end date to classSSDnevni, so the from-date controls
                ' are hidden.
                lblOdDat.Visible = False
                deOdDat.Visible = False
                lblDoDat.Text = LR(443, -1)
            Case "AmortizacijaDnevna"
                Me.Text = LR(102, -1) & " - " & LR(3087, -1)
                lblOdDat.Text = LR(568, -1)
                lblDoDat.Text = LR(569, -1)
        End Select
        btnPrihvati.Text = LR(16, 0)
        btnIzlaz.Text = LR(56, 1)
        colSS_SIFRA.Caption = LR(181, -1)
        colSS_NAZIV.Caption = LR(909, -1)
        colSS_DATUMNAB.Caption = LR(788, -1)
        colOJ_NAZIV.Caption = LR(934, -1)
        colSS_NOMGRUPA.Caption = LR(746, -1)
        colDUG.Caption = LR(1036, -1)
        colPOT.Caption = LR(919, -1)
        colSAL.Caption = LR(900, -1)

        ' Day and month are both 01, so the string gives January 1 of the current year whether
        ' CDate reads it day-first or month-first.
        deOdDat.EditValue = FormatDateTime(CDate("01/01/" & Year(Now)), DateFormat.ShortDate)
        deDoDat.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
    End Sub

    Private Sub PopulateGW()

        ' Only the "Amortizacija" mode loads source 0. The other two modes share source 1.
        If MyPosliljalac = "Amortizacija" Then GControl.DataSource = _
            classSSDnevni.PopulateGrid_Servisi(0) Else GControl.DataSource = classSSDnevni.PopulateGrid_Servisi(1)
        ' The selection helper is created after the data source is assigned. Its check-mark column
        ' is then moved to the first visible position.
        selektiranO = New GridCheckMarkSelection(GView, False)
        selektiranO.CheckMarkColumn.VisibleIndex = 0
    End Sub

    Private Sub btnIzlaz_Click(sender As System.Object, e As System.EventArgs) Handles btnIzlaz.Click
        Sviraj("Izlaz")
        Close()
    End Sub

    Private Sub btnPrihvati_Click(sender As System.Object, e As System.EventArgs) Handles btnPrihvati.Click
        Dim dt As New DataTable
        dt = CType(GControl.DataSource, DataTable)

        ' With nothing ticked, a warning is shown and no operation runs.
        If selektiranO.SelectedCount = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        ' Blank dates are reset to the same defaults Resursi sets, so the later CDate calls
        ' receive a value.
        If deOdDat.Text = "" Then deOdDat.EditValue = FormatDateTime(CDate("01/01/" & Year(Now)), DateFormat.ShortDate)
        If deDoDat.Text = "" Then deDoDat.EditValue = FormatDateTime(Now, DateFormat.ShortDate)
        Dim dr As DataRow
        Dim MyRacunString As New System.Text.StringBuilder
        Dim Iznos As Object
        ' The loop walks the view's rows and reads each tick from the helper's
        ' "CheckMarkSelection" column. For example, ticked codes A1 and B2 produce 'A1','B2'. Each
        ' code is wrapped in single quotes as it stands.
        For i As Integer = 0 To (GView.RowCount - 1)
            dr = GView.GetDataRow(i)
            Iznos = GView.GetRowCellValue(i, "CheckMarkSelection")
            If Not Iznos Is Nothing Then
                If CBool(Iznos) = True Then
                    If MyRacunString.Length = 0 Then MyRacunString.Append("'" & dr("SS_SIFRA") & "'") Else MyRacunString.Append(",'" & dr("SS_SIFRA") & "'")
                End If
            End If
        Next
        ' This branches on the same three modes as Resursi, and each branch receives the same code
        ' list.
        Select Case MyPosliljalac
            Case "Amortizacija"
                Amortizacija(MyRacunString.ToString)
            Case "Rashod"
                Rashod(MyRacunString.ToString)
            Case "AmortizacijaDnevna"
                AmortizacijaDnevna(MyRacunString.ToString)
        End Select
    End Sub

    Private Sub Amortizacija(nizSifri As String)
        SetHourGlass(True)
        Dim nov_id As String = String.Empty
        ' The reply is either a new id or text starting with "ERROR:". The existing comment below
        ' shows how each kind of reply is handled.
        nov_id = classSSDnevni.Amortizacija_Stalna(nizSifri, CDate(deOdDat.EditValue), CDate(deDoDat.EditValue))
        SetHourGlass(False)
        ' Success means a non-blank id that does not start with "ERROR:". Otherwise the form stays
        ' open and the caller is not notified; an "ERROR:" reply is shown.
        If Not String.IsNullOrWhiteSpace(nov_id) AndAlso Not nov_id.StartsWith("ERROR:") Then
            If _PopulateSSDnevniCallback IsNot Nothing Then
                ' The document number joins a prefix, the id and the end date's year. For example,
                ' id 42 gives "AMOR-42-" followed by the four-digit year of deDoDat.
                Dim sBr As String = "AMOR-" & nov_id & "-" & Year(CDate(deDoDat.EditValue)).ToString
                _PopulateSSDnevniCallback(NewInt, sBr, "AMOR", nov_id, CDate(deDoDat.EditValue), Year(CDate(deDoDat.EditValue)))
            End If
            SetHourGlass(False)
            Sviraj("STAVKA")
            Me.Close()
        ElseIf Not String.IsNullOrWhiteSpace(nov_id) Then
            WarningMessage(nov_id)
        End If
    End Sub

    Private Sub Rashod(nizSifri As String)
        SetHourGlass(True)
        Dim nov_id As String = String.Empty
        ' Only the end date is sent, which matches the from-date controls hidden in Resursi.
        nov_id = classSSDnevni.Rashos_Stalna(nizSifri, CDate(deDoDat.EditValue))
        SetHourGlass(False)
        If Not String.IsNullOrWhiteSpace(nov_id) AndAlso Not nov_id.StartsWith("ERROR:") Then
            If _PopulateSSDnevniCallback IsNot Nothing Then
                ' The same pattern uses the "RASS" prefix, which is also passed as the type
                ' argument.
                Dim sBr As String = "RASS-" & nov_id & "-" & Year(CDate(deDoDat.EditValue)).ToString
                _PopulateSSDnevniCallback(NewInt, sBr, "RASS", nov_id, CDate(deDoDat.EditValue), Year(CDate(deDoDat.EditValue)))
            End If
            SetHourGlass(False)
            Sviraj("STAVKA")
            Me.Close()
        ElseIf Not String.IsNullOrWhiteSpace(nov_id) Then
            WarningMessage(nov_id)
        End If
    End Sub

    Private Sub AmortizacijaDnevna(nizSifri As String)
        SetHourGlass(True)
        Dim nov_id As String = String.Empty
        ' This receives both dates, like Amortizacija, but calls the daily variant.
        nov_id = classSSDnevni.AmortizacijaDnevna_Stalna(nizSifri, CDate(deOdDat.EditValue), CDate(deDoDat.EditValue))
        SetHourGlass(False)
        If Not String.IsNullOrWhiteSpace(nov_id) AndAlso Not nov_id.StartsWith("ERROR:") Then
            If _PopulateSSDnevniCallback IsNot Nothing Then
                ' It reuses the "AMOR" prefix and type, so the caller cannot tell this result from
                ' a regular Amortizacija result by these arguments.
                Dim sBr As String = "AMOR-" & nov_id & "-" & Year(CDate(deDoDat.EditValue)).ToString
                _PopulateSSDnevniCallback(NewInt, sBr, "AMOR", nov_id, CDate(deDoDat.EditValue), Year(CDate(deDoDat.EditValue)))
            End If
            SetHourGlass(False)
            Sviraj("STAVKA")
            Me.Close()
        ElseIf Not String.IsNullOrWhiteSpace(nov_id) Then
            WarningMessage(nov_id)
        End If
    End Sub
End Class
