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

End Class
