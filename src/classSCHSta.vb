' Loads one line of a recurring invoice schedule from the CloudRM4 service by its id and copies
' the first returned row onto the public properties through reflection. A property is matched to a
' column by the part of its name after the first four characters, ignoring case, and the column's
' data type picks the null conversion. Nothing is loaded when the program is offline, and failures
' are only logged, so callers must cope with default values. Disposal only sets a flag.
Imports System.Reflection

''' <summary>
''' One line of a recurring invoice schedule: the fields of the service's line record (the same
''' names as the CloudRMSCH data contract classSCHSta), loaded by id as classSCHZag loads its
''' header. Properties map to data columns by the name after their 4-character prefix.
''' </summary>
Public Class classSCHSta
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
    Public Property P05_RMS_IZLAZ As Decimal
    Public Property P06_RMS_UNESENIBARKOD As String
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
    Public Property P39_RMS_USERID As System.Guid
    Public Property P40_RMS_DATUM_VRIJEME As Date

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Loads line staID from the service. Failures are only logged, so the object can come back
    ''' with default values.
    ''' </summary>
    Public Sub New(staID As Integer)
        Load(staID)
    End Sub

    ''' <summary>
    ''' Runs only in online mode, so offline the properties keep their defaults.
    ''' </summary>
    Private Sub Load(staID As Integer)
        Dim dSet As New DataSet("Grid")
        Dim flagSaved As Boolean = False

        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Dim c As New CloudRM4.CloudRM4Client
            c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            c.ClientCredentials.UserName.Password = gAutoLoginPassword
            c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))
            Try
                ' flagSaved is set only after Close succeeds, so a fault in the call or in Close
                ' leaves it False and the Finally aborts the channel.
                dSet = c.FaktureSch_LoadSta(gFirmaGUID, staID)
                c.Close()
                flagSaved = True
                ' An empty data set or a table with no rows leaves every property at its default;
                ' only the first row is ever read.
                If dSet.Tables.Count > 0 AndAlso dSet.Tables(0).Rows.Count > 0 Then
                    For Each p As PropertyInfo In Me.GetType().GetProperties()
                        ' The first four characters are the prefix, so P01_RMS_ID looks for column
                        ' RMS_ID and F03_ART_NAZIV looks for ART_NAZIV.
                        Dim kolona As String = p.Name.Substring(4)
                        For Each dc As DataColumn In dSet.Tables(0).Columns
                            If dc.ColumnName.ToLower = kolona.ToLower Then
                                ' The conversion follows the column's type, not the property's.
                                ' For example, an Int32 column goes through NullToInt32, and a
                                ' DBNull in a Decimal column becomes NullToNula's value. If the
                                ' converted value does not fit the property, SetValue throws. The
                                ' catch then logs it, and the properties not yet reached keep
                                ' their defaults.
                                Select Case dc.DataType
                                    Case GetType(Int16) : p.SetValue(Me, NullToInt16(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                    Case GetType(Int32) : p.SetValue(Me, NullToInt32(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                    Case GetType(String) : p.SetValue(Me, NullToPrazno(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                    Case GetType(Date) : p.SetValue(Me, NullToDatumPrazan(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                    Case GetType(Decimal) : p.SetValue(Me, NullToNula(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                    Case GetType(Guid) : p.SetValue(Me, NullToGuid(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                    Case Else : p.SetValue(Me, dSet.Tables(0).Rows(0)(dc.ColumnName), Nothing)
                                End Select
                                ' Stops at the first matching column, so a second column with the
                                ' same name in another case is ignored.
                                Exit For
                            End If
                        Next
                    Next
                End If
            Catch ex As Exception
                ' The error is logged and not rethrown; properties set before the fault keep their
                ' loaded values.
                GlobalServiceMessage("classSCHSta-Load", ex.ToString)
            Finally
                ' Once flagSaved is True, the client is already closed, so a later mapping fault
                ' does not abort it.
                If Not flagSaved Then c.Abort()
            End Try
        End If
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    ''' <summary>
    ''' Frees nothing; it only records that Dispose has run, so repeat calls are harmless.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then

        End If
        disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
