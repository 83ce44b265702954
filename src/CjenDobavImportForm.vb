' Reads a supplier price list from a file into a grid and, when the user confirms, sends the rows
' to classCjenovnik.CD_Import for supplier DobavljacSifra. The caller must set imeFajla,
' VrstaFajla, imaHeaders and DobavljacSifra before the form loads, because Load reads the file at
' once through UcitajDatoteku. Load keeps the rows in dtImport, and the import button later sends
' that table. After a successful import, the delegate set through SetCallBackDelegat is called
' with 0 and the form closes.
Imports System.Data.OleDb

''' <summary>
''' Import cjenovnika dobavljaca iz datoteke imeFajla (VrstaFajla 0 MS Excel, 1 dBase IV; imaHeaders:
''' prvi red su nazivi kolona): redovi se pokazu, pa ih CD_Import upisuje u cjenovnik dobavljaca
''' DobavljacSifra; pozivalac osvjezava kroz SetCallBackDelegat.
''' </summary>
Public Class CjenDobavImportForm
    Friend myPosiljalac As String
    Friend imeFajla As String
    ''' <summary>
    ''' Only the Excel branch uses this, as the HDR setting. dBase reads ignore it.
    ''' </summary>
    Friend imaHeaders As Boolean = True
    Friend DobavljacSifra As String
    ''' <summary>
    ''' A value of 1 reads dBase, and any other value reads Excel.
    ''' </summary>
    Friend VrstaFajla As Integer = 0

    Friend dtImport As DataTable
    Private _CallBack As PopulateRMDelegat

    Public WriteOnly Property SetCallBackDelegat() As PopulateRMDelegat
        Set(value As PopulateRMDelegat)
            _CallBack = value
        End Set
    End Property

    Private Sub CjenDobavImportForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        lblDatoteka.Text = imeFajla
        Try
            dtImport = UcitajDatoteku()
        Catch ex As Exception
            SetHourGlass(False)
            WarningMessage(ex.Message)
            ' A failed read leaves an empty table, so the grid still binds and the count shows 0.
            dtImport = New DataTable("CjenovnikDobav")
        End Try
        gcImport.DataSource = dtImport
        lblBroj.Text = dtImport.Rows.Count.ToString
        SetHourGlass(False)
    End Sub

    ''' <summary>Prvi list Excel datoteke ili dBase tabela, u tabeli CjenovnikDobav.</summary>
    Friend Function UcitajDatoteku() As DataTable
        Dim dt As New DataTable("CjenovnikDobav")
        Dim connStr As String
        Dim upit As String
        If VrstaFajla = 1 Then
            ' The Jet dBase provider opens the folder as the database, and the file name without
            ' its extension is the table name.
            connStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.GetDirectoryName(imeFajla) & ";Extended Properties=dBASE IV;"
            upit = "SELECT * FROM [" & IO.Path.GetFileNameWithoutExtension(imeFajla) & "]"
        Else
            connStr = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & imeFajla & ";Extended Properties='Excel 12.0 Xml;HDR=" & If(imaHeaders, "Yes", "No") & ";'"
            ' Nothing marks the Excel case, so the sheet name is looked up after the connection
            ' opens.
            upit = Nothing
        End If
        Using oleXL As New OleDbConnection(connStr)
            oleXL.Open()
            If upit Is Nothing Then
                ' Limiting the schema query to TABLE rows lists the worksheets. Only the first one
                ' returned is read, and a workbook with none gives an empty table.
                Dim listovi As DataTable = oleXL.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
                If listovi.Rows.Count = 0 Then Return dt
                upit = "SELECT * FROM [" & listovi.Rows(0)("TABLE_NAME").ToString & "]"
            End If
            Using cmd As New OleDbCommand(upit, oleXL)
                Using adapter As New OleDbDataAdapter(cmd)
                    adapter.Fill(dt)
                End Using
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>Upisuje ucitane redove u cjenovnik dobavljaca; True kad servis nema primjedbi (pozivalac je tada obavijesten).</summary>
    Friend Function Importuj() As Boolean
        SetHourGlass(True)
        Dim poruka As String = classCjenovnik.CD_Import(dtImport, DobavljacSifra)
        SetHourGlass(False)
        ' An empty message means success. Any text is shown, and the form stays open.
        If Not String.IsNullOrEmpty(poruka) Then
            WarningMessage(poruka)
            Return False
        End If
        If _CallBack IsNot Nothing Then _CallBack.Invoke(0)
        Return True
    End Function

    Private Sub btnImport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImport.Click
        ' With no loaded rows, the button does nothing and the service is not called.
        If dtImport Is Nothing OrElse dtImport.Rows.Count = 0 Then Exit Sub
        If Importuj() Then Me.Close()
    End Sub

    ''' <summary>Postojeci cjenovnik dobavljaca (classCjenovnik) stize ovdje; poruka se pokaze.</summary>
    Friend Sub PopulatePostojeciCjenovnikCallback(ByVal myDT As DataTable, ByVal sMsg As String)
        If Not String.IsNullOrEmpty(sMsg) Then WarningMessage(sMsg)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
