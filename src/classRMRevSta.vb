' Holds one line item as a set of typed properties and moves it between a WCF service, DataRows
' and the grid. The constructor that takes an ID calls LoadSta on the service and copies the first
' returned row into the properties by reflection. DodajDataRow and IzmjeniDataRow copy the other
' way, from an instance into a DataRow. Both directions pair a property with a column by dropping
' the first four characters of the property name and comparing the rest to the column name,
' ignoring case. The shared PopulateGridSta and Delete call the service directly, and each of the
' three service calls first sets the same global credentials and endpoint.
Imports LineWin.CloudRMServisi7
Public Class classRMRevSta
 Implements IDisposable


    ''' <summary>
    ''' Every public property name carries a four-character prefix such as P01_ or F03_. Load and
    ''' the DataRow copiers strip exactly four characters, so the remainder (RES_ID here) must equal
    ''' a column name, ignoring case, for the value to be mapped.
    ''' </summary>
    Private _RES_ID As Integer = 0
    Public Property P01_RES_ID() As Integer
        Get
            Return _RES_ID
        End Get
        Set(ByVal value As Integer)
            _RES_ID = value
        End Set
    End Property


    Private _REZ_ID As Integer = 0
    Public Property P02_REZ_ID() As Integer
        Get
            Return _REZ_ID
        End Get
        Set(ByVal value As Integer)
            _REZ_ID = value
        End Set
    End Property


    Private _SIFRA As String = ""
    Public Property P03_RES_SIFRA() As String
        Get
            Return _SIFRA
        End Get
        Set(ByVal value As String)
            _SIFRA = value
        End Set
    End Property


    Private _ART_NAZIV As String = ""
    Public Property F03_ART_NAZIV() As String
        Get
            Return _ART_NAZIV
        End Get
        Set(ByVal value As String)
            _ART_NAZIV = value
        End Set
    End Property


    Private _ART_JM As String = ""
    Public Property F03_ART_JM() As String
        Get
            Return _ART_JM
        End Get
        Set(ByVal value As String)
            _ART_JM = value
        End Set
    End Property


    Private _ART_KATBR As String = ""
    Public Property F03_ART_KATBR() As String
        Get
            Return _ART_KATBR
        End Get
        Set(ByVal value As String)
            _ART_KATBR = value
        End Set
    End Property

    Private _ART_POS_PLUKASE As Integer = 0
    Public Property F03_ART_POS_PLUKASE() As Integer
        Get
            Return _ART_POS_PLUKASE
        End Get
        Set(value As Integer)
            _ART_POS_PLUKASE = value
        End Set
    End Property


    Private _ART_GRUPA As String
    Public Property F03_ART_GRUPA() As Integer
        Get
            Return _ART_GRUPA
        End Get
        Set(ByVal value As Integer)
            _ART_GRUPA = value
        End Set
    End Property


    Private _AGP_NAZIV As String = ""
    Public Property F03_AGP_NAZIV() As String
        Get
            Return _AGP_NAZIV
        End Get
        Set(ByVal value As String)
            _AGP_NAZIV = value
        End Set
    End Property


    ''' <summary>
    ''' Starts at 1 rather than 0, so an instance that is not filled from a row keeps a packaging of
    ''' 1.
    ''' </summary>
    Private _ART_PAKOVANJE As Decimal = 1
    Public Property F03_ART_PAKOVANJE() As Decimal
        Get
            Return _ART_PAKOVANJE
        End Get
        Set(ByVal value As Decimal)
            _ART_PAKOVANJE = value
        End Set
    End Property


    Private _ART_PROIZVID As String = ""
    Public Property F03_ART_PROIZVID() As String
        Get
            Return _ART_PROIZVID
        End Get
        Set(ByVal value As String)
            _ART_PROIZVID = value
        End Set
    End Property

    Private _RES_SIFRAOPIS As String = ""
    Public Property P04_RES_SIFRAOPIS As String
        Get
            Return _RES_SIFRAOPIS
        End Get
        Set(ByVal value As String)
            _RES_SIFRAOPIS = value
        End Set
    End Property


    Private _KOLICINA As Decimal = 0
    Public Property P05_RES_KOLICINA() As Decimal
        Get
            Return _KOLICINA
        End Get
        Set(ByVal value As Decimal)
            _KOLICINA = value
        End Set
    End Property

    Private _VPC As Decimal = 0
    Public Property P11_RES_VPC() As Decimal
        Get
            Return _VPC
        End Get
        Set(ByVal value As Decimal)
            _VPC = value
        End Set
    End Property


    Private _MPC As Decimal = 0
    Public Property P12_RES_MPC() As Decimal
        Get
            Return _MPC
        End Get
        Set(ByVal value As Decimal)
            _MPC = value
        End Set
    End Property


    Private _VPV As Decimal = 0
    Public Property P22_RES_VPV() As Decimal
        Get
            Return _VPV
        End Get
        Set(ByVal value As Decimal)
            _VPV = value
        End Set
    End Property


    Private _MPV As Decimal = 0
    Public Property P24_RES_MPV() As Decimal
        Get
            Return _MPV
        End Get
        Set(ByVal value As Decimal)
            _MPV = value
        End Set
    End Property


    ''' <summary>
    ''' Has no initializer, so it starts at Decimal zero like the other amounts; dropping the F29_
    ''' prefix maps it to a CUSTOMSUMMPV column.
    ''' </summary>
    Private _CUSTOMSUMMPV As Decimal
    Public Property F29_CUSTOMSUMMPV() As Decimal
        Get
            Return _CUSTOMSUMMPV
        End Get
        Set(ByVal value As Decimal)
            _CUSTOMSUMMPV = value
        End Set
    End Property


    Private _SERBR As String = ""
    Public Property P30_RES_SERBR() As String
        Get
            Return _SERBR
        End Get
        Set(ByVal value As String)
            _SERBR = value
        End Set
    End Property

    Private _GARANCIJA As String = ""
    Public Property P31_RES_GARANCIJA() As String
        Get
            Return _GARANCIJA
        End Get
        Set(ByVal value As String)
            _GARANCIJA = value
        End Set
    End Property


    Private _ROK As String = ""
    Public Property P32_RES_ROK() As String
        Get
            Return _ROK
        End Get
        Set(ByVal value As String)
            _ROK = value
        End Set
    End Property


    Private _DODATNIOPIS As String = ""
    Public Property P33_RES_DODATNIOPIS() As String
        Get
            Return _DODATNIOPIS
        End Get
        Set(ByVal value As String)
            _DODATNIOPIS = value
        End Set
    End Property


    Private _STATUS As Integer = 0
    Public Property P37_RES_STATUS() As Integer
        Get
            Return _STATUS
        End Get
        Set(ByVal value As Integer)
            _STATUS = value
        End Set
    End Property


    Private _OTACID As Integer = 0
    Public Property P38_RES_OTACID() As Integer
        Get
            Return _OTACID
        End Get
        Set(ByVal value As Integer)
            _OTACID = value
        End Set
    End Property


    ''' <summary>
    ''' Stays Guid.Empty unless Load or a caller assigns it.
    ''' </summary>
    Private _USERID As Guid
    Public Property P39_RES_USERID() As Guid
        Get
            Return _USERID
        End Get
        Set(ByVal value As Guid)
            _USERID = value
        End Set
    End Property


    ''' <summary>
    ''' Holds DateTime.MinValue until Load or a caller sets it.
    ''' </summary>
    Private _DATUM_VRIJEME As DateTime
    Public Property P40_RES_DATUM_VRIJEME() As DateTime
        Get
            Return _DATUM_VRIJEME
        End Get
        Set(ByVal value As DateTime)
            _DATUM_VRIJEME = value
        End Set
    End Property

    ''' <summary>
    ''' Leaves every field at its initializer and makes no service call.
    ''' </summary>
    Sub New()
    End Sub

    ''' <summary>
    ''' Fills the instance from the service. If the call fails, Load logs the error and the object
    ''' is returned with its default values instead of throwing.
    ''' </summary>
    Sub New(ByVal StaID As Integer)
        Load(StaID)
    End Sub

    Private Sub Load(ByVal StaID As Integer)
        Dim dt As New DataTable("Stavka")
        Dim WCFsuccess As Boolean = False
        Dim client As New CloudRMServisi7.CloudRMServisi7Client
        Dim ErrString As String = ""
        ' Credentials come from the global auto-login values and the address from the configured
        ' CloudRMServisi7 URI, so the client needs no other setup before the call.
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik 'pristupni parametri servisu
        client.ClientCredentials.UserName.Password = gAutoLoginPassword 'pristupni parametri servisu
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(LineWin.modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi7"))

        Try
            ' The returned table replaces the empty "Stavka" table created above. A non-blank
            ' ErrString is shown to the user, but processing still continues with whatever table
            ' came back.
            dt = client.LoadSta(gFirmaGUID, StaID, ErrString)
            If Not String.IsNullOrWhiteSpace(ErrString) Then modPomocneFunkcije.ErrorMessage(ErrString)
            client.Close() 'zatvaranje WCF komunikacija servisa 
            ' Set only after Close succeeds, so the Finally block aborts the channel exactly when
            ' the call or the close threw.
            WCFsuccess = True

            ' Only row zero is read. An empty result leaves all properties at their defaults, and
            ' any further rows are ignored.
            If dt.Rows.Count > 0 Then

                Dim PropertyName As String = String.Empty
                For Each ojbField As System.Reflection.PropertyInfo In Me.GetType().GetProperties()
                    ' Example: P05_RES_KOLICINA becomes RES_KOLICINA, which matches a column named
                    ' res_kolicina because both sides are lowercased before comparing.
                    PropertyName = ojbField.Name.Substring(4)
                    For Each ojbColumn As DataColumn In dt.Columns
                        If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                            ' The converter is picked from the column's type, not the property's,
                            ' and turns DBNull into a typed value before assignment; any other
                            ' column type is assigned as is.
                            Select Case ojbColumn.DataType
                                Case GetType(Int16) : ojbField.SetValue(Me, modPomocneFunkcije.NullToInt16(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Int32) : ojbField.SetValue(Me, modPomocneFunkcije.NullToInt32(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(String) : ojbField.SetValue(Me, modPomocneFunkcije.NullToPrazno(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Date) : ojbField.SetValue(Me, modPomocneFunkcije.NullToDatumPrazan(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Decimal) : ojbField.SetValue(Me, modPomocneFunkcije.NullToNula(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Guid) : ojbField.SetValue(Me, modPomocneFunkcije.NullToGuid(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case Else : ojbField.SetValue(Me, dt.Rows(0)(ojbColumn.ColumnName), Nothing)
                            End Select
                            ' Stops at the first matching column, so each property is set at most
                            ' once.
                            Exit For
                        End If
                    Next
                Next

            End If

        Catch ex As Exception
            ' Failures, including reflection errors during the copy, are logged under this tag and
            ' swallowed.
            modPomocneFunkcije.GlobalServiceMessage("classRMRevSta-LoadSta", ex.ToString())
        Finally
            ' dt is disposed whether or not the load worked, since any values have already been
            ' copied into the fields.
            dt.Dispose()
            If WCFsuccess = False Then
                client.Abort()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes each property of TrenutnaInstanca whose stripped name matches a column of the row's
    ''' table into that row, then returns the same row object. Columns without a matching property
    ''' are left untouched, and the instance this is called on is not read.
    ''' </summary>
    Friend Function DodajDataRow(ByVal TrenutnaInstanca As classRMRevSta, ByVal dRow As DataRow) As DataRow
        Dim PropertyName As String = String.Empty
        For Each ojbField As System.Reflection.PropertyInfo In TrenutnaInstanca.GetType().GetProperties()
            PropertyName = ojbField.Name.Substring(4)
            For Each ojbColumn As DataColumn In dRow.Table.Columns
                If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                    ' Indexes by the stripped property name, which the DataRow resolves to the
                    ' matching column even when only the case differs.
                    dRow(PropertyName) = ojbField.GetValue(TrenutnaInstanca, Nothing)
                    Exit For
                End If
            Next
        Next
        Return dRow
    End Function

    ''' <summary>
    ''' Performs the same copy as DodajDataRow, but into a row the caller already holds, so it
    ''' returns nothing and the row is changed in place.
    ''' </summary>
    Friend Sub IzmjeniDataRow(ByVal TrenutnaInstanca As classRMRevSta, ByRef dRow As DataRow)
        Dim PropertyName As String = String.Empty
        For Each ojbField As System.Reflection.PropertyInfo In TrenutnaInstanca.GetType().GetProperties()
            PropertyName = ojbField.Name.Substring(4)
            For Each ojbColumn As DataColumn In dRow.Table.Columns
                If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                    dRow(PropertyName) = ojbField.GetValue(TrenutnaInstanca, Nothing)
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns the item table for the header ID RMZID as the service supplies it.
    ''' </summary>
    Friend Shared Function PopulateGridSta(ByVal RMZID As Integer) As DataTable
        Dim dt As New DataTable("Stavke")
        Dim client As New CloudRMServisi7.CloudRMServisi7Client
        Dim ErrString As String = String.Empty
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik 'pristupni parametri servisu
        client.ClientCredentials.UserName.Password = gAutoLoginPassword 'pristupni parametri servisu
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(LineWin.modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi7"))

        Try
            ' If this call throws, dt is still the empty "Stavke" table created above, so callers
            ' get an empty table instead of Nothing.
            dt = client.PopulateGridSta(gFirmaGUID, RMZID, ErrString)
            If Not String.IsNullOrWhiteSpace(ErrString) Then modPomocneFunkcije.ErrorMessage(ErrString)
            client.Close() 'zatvaranje WCF komunikacija servisa 

        Catch ex As Exception
            modPomocneFunkcije.GlobalServiceMessage("classRMRev-PopulateGridSta", ex.ToString())
            ' Aborts here rather than closing, because the channel may be faulted after an
            ' exception.
            client.Abort()
        End Try
        Return dt
    End Function


    ''' <summary>
    ''' Deletes one item on the service, with its ID passed as text.
    ''' </summary>
    Friend Shared Sub Delete(ByVal Stavka As String)
        Dim client As New CloudRMServisi7.CloudRMServisi7Client
        Dim ErrString As String = ""
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik 'pristupni parametri servisu
        client.ClientCredentials.UserName.Password = gAutoLoginPassword 'pristupni parametri servisu
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(LineWin.modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi7"))
        Dim WCFsuccess As Boolean = False

        Try
            ' CInt throws on text that is not a number; the exception is caught below and logged,
            ' and the client is aborted in Finally.
            client.DeleteSta(gFirmaGUID, CInt(Stavka))
            If Not String.IsNullOrEmpty(ErrString) Then modPomocneFunkcije.MyNotePad(ErrString)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            modPomocneFunkcije.GlobalServiceMessage("classRMRev-DeleteSta", ex.ToString())
        Finally
            ' WCFsuccess becomes true only after Close returns, so any earlier failure aborts the
            ' channel.
            If WCFsuccess = False Then client.Abort()
        End Try
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Set by the first Dispose call; Dispose releases no resources in this class, so this flag is
    ''' all it changes.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Called after Dispose(True) so the runtime will not run a finalizer for this instance.
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
