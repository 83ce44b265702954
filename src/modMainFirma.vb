' Loads and holds the working firm's data for the whole process: named settings and the firm
' record come from cloud services, and this machine's till comes from the current user's registry.
' Each loader builds a fresh object and assigns it to its module field only at the end, so
' FirmaSettings, GetFirma and GetKasa hand out whole objects, never ones still being filled. Both
' service calls read gAutoLoginKorisnik and gAutoLoginPassword, and LoadFirmaSettings also reads
' gFirmaGUID, so these must be set before either runs.
Imports System.ServiceModel
Imports System.Reflection
Imports Microsoft.Win32

Partial Module modMain

#Region " Postavke firme "

    ''' <summary>
    ''' Postavke firme (classFirmaSettings) po nazivu.
    ''' </summary>
    Friend Class colFirmaSettings
        Implements IEnumerable
        Implements IDisposable

        ''' <summary>
        ''' A Microsoft.VisualBasic.Collection compares string keys without regard to case, so
        ''' "Porez" and "POREZ" are the same setting.
        ''' </summary>
        Private myCol As New Collection()

        Default Public ReadOnly Property Item(ByVal Key As String) As classFirmaSettings
            Get
                ' Throws when Key is absent, so check Contains first.
                Return DirectCast(myCol.Item(Key), classFirmaSettings)
            End Get
        End Property

        ReadOnly Property Count() As Integer
            Get
                Return myCol.Count
            End Get
        End Property

        Friend Sub Add(ByVal Value As classFirmaSettings, ByVal Key As String)
            ' Re-adding a name replaces the old entry, so the last row with that name wins, and
            ' the entry moves to the end of the enumeration order.
            If myCol.Contains(Key) Then myCol.Remove(Key)
            myCol.Add(Value, Key)
        End Sub

        Friend Function Contains(ByVal Key As String) As Boolean
            Return myCol.Contains(Key)
        End Function

        Friend Sub Remove(ByVal Key As String)
            If myCol.Contains(Key) Then myCol.Remove(Key)
        End Sub

        ''' <summary>
        ''' Yields the classFirmaSettings values in insertion order, not the keys.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return myCol.GetEnumerator
        End Function

        ''' <summary>
        ''' Only empties the collection, which can still be used afterwards.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            myCol.Clear()
        End Sub
    End Class

    Private mFirmaSettings As New colFirmaSettings

    Friend ReadOnly Property FirmaSettings() As colFirmaSettings
        Get
            Return mFirmaSettings
        End Get
    End Property

    ''' <summary>
    ''' Builds a new client on each call, and the caller closes it.
    ''' </summary>
    Friend Function SifrarniciClient() As CloudSifrarnici.CloudSifrarniciClient
        Dim ws As New CloudSifrarnici.CloudSifrarniciClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici"))
        Return ws
    End Function

    ''' <summary>
    ''' Ucitava postavke firme sa servera (kolone: naziv, vrijednost 1, vrijednost 2).
    ''' </summary>
    Friend Sub LoadFirmaSettings()
        Dim nove As New colFirmaSettings
        Try
            Dim ws = SifrarniciClient()
            Dim ds As DataSet = ws.LoadFirmaSettings(gFirmaGUID)
            ws.Close()
            ' Fewer than three columns loads nothing, and the settings become empty.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Columns.Count >= 3 Then
                For Each r As DataRow In ds.Tables(0).Rows
                    Dim fs As New classFirmaSettings
                    fs.Naziv = NullToPrazno(r(0))
                    fs.Value1 = NullToPrazno(r(1))
                    fs.Value2 = NullToPrazno(r(2))
                    fs.uBazi = 1
                    ' A row whose name comes out empty is skipped, since it could never be looked
                    ' up.
                    If fs.Naziv <> "" Then nove.Add(fs, fs.Naziv)
                Next
            End If
        Catch ex As Exception
            GlobalServiceMessage("LoadFirmaSettings", ex.ToString)
        End Try
        ' This runs after the Try, so a failed load still replaces the previous settings, with an
        ' empty or partly filled collection.
        mFirmaSettings = nove
    End Sub


#End Region

#Region " Firma "

    ''' <summary>
    ''' Starts as an empty object and is only ever replaced by another one, so GetFirma never
    ''' returns Nothing.
    ''' </summary>
    Private mFirma As New classMojaFirma

    ''' <summary>
    ''' Podaci firme u kojoj se radi (puni ih OsvjeziMojaFirma).
    ''' </summary>
    Friend Function GetFirma() As classMojaFirma
        Return mFirma
    End Function

    ''' <summary>
    ''' Cita podatke firme sa servera: prvi slog se prepisuje u istoimena svojstva classMojaFirma.
    ''' </summary>
    Friend Sub OsvjeziMojaFirma(ByVal FirmaGUID As String)
        Dim sMessage As String = String.Empty
        Try
            Dim ws As New CloudRefreshByte.CloudRefreshByteClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))
            Dim podaci As Byte() = ws.Refresh_MojaFirma(FirmaGUID, sMessage)
            ws.Close()
            ' A server message or an empty payload leaves the previous firm and rounding globals
            ' as they were, and nothing is reported.
            If sMessage <> "" OrElse podaci Is Nothing OrElse podaci.Length = 0 Then Exit Sub
            Dim ds As DataSet = UnZip_MS_HDD(New IO.MemoryStream(podaci))
            If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Exit Sub
            Dim f As New classMojaFirma
            Dim r As DataRow = ds.Tables(0).Rows(0)
            For Each c As DataColumn In ds.Tables(0).Columns
                ' Column names are matched to public properties regardless of case, so a column
                ' "naziv" fills Naziv.
                Dim p As PropertyInfo = GetType(classMojaFirma).GetProperty(c.ColumnName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                ' Properties with no usable column, or with a null value, keep the defaults of a
                ' new classMojaFirma.
                If p Is Nothing OrElse Not p.CanWrite OrElse IsDBNull(r(c)) OrElse p.GetIndexParameters.Length > 0 Then Continue For
                Try
                    ' A Nullable property takes its underlying type, so a Decimal 2 goes into an
                    ' Integer? property as Integer 2. A failed conversion only skips that column.
                    p.SetValue(f, Convert.ChangeType(r(c), If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)), Nothing)
                Catch ex As Exception
                End Try
            Next
            mFirma = f
            ' The decimals of prices, quantities and cost prices that the screens and prints round to (gZ, gK, gNC).
            gZ = f.GZCijene : gK = f.GKolicina : gNC = f.GNabCijena
        Catch ex As Exception
            GlobalServiceMessage("OsvjeziMojaFirma", ex.ToString)
        End Try
    End Sub

#End Region

#Region " POS kasa "

    ''' <summary>
    ''' Never Nothing: it is replaced by a defined or a default till.
    ''' </summary>
    Private mKasa As New classPOSKasa

    ''' <summary>
    ''' POS kasa ove masine (InicijalizacijaPosKase).
    ''' </summary>
    Friend Function GetKasa() As classPOSKasa
        Return mKasa
    End Function

    ''' <summary>
    ''' Kasa ove masine: prodavnica i kasa iz registra (ELPOSProdavnica, ELPOSKasa pod gRegistryName).
    ''' Bez njih kasa ostaje nedefinirana.
    ''' </summary>
    Friend Sub InicijalizacijaPosKase()
        POSKasaOK = False
        Dim prodavnica As Object = Nothing
        Dim kasa As Object = Nothing
        Try
            ' A missing key gives Nothing, and a failed read is swallowed, so both values stay
            ' Nothing.
            Using rk As RegistryKey = Registry.CurrentUser.OpenSubKey(gRegistryName)
                If rk IsNot Nothing Then
                    prodavnica = rk.GetValue("ELPOSProdavnica")
                    kasa = rk.GetValue("ELPOSKasa")
                End If
            End Using
        Catch ex As Exception
        End Try
        ' IsNumeric accepts "1.6", and CShort rounds it to 2. A value such as 40000 passes the
        ' check but makes CShort throw, and that is not caught here.
        If prodavnica IsNot Nothing AndAlso kasa IsNot Nothing AndAlso IsNumeric(prodavnica) AndAlso IsNumeric(kasa) Then
            mKasa = New classPOSKasa(CShort(prodavnica), CShort(kasa))
        Else
            mKasa = New classPOSKasa
        End If
    End Sub

#End Region

End Module
