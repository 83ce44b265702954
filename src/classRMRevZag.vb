''' <summary>
''' The header of a revers (goods lent out or handed over): the fields of the service's REZ record
''' (the same names as the CloudRMSCH data contract classRMRevZag), the header grid, the number
''' of the next revers, the year list and the MRU of sub-kinds, through CloudRMServisi7, as
''' classRMRevSta does for the lines.
''' </summary>
Public Class classRMRevZag
    Implements IDisposable

    ''' <summary>How the goods are delivered (P42_REZ_ISPORUKA_NACIN).</summary>
    Public Enum ISPORUKA_NACIN As Short
        Licno = 0
        Kurirska_sluzba = 1
    End Enum

    ''' <summary>Where the delivery stands (P43_REZ_ISPORUKA_STATUS), in the order the revers form lists them.</summary>
    Public Enum ISPORUKA_STATUS As Short
        Kreirana = 0
        Kreirana_prihvacena = 1
        Poslata = 2
        Spreman_za_preuzimanje = 3
        Dostavljena = 4
    End Enum

    Friend Delegate Sub GodineCallback(ByVal myDT As DataTable)
    ''' <summary>Gets the year list that PopulateCBOGodina reads on its thread.</summary>
    Friend CallClientCallback As GodineCallback

    Public Property P01_REZ_ID As Integer
    Public Property P02_REZ_SKLADISTE As Short
    Public Property F02_SKL_NAZIV As String
    Public Property P03_REZ_DOK As String
    Public Property P04_REZ_DATDOK As Date
    Public Property P08_REZ_OBRJED As String
    Public Property F08_OBRJEDNAZIV As String
    Public Property P09_REZ_VD As Short
    Public Property P10_REZ_PodVD As String
    Public Property P11_REZ_OTAC_ID As Integer
    Public Property P12_REZ_NAPOMENA As String
    Public Property P14_REZ_NAPOMENA2 As String
    Public Property P13_REZ_PARTNER As String
    Public Property F13_PARTNERNAZIV As String
    Public Property P15_REZ_PRIMALAC As String
    Public Property F15_PRIMALACNAZIV As String
    Public Property P16_REZ_PRIMALACOPIS As String
    Public Property P17_REZ_DPO As Date
    Public Property P18_REZ_OVLASTENISERVIS As String
    Public Property F18_OVLASTENISERVISNAZIV As String
    Public Property P24_REZ_DOKPRATECI As String
    Public Property P25_REZ_DATDOKPRATECI As Date
    Public Property P37_REZ_KNJIZENO As Boolean
    Public Property P41_REZ_USERID As System.Guid
    Public Property P42_REZ_ISPORUKA_NACIN As Short
    Public Property P43_REZ_ISPORUKA_STATUS As Short
    Public Property P44_REZ_ISPORUKA_BESPLATNA As Boolean
    Public Property P45_REZ_ISPORUKA_BROJ As Integer
    Public Property F42_ISPORUKANACIN As String
    Public Property F43_ISPORUKASTATUS As String
    Public Property F44_TIPPARTNERA As String

    ''' <summary>Empty header whose values are set by the caller.</summary>
    Sub New()
    End Sub

    ''' <summary>Loads the header with this id from the service.</summary>
    Sub New(ByVal ZagID As Integer)
        Load(ZagID)
    End Sub

    Private Shared Function Klijent() As CloudRMServisi7.CloudRMServisi7Client
        Dim client As New CloudRMServisi7.CloudRMServisi7Client
        client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client.ClientCredentials.UserName.Password = gAutoLoginPassword
        client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
        Return client
    End Function

    Private Sub Load(ByVal ZagID As Integer)
        Dim dt As DataTable = Nothing
        Dim WCFsuccess As Boolean = False
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Klijent()
        Dim ErrString As String = ""
        Try
            dt = client.LoadZag(gFirmaGUID, ZagID, ErrString)
            client.Close()
            WCFsuccess = True
            ' A property maps to the column named by the part after its 4-character prefix
            ' (P03_REZ_DOK to REZ_DOK), ignoring case; only the first row is used.
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                For Each ojbField As System.Reflection.PropertyInfo In Me.GetType().GetProperties()
                    Dim PropertyName As String = ojbField.Name.Substring(4)
                    For Each ojbColumn As DataColumn In dt.Columns
                        If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                            Select Case ojbColumn.DataType
                                Case GetType(Int16) : ojbField.SetValue(Me, NullToInt16(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Int32) : ojbField.SetValue(Me, NullToInt32(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(String) : ojbField.SetValue(Me, NullToPrazno(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Date) : ojbField.SetValue(Me, NullToDatumPrazan(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Decimal) : ojbField.SetValue(Me, NullToNula(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case GetType(Guid) : ojbField.SetValue(Me, NullToGuid(dt.Rows(0)(ojbColumn.ColumnName)), Nothing)
                                Case Else : ojbField.SetValue(Me, dt.Rows(0)(ojbColumn.ColumnName), Nothing)
                            End Select
                            Exit For
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            GlobalServiceMessage("classRMRevZag-LoadZag", ex.ToString())
        Finally
            If dt IsNot Nothing Then dt.Dispose()
            If WCFsuccess = False Then client.Abort()
        End Try
    End Sub

    ''' <summary>Copies the properties into the row's columns of the same name; the row is not added here.</summary>
    Friend Function DodajDataRow(ByVal TrenutnaInstanca As classRMRevZag, ByVal dRow As DataRow) As DataRow
        IzmjeniDataRow(TrenutnaInstanca, dRow)
        Return dRow
    End Function

    ''' <summary>Same copy as DodajDataRow, for a row the caller already holds.</summary>
    Friend Sub IzmjeniDataRow(ByVal TrenutnaInstanca As classRMRevZag, ByRef dRow As DataRow)
        For Each ojbField As System.Reflection.PropertyInfo In TrenutnaInstanca.GetType().GetProperties()
            Dim PropertyName As String = ojbField.Name.Substring(4)
            For Each ojbColumn As DataColumn In dRow.Table.Columns
                If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                    Dim v As Object = ojbField.GetValue(TrenutnaInstanca, Nothing)
                    dRow(ojbColumn.ColumnName) = If(v Is Nothing, DBNull.Value, v)
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>The number the next revers of the warehouse gets in that year.</summary>
    Friend Function DajMiNoviBrojReversa(ByVal Skladiste As Short, ByVal Godina As Short) As String
        Dim broj As String = ""
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Klijent()
        Try
            broj = client.DajMiNoviBrojReversa(gFirmaGUID, Skladiste, Godina)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classRMRevZag-DajMiNoviBrojReversa", ex.ToString())
        End Try
        Return broj
    End Function

    ''' <summary>
    ''' Reads the years that hold reverses (DD, Naziv) and hands them to CallClientCallback; runs on
    ''' the caller's thread.
    ''' </summary>
    Friend Sub PopulateCBOGodina()
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Klijent()
        Try
            Dim ds As DataSet = client.PopulateCBOGodina(gFirmaGUID, gLanguage)
            client.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso CallClientCallback IsNot Nothing Then
                CallClientCallback.Invoke(ds.Tables(0))
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classRMRevZag-PopulateCBOGodina", ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' The reverses of the warehouse Konto: Vrsta 0 the journal, 1 one month (Godina, Mjesec),
    ''' 2 one year (passed in Mjesec, as the revers form does); VD as the caller gives it.
    ''' </summary>
    Friend Shared Function PopulateGridZaglavlja(ByVal Konto As String, ByVal VD As Short, ByVal Vrsta As Short, ByVal Mjesec As Short, ByVal Godina As Short) As DataTable
        Dim dt As New DataTable("Zaglavlja")
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Klijent()
        Dim IsZip As Boolean = False
        Dim Odgovor As String = ""
        Try
            Dim bajtovi() As Byte = client.PopulateGridZagByte(gFirmaGUID, Godina, Konto, Mjesec, VD, Vrsta, GetUser.UserID, IsZip, Odgovor)
            client.Close()
            If Not String.IsNullOrWhiteSpace(Odgovor) Then
                ErrorMessage(Odgovor)
            ElseIf bajtovi IsNot Nothing AndAlso bajtovi.Length > 0 Then
                Dim ds As DataSet
                If IsZip Then
                    ds = UnZip_MS_HDD(New IO.MemoryStream(bajtovi))
                Else
                    ds = New DataSet
                    ds.ReadXml(New IO.MemoryStream(bajtovi), XmlReadMode.ReadSchema)
                End If
                If ds.Tables.Count > 0 Then dt = ds.Tables(0)
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classRMRevZag-PopulateGridZaglavlja", ex.ToString())
        End Try
        Return dt
    End Function

    ''' <summary>Closes the revers on the service.</summary>
    Friend Shared Sub Reversi_Zakljuci(ByVal ZagID As Integer)
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Klijent()
        Try
            client.Reversi_Zakljuci(gFirmaGUID, ZagID)
            client.Close()
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classRMRevZag-Reversi_Zakljuci", ex.ToString())
        End Try
    End Sub

    ''' <summary>Fills the MRU box with the sub-kinds the reverses already use.</summary>
    Friend Shared Sub PopulateMRUPodVD(ByVal mru As DevExpress.XtraEditors.MRUEdit)
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Klijent()
        Try
            Dim ds As DataSet = client.Reversi_MRU(gFirmaGUID)
            client.Close()
            mru.Properties.Items.Clear()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                For Each r As DataRow In ds.Tables(0).Rows
                    mru.Properties.Items.Add(NullToPrazno(r(0)))
                Next
            End If
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classRMRevZag-PopulateMRUPodVD", ex.ToString())
        End Try
    End Sub

    ''' <summary>Deletes the revers on the service; a refusal is shown.</summary>
    Friend Shared Sub Delete(ByVal ZagID As Integer)
        Dim client As CloudRMServisi7.CloudRMServisi7Client = Klijent()
        Try
            Dim res As String = client.DeleteZag(gFirmaGUID, ZagID)
            client.Close()
            If Not String.IsNullOrWhiteSpace(res) Then WarningMessage(res)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classRMRevZag-DeleteZag", ex.ToString())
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
