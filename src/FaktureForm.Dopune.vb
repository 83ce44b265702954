' Members of FaktureForm that its callers and its other pieces use but none declares.

Partial Public Class FaktureForm

    ''' <summary>Opens the invoices (or pro-formas) of one document kind, kept in one kind of warehouse.</summary>
    Public Sub New(ByVal VrstaDok As VrsteDokumenata, ByVal VrstaSklad As VrsteSkladista)
        InitializeComponent()
        vrstaDokumenta = VrstaDok
        VrstaSkladista = VrstaSklad
    End Sub

    ''' <summary>
    ''' Appends one sort term, with a comma separator after the first.
    ''' </summary>
    Private Sub KreirajSort(ByVal xOvajSort As String, ByRef xSort As String)
        If String.IsNullOrWhiteSpace(xSort) Then
            xSort = xOvajSort
        Else
            xSort += "," + xOvajSort
        End If
    End Sub

    ''' <summary>
    ''' Loads the lines of one invoice on a background thread (classRMAsync, kind 0); they come
    ''' back through PopulateGridStaPrekoKlaseCallBack, which clears isLoading.
    ''' </summary>
    Private Sub PopulateGridStavke(ByVal ZagID As Integer)
        isLoading = True
        SetHourGlass(True)
        clAsync = New classRMAsync(Me, Me.Name, "Sta")
        populateThread = New Threading.Thread(New Threading.ThreadStart(Sub() clAsync.PopulateGridStavki(0, ZagID, 0)))
        populateThread.IsBackground = True
        populateThread.Name = "PopulateGridSta"
        populateThread.Start()
    End Sub

    Private Sub BFCallback(ByVal BF As String)
        ' Writes to the currently focused header row, not to the invoice that was printed.
        GVZag.SetFocusedRowCellValue(colRMZ_BF, BF)
    End Sub

    Private Sub OsvjeziToDo()
        If fToDo IsNot Nothing Then fToDo.PopulateList()
    End Sub

    ''' <summary>
    ''' Fills the year box: "Dnevnik" (the journal) first and selected; online, the years that
    ''' hold invoices of this kind are merged in later from a background thread (DisplayDataGodine).
    ''' </summary>
    Private Sub PopulateCboGodina()
        If xDTGodine Is Nothing Then xDTGodine = New DataTable("Godine")
        xDTGodine.Columns.Clear()
        xDTGodine.Rows.Clear()

        xDTGodine.Columns.Add("DD", GetType(String))
        xDTGodine.Columns.Add("Naziv", GetType(String))

        Dim dr_godine As DataRow = xDTGodine.NewRow
        dr_godine("DD") = "Dnevnik"
        dr_godine("Naziv") = LR(2098)
        xDTGodine.Rows.Add(dr_godine)

        If gOnlineOffLine = 1 Then
            Dim cg As New classRMZag
            cg.ClientForm = Me
            cg.P09_RMZ_VD = vrstaDokumenta
            cg.CallClientCallback = AddressOf DisplayDataGodine
            GodineThread = New System.Threading.Thread(AddressOf cg.PopulateCBOGodina)
            GodineThread.Name = "Godine"
            GodineThread.IsBackground = True
            GodineThread.Start()
        End If

        cboGodina.Properties.DataSource = xDTGodine
        cboGodina.Properties.ValueMember = "DD"
        cboGodina.Properties.DisplayMember = "Naziv"

        ' The display column is added only once, however many times the list is refilled.
        If Not bDodaoGodineKol Then
            cboGodina.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naziv", "Naziv", 70))
            bDodaoGodineKol = True
        End If

        cboGodina.EditValue = "Dnevnik"
    End Sub

    Friend Sub DisplayDataGodine(myDT As DataTable)
        xDTGodine.Merge(myDT)
    End Sub

End Class
