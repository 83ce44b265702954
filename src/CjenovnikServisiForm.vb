''' <summary>
''' Servisi nad cjenovnikom skladista mySkladiste: za oznacene cijene kopiranje na drugo skladiste, marza,
''' promjena cijene, minimalna marza, atraktivni artikli, aktiviranje/deaktiviranje i sperovanje
''' (SkladCijene_Servis_* kroz classCjenovnik). Servis dobija oznacene redove cjenovnika s kolonama
''' SKLADISTE_NA (ciljno skladiste) i VRIJEDNOST (upisani iznos ili procenat).
''' </summary>
Public Class CjenovnikServisiForm
    Friend mySkladiste As Short
    Friend myVS As VrsteSkladista

    Private Sub CjenovnikServisiForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        cboServis.Properties.Items.Clear()
        For Each s As String In {"Kopiranje cijena", "Marza", "Promjena cijene", "Minimalna marza", "Atraktivni", "Aktiviraj / deaktiviraj", "Sperovanje"}
            cboServis.Properties.Items.Add(s)
        Next
        cboServis.SelectedIndex = 0
        lueSkladisteNa.Properties.DataSource = classSklad.PopulateLookupSklad(myVS, mySkladiste)
        lueSkladisteNa.Properties.DisplayMember = "SKL_NAZIV"
        lueSkladisteNa.Properties.ValueMember = "SKL_ID"
        spnVrijednost.EditValue = 0D
        PopulateGrid()
    End Sub

    ''' <summary>Cijene skladista mySkladiste iz kesa cjenovnika.</summary>
    Friend Sub PopulateGrid()
        Dim dv As New DataView(classCjenovnik.cacheSkladCijene)
        dv.RowFilter = "SKC_SKLADISTE = " & mySkladiste
        gcCijene.DataSource = dv.ToTable("SkladCijene")
    End Sub

    ''' <summary>Oznaceni redovi cjenovnika s ciljnim skladistem i vrijednoscu, kako ih servis prima.</summary>
    Friend Function ParametriDT() As DataTable
        Dim dt As DataTable = CType(gcCijene.DataSource, DataTable).Clone
        dt.Columns.Add("SKLADISTE_NA", GetType(Short))
        dt.Columns.Add("VRIJEDNOST", GetType(Decimal))
        For Each rh As Integer In gvCijene.GetSelectedRows()
            If rh < 0 Then Continue For
            dt.ImportRow(gvCijene.GetDataRow(rh))
            Dim novi As DataRow = dt.Rows(dt.Rows.Count - 1)
            novi("SKLADISTE_NA") = CShort(NullToNula(lueSkladisteNa.EditValue))
            novi("VRIJEDNOST") = NullToNula(spnVrijednost.EditValue)
        Next
        dt.AcceptChanges()
        Return dt
    End Function

    ''' <summary>Izvrsava izabrani servis; vraca broj obradjenih redova koji javi servis.</summary>
    Friend Function Izvrsi(ByVal dt As DataTable) As Integer
        Dim cj As New classCjenovnik
        Select Case cboServis.SelectedIndex
            Case 0 : Return cj.Servisi_KopiranjeCijena(dt)
            Case 1 : Return cj.Servisi_Marza(dt)
            Case 2 : Return cj.Servisi_PromjenaCijene(dt)
            Case 3 : Return cj.Servisi_MinMarza(dt)
            Case 4 : Return cj.Servisi_Aktraktivni(dt)
            Case 5 : Return cj.Servisi_AktivirajDeaktiviraj(dt)
            Case Else : Return cj.Servisi_Sperovanje(dt)
        End Select
    End Function

    Private Sub btnIzvrsi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzvrsi.Click
        If cboServis.SelectedIndex = 0 AndAlso lueSkladisteNa.EditValue Is Nothing Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim dt As DataTable = ParametriDT()
        If dt.Rows.Count = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        SetHourGlass(True)
        Dim broj As Integer = Izvrsi(dt)
        SetHourGlass(False)
        If broj > 0 Then
            InfoMessage(CStr(broj))
            classCjenovnik.QueueSkladCijene_Stream(1)
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
