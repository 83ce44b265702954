''' <summary>
''' One line (stavka) of a goods document: the fields of the service's RMS record (the same
''' names as the CloudRM3/CloudRM7 data contract classRMSta, P = stored column, F = looked-up
''' text), loaded by id, copied into grid and cache rows, and deleted through CloudRM.
''' </summary>
Partial Public Class classRMSta
    Implements IDisposable

    Public Property P01_RMS_ID As Integer
    Public Property P02_RMZ_ID As Integer
    Public Property P03_RMS_SIFRA As String
    Public Property F03_ART_NAZIV As String
    Public Property F03_ART_JM As String
    Public Property F03_ART_KATBR As String
    Public Property F03_ART_POS_PLUKASE As Integer
    Public Property F03_ART_GRUPA As Integer
    Public Property F03_AGP_NAZIV As String
    Public Property F03_ART_PAKOVANJE As Decimal
    Public Property F03_ART_PROIZVID As String
    Public Property P04_RMS_ULAZ As Decimal
    Public Property P05_RMS_IZLAZ As Decimal
    Public Property P06_RMS_UNESENIBARKOD As String
    Public Property P07_RMS_FC As Decimal
    Public Property F07_RMS_FV As Decimal
    Public Property P08_RMS_ZAVISNI_NIV As Decimal
    Public Property P09_RMS_NC As Decimal
    Public Property P10_RMS_MARZA As Decimal
    Public Property F10_RMS_MARZAPOS As Decimal
    Public Property P11_RMS_VPC As Decimal
    Public Property P12_RMS_MPC As Decimal
    Public Property P13_RMS_POPUSTPOS As Decimal
    Public Property P14_RMS_POPUSTV As Decimal
    Public Property P15_RMS_POPUSTRACUNICA As String
    Public Property P16_RMS_POPUSTOPIS As String
    Public Property P17_RMS_TARIFA As String
    Public Property P18_RMS_POREZPOS As Decimal
    Public Property P19_RMS_POREZ As Decimal
    Public Property P20_RMS_ULAZNV As Decimal
    Public Property P21_RMS_ULAZMARZAV As Decimal
    Public Property P22_RMS_ULAZVPV As Decimal
    Public Property P23_RMS_ULAZPOREZV As Decimal
    Public Property P24_RMS_ULAZMPV As Decimal
    Public Property P25_RMS_IZLAZNV As Decimal
    Public Property P26_RMS_IZLAZMARZAV As Decimal
    Public Property P27_RMS_IZLAZVPV As Decimal
    Public Property P28_RMS_IZLAZPOREZV As Decimal
    Public Property P29_RMS_IZLAZMPV As Decimal
    Public Property F29_CUSTOMSUMMPV As Decimal
    Public Property P30_RMS_SERBR As String
    Public Property P31_RMS_GARANCIJA As String
    Public Property P32_RMS_ROK As String
    Public Property P33_RMS_DODATNIOPIS As String
    Public Property P34_RMS_POS_PRINTORDER As Integer
    Public Property P35_RMS_POS_UDIOZAVODA As Decimal
    Public Property P36_RMS_POS_DOKTOR As String
    Public Property P37_RMS_STATUS As Integer
    Public Property P38_RMS_OTACID As Integer
    Public Property P39_RMS_USERID As System.Guid
    Public Property P40_RMS_DATUM_VRIJEME As System.DateTime

    ''' <summary>
    ''' Empty instance whose values are set by the caller, for example before DodajDataRow.
    ''' </summary>
    Sub New()
    End Sub

    ''' <summary>Loads the line with this id from the service (see Load).</summary>
    Sub New(ByVal StaID As Integer)
        Load(StaID)
    End Sub

    Private Sub Load(ByVal StaID As Integer)
        Dim dt As New DataTable("Stavka")
        Dim WCFsuccess As Boolean = False
        Dim client As New CloudRM.CloudRMClient
        Dim ErrString As String = ""
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Try
            ' Niz is the list of line ids; xTip 0 asks for lines by their own id.
            dt = client.LoadSta(gFirmaGUID, StaID.ToString, 0, ErrString)
            client.Close()
            WCFsuccess = True
            If Not String.IsNullOrWhiteSpace(ErrString) Then ErrorMessage(ErrString)

            ' Only the first row is used (see PopuniIzReda).
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then PopuniIzReda(dt.Rows(0))

        Catch ex As Exception
            GlobalServiceMessage("classRMSta-LoadSta", ex.ToString())
        Finally
            If dt IsNot Nothing Then dt.Dispose()
            If WCFsuccess = False Then client.Abort()
        End Try
    End Sub

    ''' <summary>
    ''' Sets the properties from a service row: a property maps to the column named by the part after
    ''' its 4-character prefix (P09_RMS_NC to RMS_NC), ignoring case.
    ''' </summary>
    Private Sub PopuniIzReda(ByVal dRow As DataRow)
        Dim PropertyName As String = String.Empty
        For Each ojbField As System.Reflection.PropertyInfo In Me.GetType().GetProperties()
            PropertyName = ojbField.Name.Substring(4)
            For Each ojbColumn As DataColumn In dRow.Table.Columns
                If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                    Select Case ojbColumn.DataType
                        Case GetType(Int16) : ojbField.SetValue(Me, NullToInt16(dRow(ojbColumn.ColumnName)), Nothing)
                        Case GetType(Int32) : ojbField.SetValue(Me, NullToInt32(dRow(ojbColumn.ColumnName)), Nothing)
                        Case GetType(String) : ojbField.SetValue(Me, NullToPrazno(dRow(ojbColumn.ColumnName)), Nothing)
                        Case GetType(Date) : ojbField.SetValue(Me, NullToDatumPrazan(dRow(ojbColumn.ColumnName)), Nothing)
                        Case GetType(Decimal) : ojbField.SetValue(Me, NullToNula(dRow(ojbColumn.ColumnName)), Nothing)
                        Case GetType(Guid) : ojbField.SetValue(Me, NullToGuid(dRow(ojbColumn.ColumnName)), Nothing)
                        Case Else : ojbField.SetValue(Me, dRow(ojbColumn.ColumnName), Nothing)
                    End Select
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Copies the properties into the columns of the same name (after the 4-character prefix,
    ''' ignoring case); columns with no property stay as they are. The row is not added to its
    ''' table here.
    ''' </summary>
    Friend Function DodajDataRow(ByVal TrenutnaInstanca As classRMSta, ByVal dRow As DataRow) As DataRow
        IzmjeniDataRow(TrenutnaInstanca, dRow)
        Return dRow
    End Function

    ''' <summary>Same copy as DodajDataRow, for a row the caller already holds.</summary>
    Friend Sub IzmjeniDataRow(ByVal TrenutnaInstanca As classRMSta, ByRef dRow As DataRow)
        Dim PropertyName As String = String.Empty
        For Each ojbField As System.Reflection.PropertyInfo In TrenutnaInstanca.GetType().GetProperties()
            PropertyName = ojbField.Name.Substring(4)
            For Each ojbColumn As DataColumn In dRow.Table.Columns
                If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                    Dim v As Object = ojbField.GetValue(TrenutnaInstanca, Nothing)
                    dRow(ojbColumn.ColumnName) = If(v Is Nothing, DBNull.Value, v)
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Deletes the lines whose ids are listed in Niz ("1,2,3") on the service; xTip tells the
    ''' service which kind of lines they are, as the callers pass it.
    ''' </summary>
    Friend Shared Sub Delete(ByVal Niz As String, ByVal xTip As Short)
        Dim client As New CloudRM.CloudRMClient
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim WCFsuccess As Boolean = False
        Try
            Dim req As New CloudRM.RobnoRequest
            req.FirmaID = gFirmaGUID
            req.Niz = Niz
            req.xTip = xTip
            CType(client, CloudRM.ICloudRM).DeleteSta(req)
            client.Close()
            WCFsuccess = True
        Catch ex As Exception
            GlobalServiceMessage("classRMSta-DeleteSta", ex.ToString())
        Finally
            If WCFsuccess = False Then client.Abort()
        End Try
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
