' Holds the values of one payroll item in numbered properties and offers shared methods that call
' the SolreRel service to load, list, save and delete items, fill a lookup and add workers to a
' payroll header. Every service method follows the same path: build a client with the global
' auto-login credentials and the endpoint from Get_BL_Service_URI, make one call with gFirmaGUID,
' Close on success and Abort on an exception. Text returned in xMessage is shown with
' WarningMessage and forces a failure result. The two instance methods copy the properties into a
' DataRow by reflection, so the property names must keep their three-character prefix.
Imports System.Reflection
Public Class classPlateSTA
    Implements IDisposable

    ''' <summary>
    ''' Set by the first Dispose call and left True afterwards.
    ''' </summary>
    Private disposedValue As Boolean = False

    ''' <summary>
    ''' Only records that disposal happened; nothing is released here, so calling Dispose more than
    ''' once has no further effect.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then

        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#Region "Constructor & consts"
    'Konstruktor klase
    Public Sub New()

    End Sub


#End Region
    ''' <summary>
    ''' Each field backs one of the P-numbered properties below, and only those properties are
    ''' copied into data rows.
    ''' </summary>
    Private _PLS_ID As Integer
    Private _PLZ_ID As Integer
    Private _PLS_RADNIK As String
    Private _PLS_BENEFICIRANISTAZ As Byte
    Private _PLS_SATI As Decimal
    Private _PLS_BRUTO As Decimal
    Private _PLS_NETO As Decimal
    Private _PLS_MR_IZNOS As Decimal
    Private _PLS_PIOR_POSTO As Decimal
    Private _PLS_PIOR_IZNOS As Decimal
    Private _PLS_ZDRR_POSTO As Decimal
    Private _PLS_ZDRR_IZNOS As Decimal
    Private _PLS_NEZR_POSTO As Decimal
    Private _PLS_NEZR_IZNOS As Decimal
    Private _PLS_DJER_POSTO As Decimal
    Private _PLS_DJER_IZNOS As Decimal
    Private _PLS_POR_POSTO As Decimal
    Private _PLS_POR_IZNOS As Decimal
    Private _PLS_DODACI_IZNOS As Decimal
    Private _PLS_OBUSTAVE_IZNOS As Decimal
    Private _PLS_DOPRINOSIR As Decimal
    Private _PLS_CASH As Decimal
    Private _PLS_LICNI_KOEF_ODBITKA As Decimal
    Private _PLS_OPOREZIVI_DOHODAK As Decimal
    Private _PLS_OSOBNI_ODBITAK As Decimal
    Private _PLS_VRSTAISPLATE As Short

    ''' <summary>
    ''' The P01 to P26 prefix is exactly three characters, which DodajDataRow and IzmjeniDataRow
    ''' strip before matching column names.
    ''' </summary>
    Public Property P01PLS_ID As Integer
        Get
            Return Me._PLS_ID
        End Get
        Set(ByVal value As Integer)
            _PLS_ID = value
        End Set
    End Property

    Public Property P02PLZ_ID As Integer
        Get
            Return Me._PLZ_ID
        End Get
        Set(ByVal value As Integer)
            _PLZ_ID = value
        End Set
    End Property
    Public Property P03PLS_RADNIK As String
        Get
            Return Me._PLS_RADNIK
        End Get
        Set(ByVal value As String)
            _PLS_RADNIK = value
        End Set
    End Property
    ''' <summary>
    ''' After the prefix is stripped this name becomes LS_BENEFICIRANISTAZ, so it reaches the
    ''' PLS_BENEFICIRANISTAZ column only through the extra "p" rule in the row-copy methods. P09,
    ''' P11, P13, P15, P16, P17, P21 and P26 rely on the same rule.
    ''' </summary>
    Public Property P04LS_BENEFICIRANISTAZ As Byte
        Get
            Return Me._PLS_BENEFICIRANISTAZ
        End Get
        Set(ByVal value As Byte)
            _PLS_BENEFICIRANISTAZ = value
        End Set
    End Property
    Public Property P05PLS_SATI As Decimal
        Get
            Return Me._PLS_SATI
        End Get
        Set(ByVal value As Decimal)
            _PLS_SATI = value
        End Set
    End Property
    Public Property P06PLS_BRUTO As Decimal
        Get
            Return Me._PLS_BRUTO
        End Get
        Set(ByVal value As Decimal)
            _PLS_BRUTO = value
        End Set
    End Property
    Public Property P07PLS_NETO As Decimal
        Get
            Return Me._PLS_NETO
        End Get
        Set(ByVal value As Decimal)
            _PLS_NETO = value
        End Set
    End Property
    Public Property P08PLS_MR_IZNOS As Decimal
        Get
            Return Me._PLS_MR_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_MR_IZNOS = value
        End Set
    End Property
    Public Property P09LS_PIOR_POSTO As Decimal
        Get
            Return Me._PLS_PIOR_POSTO
        End Get
        Set(ByVal value As Decimal)
            _PLS_PIOR_POSTO = value
        End Set
    End Property
    Public Property P10PLS_PIOR_IZNOS As Decimal
        Get
            Return Me._PLS_PIOR_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_PIOR_IZNOS = value
        End Set
    End Property
    Public Property P11LS_ZDRR_POSTO As Decimal
        Get
            Return Me._PLS_ZDRR_POSTO
        End Get
        Set(ByVal value As Decimal)
            _PLS_ZDRR_POSTO = value
        End Set
    End Property
    Public Property P12PLS_ZDRR_IZNOS As Decimal
        Get
            Return Me._PLS_ZDRR_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_ZDRR_IZNOS = value
        End Set
    End Property
    Public Property P13LS_NEZR_POSTO As Decimal
        Get
            Return Me._PLS_NEZR_POSTO
        End Get
        Set(ByVal value As Decimal)
            _PLS_NEZR_POSTO = value
        End Set
    End Property
    Public Property P14PLS_NEZR_IZNOS As Decimal
        Get
            Return Me._PLS_NEZR_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_NEZR_IZNOS = value
        End Set
    End Property
    Public Property P15LS_DJER_POSTO As Decimal
        Get
            Return Me._PLS_DJER_POSTO
        End Get
        Set(ByVal value As Decimal)
            _PLS_DJER_POSTO = value
        End Set
    End Property
    Public Property P16LS_DJER_IZNOS As Decimal
        Get
            Return Me._PLS_DJER_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_DJER_IZNOS = value
        End Set
    End Property
    Public Property P17LS_POR_POSTO As Decimal
        Get
            Return Me._PLS_POR_POSTO
        End Get
        Set(ByVal value As Decimal)
            _PLS_POR_POSTO = value
        End Set
    End Property
    Public Property P18PLS_POR_IZNOS As Decimal
        Get
            Return Me._PLS_POR_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_POR_IZNOS = value
        End Set
    End Property

    Public Property P19PLS_DODACI_IZNOS As Decimal
        Get
            Return Me._PLS_DODACI_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_DODACI_IZNOS = value
        End Set
    End Property
    Public Property P20PLS_OBUSTAVE_IZNOS As Decimal
        Get
            Return Me._PLS_OBUSTAVE_IZNOS
        End Get
        Set(ByVal value As Decimal)
            _PLS_OBUSTAVE_IZNOS = value
        End Set
    End Property
    Public Property P21LS_DOPRINOSIR As Decimal
        Get
            Return Me._PLS_DOPRINOSIR
        End Get
        Set(ByVal value As Decimal)
            _PLS_DOPRINOSIR = value
        End Set
    End Property
    Public Property P22PLS_CASH As Decimal
        Get
            Return Me._PLS_CASH
        End Get
        Set(ByVal value As Decimal)
            _PLS_CASH = value
        End Set
    End Property

    Public Property P23PLS_LICNI_KOEF_ODBITKA As Decimal
        Get
            Return Me._PLS_LICNI_KOEF_ODBITKA
        End Get
        Set(ByVal value As Decimal)
            _PLS_LICNI_KOEF_ODBITKA = value
        End Set
    End Property
    Public Property P24PLS_OPOREZIVI_DOHODAK As Decimal
        Get
            Return Me._PLS_OPOREZIVI_DOHODAK
        End Get
        Set(ByVal value As Decimal)
            _PLS_OPOREZIVI_DOHODAK = value
        End Set
    End Property
    Public Property P25PLS_OSOBNI_ODBITAK As Decimal
        Get
            Return Me._PLS_OSOBNI_ODBITAK
        End Get
        Set(ByVal value As Decimal)
            _PLS_OSOBNI_ODBITAK = value
        End Set
    End Property
    Public Property P26LS_VRSTAISPLATE As Short
        Get
            Return Me._PLS_VRSTAISPLATE
        End Get
        Set(ByVal value As Short)
            _PLS_VRSTAISPLATE = value
        End Set
    End Property
#Region "Služi za ucitavanje podataka o stavkama iz servisa u zaglavlju obračuna plata"
    Friend Shared Function LoadSta(ByVal stavkaID As Integer) As DataSet
        Dim xDS As New DataSet
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim xMessage As String = String.Empty
        Try
            ' Loads the rows for one item id; if the call throws, the empty DataSet created above
            ' is returned, so callers get no Nothing here.
            xDS = CPC.LoadSta(gFirmaGUID, stavkaID, xMessage)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
            End If
        Catch wex As System.Net.WebException
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-LoadSta", wex.ToString)
        Catch ex As Exception
            CPC.Abort()
            WarningMessage(xMessage & " " & ex.ToString)
        End Try

        Return xDS
    End Function
    Friend Shared Function SnimiStavku(ByVal xDS As DataSet, ByVal isNew As Boolean) As Boolean
        Dim retVal As Boolean
        Dim xMessage As String = String.Empty
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            retVal = CPC.SnimiStavku(gFirmaGUID, xDS, isNew, xMessage)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
                ' Service text counts as failure even when the service itself reported success.
                retVal = False
            End If
        Catch ex As Exception
            ' retVal is set here as well so that an exception always ends in False.
            retVal = False
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-SnimiStavku", ex.ToString)
        End Try

        Return retVal
    End Function

    Friend Shared Function PopulateLookup() As DataSet
        Dim xDS As New DataSet("OsnoviceDodaci")
        Dim xMessage As String = String.Empty

        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            ' This call has no message argument, so xMessage stays blank and the warning below is
            ' never raised; errors only arrive as exceptions.
            xDS = CPC.OsnoviceDodaciSifrarnik_PopulateLookup(gFirmaGUID)
            CPC.Close()

            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
            End If
        Catch ex As Exception
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-PopulateLookup", ex.ToString)
        End Try
        Return xDS
    End Function
    Friend Shared Function BrisiStavku(ByVal zaZagID As Integer, ByVal StaID As Integer) As Boolean
        ' The function name doubles as the result, so every path that does not set it returns
        ' False.
        BrisiStavku = False
        Dim xMessage As String = String.Empty
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            BrisiStavku = CPC.BrisiStavku(gFirmaGUID, zaZagID, StaID, xMessage)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
                BrisiStavku = False
            End If

        Catch ex As Exception
            BrisiStavku = False
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-BrisiStavku", ex.ToString)
        End Try

    End Function
    Friend Shared Sub BrisiMultiStavke(ByVal NizZaBrisanje As String, ByVal zaZagID As Integer)
        Dim xMessage As String = String.Empty
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Try
            ' Nothing is returned, so the caller can only learn of a problem from the warning or
            ' the service message shown here. NizZaBrisanje is passed on as it is given.
            CPC.BrisiMultiStavke(gFirmaGUID, NizZaBrisanje, zaZagID, xMessage)
            CPC.Close()

            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
            End If

        Catch ex As Exception
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-BrisiMultiStavke", ex.ToString)
        End Try

    End Sub
    Friend Shared Function PopulateGrid(ByVal zaObracun As Integer) As DataTable
        Dim xDT As New DataTable
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim xMessage As String = String.Empty
        Try
            ' Lists the items of the payroll run zaObracun; on a service warning the first table
            ' is returned without the NETO_DODACI column added below.
            xDT = CPC.PopulateGridSta(gFirmaGUID, zaObracun, xMessage).Tables(0)
            CPC.Close()

            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
            Else

                Dim i As Integer = 0
                xDT.Columns.Add("NETO_DODACI", GetType(Decimal))
                ' Each row gets NETO_DODACI = PLS_CASH + PLS_OBUSTAVE, e.g. 500 cash and 120
                ' deductions give 620.
                For i = 0 To xDT.Rows.Count - 1
                    xDT.Rows(i).Item("NETO_DODACI") = xDT.Rows(i).Item("PLS_CASH") + xDT.Rows(i).Item("PLS_OBUSTAVE")
                Next

                ' Marks the computed values as original, so the grid does not treat them as edits
                ' waiting to be saved.
                xDT.AcceptChanges()
            End If

        Catch ex As System.Net.WebException
            ' On any exception the method returns Nothing rather than a partial table, so callers
            ' must check for Nothing before binding.
            xDT = Nothing
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-PopulateGrid", ex.ToString)
        Catch ex As Exception
            xDT = Nothing
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-PopulateGrid2", ex.ToString)
        End Try

        Return xDT

    End Function
    ''' <summary>
    ''' Copies every public property of TrenutnaInstanca into the matching columns of dRow and
    ''' returns the same row; properties with no matching column are skipped.
    ''' </summary>
    Friend Function DodajDataRow(ByVal TrenutnaInstanca As classPlateSTA, dRow As DataRow) As DataRow

        Dim xPROP As String = String.Empty
        Dim PropertyInfoCollection As PropertyInfo() =
            TrenutnaInstanca.GetType().GetProperties()

        For Each xPropertyInfo As PropertyInfo In PropertyInfoCollection
            ' Drops the three-character P-number, e.g. P06PLS_BRUTO becomes PLS_BRUTO.
            xPROP = xPropertyInfo.Name.Substring(3)
            For Each DC As DataColumn In dRow.Table.Columns
                ' Matching ignores case and also accepts a column named "p" plus the stripped
                ' name, e.g. P04LS_BENEFICIRANISTAZ fills pls_beneficiranistaz.
                If DC.ColumnName.ToLower = xPROP.ToLower OrElse DC.ColumnName.ToLower = "p" & xPROP.ToLower Then
                    dRow.Item(DC.ColumnName) = xPropertyInfo.GetValue(TrenutnaInstanca, Nothing)
                End If
            Next
        Next

        ' JOBID is always reset to GUIDPRAZAN for a new row, and the row's table must have a JOBID
        ' column or this line throws.
        dRow.Item("JOBID") = GUIDPRAZAN
        Return dRow
    End Function
    ''' <summary>
    ''' Uses the same name matching as DodajDataRow on a row that already exists, but leaves JOBID
    ''' unchanged; the row is edited in place.
    ''' </summary>
    Friend Sub IzmjeniDataRow(ByVal TrenutnaInstanca As classPlateSTA, ByRef dRow As DataRow)

        Dim xPROP As String = String.Empty
        Dim PropertyInfoCollection As PropertyInfo() =
            TrenutnaInstanca.GetType().GetProperties()

        For Each xPropertyInfo As PropertyInfo In PropertyInfoCollection
            xPROP = xPropertyInfo.Name.Substring(3)
            For Each DC As DataColumn In dRow.Table.Columns
                If DC.ColumnName.ToLower = xPROP.ToLower OrElse DC.ColumnName.ToLower = "p" & xPROP.ToLower Then
                    dRow.Item(DC.ColumnName) = xPropertyInfo.GetValue(TrenutnaInstanca, Nothing)
                End If
            Next
        Next
    End Sub
#End Region
#Region "Služi za dodavanje radnika iz opisa poslova u grid ZAG"
    ''' <summary>
    ''' Adds the workers in spisakRadnika to payroll header uZagID for the year godinaZaObracun;
    ''' returns False on a warning or an exception.
    ''' </summary>
    Friend Shared Function DodajRadnikeServis(ByVal uZagID As Integer, ByVal spisakRadnika As String, ByVal godinaZaObracun As Short) As Boolean
        Dim retVal As Boolean
        Dim xMessage As String = String.Empty
        Dim CPC As New SolreRel.SolreRelClient
        CPC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CPC.ClientCredentials.UserName.Password = gAutoLoginPassword
        CPC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim xDataMasked As String
        Dim xPassword As String = String.Empty

        ' The list is encrypted before it is sent; EncryptString receives xPassword as its second
        ' argument.
        xDataMasked = EncryptString(spisakRadnika, xPassword)
        ' Whatever xPassword holds after the call is placed in front of the encrypted text, so the
        ' service receives both in one string.
        xDataMasked = xPassword & xDataMasked

        Try
            retVal = CPC.DodajRadnikeObracunu(gFirmaGUID, uZagID, xDataMasked, godinaZaObracun, xMessage)
            CPC.Close()
            If Not String.IsNullOrWhiteSpace(xMessage) Then
                WarningMessage(xMessage)
                retVal = False
            End If
        Catch ex As Exception
            retVal = False
            CPC.Abort()
            GlobalServiceMessage("classObracunPlata-DodajRadnikeServis", ex.ToString)
        End Try

        Return retVal
    End Function


#End Region


End Class
