' Holds one record's field values and its job schedule, and wraps the remote service calls that
' load, list and delete such records and build a template from one. Every remote method follows
' one pattern: create a client with the auto-login credentials and a resolved endpoint, call one
' operation, close it, and call Abort in Finally if Close was never reached. Load fills the
' instance from the first row of a returned table by matching property names, minus their first
' four characters, to column names. It then parses a pipe-delimited schedule from a second table
' into subSchedule. DodajDataRow and IzmjeniDataRow run the same name matching the other way,
' copying property values into a DataRow, and service errors are reported through
' GlobalServiceMessage instead of being thrown.
Imports System.Reflection

Public Class classSCHZag
    Implements IDisposable

    ''' <summary>
    ''' Property names carry a four-character prefix that the reflection code strips before matching
    ''' columns, so "P01_RMZ_ID" pairs with column RMZ_ID and "F13_PARTNERNAZIV" with PARTNERNAZIV;
    ''' renaming a property must keep that prefix length.
    ''' </summary>
    Public Property P01_RMZ_ID As Int32 = 0
    Public Property P02_RMZ_SKLADISTE As Int16 = 0
    Public Property F02_SKL_NAZIV As String = ""
    Public Property P08_RMZ_OBRJED As String = ""
    Public Property F08_OBRJEDNAZIV As String = ""
    Public Property P09_RMZ_VD As Int16 = 0
    Public Property P10_RMZ_PodVD As String = ""
    Public Property P12_RMZ_NAPOMENA As String = ""
    Public Property P13_RMZ_PARTNER As String = ""
    Public Property F13_PARTNERNAZIV As String = ""
    Public Property P14_RMZ_KONTOPAR As String = ""
    Public Property F14_KONTOPARNAZIV As String = ""
    Public Property P15_RMZ_PRIMALAC As String = ""
    Public Property F15_PRIMALACNAZIV As String = ""
    Public Property P16_RMZ_PRIMALACOPIS As String = ""
    Public Property P17_RMZ_DPODANI As Int32 = 0
    Public Property P19_RMZ_STATVRIJEDNOST As Decimal = 0
    Public Property P23_RMZ_PDVKNJIGA As Int16 = 0
    Public Property P24_RMZ_DOKPRATECI As String = ""
    ''' <summary>
    ''' Nothing here gives Date.MinValue, the value the property keeps when no matching column is
    ''' loaded.
    ''' </summary>
    Public Property P25_RMZ_DATDOKPRATECI As Date = Nothing
    Public Property P33_RMZ_POS_SIFRAOSIGURANJA As String = ""
    Public Property P36_RMZ_REAL_UGOVORID As Int32 = 0
    Public Property P40_RMZ_VALUTA As String = ""
    ''' <summary>
    ''' Nothing here gives Guid.Empty until Load assigns a value from the matching column.
    ''' </summary>
    Public Property P41_RMZ_USERID As Guid = Nothing
    Public Property P42_RMZ_ISPORUKA_NACIN As Int16 = 0
    Public Property P43_RMZ_ISPORUKA_STATUS As Int16 = 0
    ''' <summary>
    ''' Starts True, and Load assigns the column value as stored, without any converter helper.
    ''' </summary>
    Public Property P44_RMZ_ISPORUKA_BESPLATNA As Boolean = True
    Public Property P45_RMZ_ISPORUKA_BROJ As Int32 = 0
    Public Property F42_ISPORUKANACIN As String
    Public Property F43_ISPORUKASTATUS As String
    Public Property F44_P_TIPPARTNERA As String = ""
    Public Property P47_RMZ_VOZAC As String = ""
    Public Property P48_RMZ_NARUDZBA As String = ""
    Public Property P49_RMZ_DATNARUDZBE As Date
    Public Property P50_RMZ_AKTIVNO As Byte
    Public Property P51_RMZ_OPIS As String
    Public Property P52_RMZ_VRIJEME As Date
    Public Property P53_RMZ_POCETNI_DATUM As Date
    Public Property P54_RMZ_SCH_GUID As String

    ''' <summary>
    ''' Only records that disposal happened; the class holds no resources, so there is nothing to
    ''' release in either branch.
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

    ''' <summary>
    ''' Leaves every property at its initializer default and makes no service call.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Loads at construction time; in offline mode Load does nothing, so the instance keeps its
    ''' defaults.
    ''' </summary>
    Public Sub New(zagID As Integer)
        Load(zagID)
    End Sub

    ''' <summary>
    ''' Gets a DataSet from the service and maps table 0, row 0 onto the plain properties, then
    ''' table 1, row 0 onto COL_JOB_SCHEDULER; nothing is loaded when the mode is offline.
    ''' </summary>
    Private Sub Load(zagID As Integer)
        Dim dSet As New DataSet("Grid")
        Dim flagSaved As Boolean = False
        Dim identMsg As String = String.Empty
        ' Holds the first schedule field once parsing starts, so an error message written while
        ' the schedule is parsed includes it.
        Dim imeFje As String = ""

        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim c As New CloudRM4.CloudRM4Client
            c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            c.ClientCredentials.UserName.Password = gAutoLoginPassword
            c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))

            Try
                ' flagSaved becomes True only after Close succeeds; if the call or Close throws,
                ' Finally aborts the client instead.
                dSet = c.FaktureSch_LoadZag(gFirmaGUID, zagID)
                c.Close()
                flagSaved = True

                Dim kolona As String = String.Empty


                ' Both checks guard the Rows(0) reads below, so an empty result leaves every
                ' property at its current value.
                If dSet.Tables.Count > 0 Then
                    If dSet.Tables(0).Rows.Count > 0 Then
                        For Each p As PropertyInfo In Me.GetType().GetProperties()
                            ' Strips the four-character prefix; for COL_JOB_SCHEDULER this gives
                            ' "JOB_SCHEDULER", which the next test excludes because the second
                            ' pass handles it.
                            kolona = p.Name.Substring(4)
                            If kolona.ToLower <> "job_scheduler" Then
                                For Each dc As DataColumn In dSet.Tables(0).Columns
                                    ' Names are compared in lower case, so column "rmz_id" still
                                    ' matches property P01_RMZ_ID.
                                    If dc.ColumnName.ToLower = kolona.ToLower Then
                                        ' The column's type selects a converter helper for Int16,
                                        ' Int32, String, Date, Decimal and Guid; Boolean, Byte and
                                        ' every other type are assigned straight from the row, and
                                        ' each branch stops scanning columns once one has matched.
                                        Select Case dc.DataType

                                            Case GetType(Int16)
                                                p.SetValue(Me, NullToInt16(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                                Exit For
                                            Case GetType(Int32)
                                                p.SetValue(Me, NullToInt32(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                                Exit For
                                            Case GetType(String)
                                                p.SetValue(Me, NullToPrazno(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                                Exit For
                                            Case GetType(Date)
                                                p.SetValue(Me, NullToDatumPrazan(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                                Exit For
                                            Case GetType(Decimal)
                                                p.SetValue(Me, NullToNula(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                                Exit For
                                            Case GetType(Guid)
                                                p.SetValue(Me, NullToGuid(dSet.Tables(0).Rows(0)(dc.ColumnName)), Nothing)
                                                Exit For
                                            Case GetType(Boolean)
                                                p.SetValue(Me, dSet.Tables(0).Rows(0)(dc.ColumnName), Nothing)
                                                Exit For
                                            Case GetType(Byte)
                                                p.SetValue(Me, dSet.Tables(0).Rows(0)(dc.ColumnName), Nothing)
                                                Exit For
                                            Case Else
                                                p.SetValue(Me, dSet.Tables(0).Rows(0)(dc.ColumnName), Nothing)
                                                Exit For
                                        End Select
                                    End If
                                Next
                            End If
                        Next
                    End If
                    ' The schedule arrives in a separate second table, column job_sch, row 0.
                    If dSet.Tables.Count > 1 Then
                        For Each p As PropertyInfo In Me.GetType().GetProperties()
                            kolona = p.Name.Substring(4)
                            If kolona.ToLower = "job_scheduler" Then

                                Dim col_job_scheduler As New subSchedule
                                ' An empty job_sch leaves COL_JOB_SCHEDULER as Nothing instead of
                                ' an empty subSchedule.
                                If NullToPrazno(dSet.Tables(1).Rows(0)("job_sch").ToString) = "" Then
                                    p.SetValue(Me, Nothing, Nothing)
                                Else
                                    ' Expects twelve "|"-separated fields in the order of the
                                    ' subSchedule properties; for "1|4|1|8|2|0|1|a|b|c|d|e", field
                                    ' 0 gives P0_Enabled 1, fields 1 to 6 become integers and
                                    ' fields 7 to 11 stay text. A value with fewer fields or a
                                    ' non-numeric number field throws inside the Try.
                                    Dim arrstring() As String = dSet.Tables(1).Rows(0)("job_sch").ToString.Split("|"c)
                                    imeFje = arrstring(0)
                                    col_job_scheduler.P0_Enabled = CByte(arrstring(0))
                                    col_job_scheduler.P1_freq_type = CInt(arrstring(1))
                                    col_job_scheduler.P2_freq_interval = CInt(arrstring(2))
                                    col_job_scheduler.P3_freq_subday_type = CInt(arrstring(3))
                                    col_job_scheduler.P4_freq_subday_interval = CInt(arrstring(4))
                                    col_job_scheduler.P5_freq_relative_interval = CInt(arrstring(5))
                                    col_job_scheduler.P6_freq_recurrence_factor = CInt(arrstring(6))
                                    col_job_scheduler.P7_active_start_date = arrstring(7).ToString
                                    col_job_scheduler.P8_active_end_date = arrstring(8).ToString
                                    col_job_scheduler.P9_active_start_time = arrstring(9).ToString
                                    col_job_scheduler.P10_active_end_time = arrstring(10).ToString
                                    col_job_scheduler.P11_job_id = arrstring(11).ToString

                                    p.SetValue(Me, col_job_scheduler, Nothing)
                                End If

                            End If
                        Next

                    End If

                End If




            Catch ex As Exception
                ' Mapping or parsing errors end up here too, after the client is already closed,
                ' so Finally does not abort it in that case.
                GlobalServiceMessage("classSCH-FaktureSch_LoadZag", imeFje & vbNewLine & ex.ToString())
            Finally
                If flagSaved = False Then
                    c.Abort()
                End If
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Copies values from every property whose name starts with RMZ, P or F into the same-named
    ''' columns of dRow, and returns the same row. COL_JOB_SCHEDULER starts with C, so it is never
    ''' copied.
    ''' </summary>
    Friend Function DodajDataRow(TrenutnaInstanca As classSCHZag, dRow As DataRow) As DataRow
        Dim kolona As String = String.Empty
        Try

            For Each vlasnost As PropertyInfo In TrenutnaInstanca.GetType().GetProperties()
                kolona = vlasnost.Name.ToString()
                If kolona.StartsWith("RMZ") Or kolona.StartsWith("P") Or kolona.StartsWith("F") Then
                    kolona = vlasnost.Name.Substring(4)

                    For Each dc As DataColumn In dRow.Table.Columns
                        If dc.ColumnName.ToLower = kolona.ToLower Then
                            ' A property with no matching column is skipped, so the target table
                            ' only needs the columns it wants filled.
                            dRow.Item(kolona) = vlasnost.GetValue(TrenutnaInstanca, Nothing)
                            Exit For
                        End If
                    Next

                End If
            Next
        Catch exz As Exception
            ' The Try wraps the whole loop, so the first failing assignment shows the column name
            ' and message, and later properties are not copied.
            MsgBox(kolona & vbNewLine & exz.Message)
        End Try
        Return dRow
    End Function

    ''' <summary>
    ''' Uses the same prefix filter and name matching as DodajDataRow but has no Try, so a failing
    ''' assignment raises the exception to the caller; dRow is changed in place and the reference is
    ''' never replaced.
    ''' </summary>
    Friend Sub IzmjeniDataRow(TrenutnaInstanca As classSCHZag, ByRef dRow As DataRow)
        Dim kolona As String = String.Empty
        For Each vlasnost As PropertyInfo In TrenutnaInstanca.GetType().GetProperties()
            kolona = vlasnost.Name.ToString()
            If kolona.StartsWith("RMZ") Or kolona.StartsWith("P") Or kolona.StartsWith("F") Then
                kolona = vlasnost.Name.Substring(4)

                For Each dc As DataColumn In dRow.Table.Columns
                    If dc.ColumnName.ToLower = kolona.ToLower Then
                        dRow.Item(kolona) = vlasnost.GetValue(TrenutnaInstanca, Nothing)
                        Exit For
                    End If
                Next

            End If
        Next
    End Sub


    ''' <summary>
    ''' Calls PopulateTenderiZaRobno for the given date, partner and type on the CloudRM endpoint,
    ''' and returns its first table.
    ''' </summary>
    Friend Function PopulateTenderiZaFakturuKalkulaciju(naDan As Date, zaPartnera As String, Tip As Byte) As DataTable
        Dim dSet As New DataSet("zaTendere")
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim c As New CloudRM.CloudRMClient

            Dim flagSaved As Boolean = False

            c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            c.ClientCredentials.UserName.Password = gAutoLoginPassword
            c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Try
                dSet = c.PopulateTenderiZaRobno(gFirmaGUID, zaPartnera, naDan, Tip)
                c.Close()
                flagSaved = True
            Catch ex As Exception
                GlobalServiceMessage("classRM-PopulateTenderi", ex.ToString())
            Finally
                If flagSaved = False Then
                    c.Abort()
                End If
            End Try
        End If
        ' Offline, dSet is still the empty DataSet created above, so the result is Nothing; the
        ' IsNot Nothing test covers a service that returns Nothing.
        If dSet IsNot Nothing Then
            If dSet.Tables.Count > 0 Then
                Return dSet.Tables(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Lists records for one warehouse and search code, then fills the display columns for delivery
    ''' method and status in each row before returning the first table.
    ''' </summary>
    Friend Shared Function PopulateGridZagSch(iSklad As Int16, Sifra As String) As DataTable
        Dim dSet As New DataSet("Grid")
        Dim flagSaved As Boolean = False
        Dim identMsg As String = String.Empty
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim c As New CloudRM4.CloudRM4Client
            c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            c.ClientCredentials.UserName.Password = gAutoLoginPassword
            c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))
            Dim bytes() As Byte
            ' Passed to the service so that it can report whether the returned bytes are
            ' compressed; identMsg likewise receives a message from the service.
            Dim compressed As Boolean = False
            Try
                ' The warehouse is sent as text, so iSklad 5 becomes "5"; the zero arguments are
                ' fixed, and the current user's ID goes along with the call.
                bytes = c.PopulateGridSchZagByte(gFirmaGUID, 0, CStr(CInt(iSklad)), 0, 0, 0, GetUser.UserID(), Sifra, compressed, identMsg)
                c.Close()
                flagSaved = True

                ' A message from the service is shown as a warning and no rows are read, so dSet
                ' stays empty and the method returns Nothing.
                If Not String.IsNullOrEmpty(identMsg) Then
                    WarningMessage(identMsg)
                ElseIf bytes IsNot Nothing Then


                    Dim stream As New System.IO.MemoryStream(bytes)

                    ' Compressed payloads are rebuilt by UnZip_MS_HDD; plain payloads are XML read
                    ' straight from the stream.
                    If compressed Then
                        dSet = UnZip_MS_HDD(stream)
                    Else
                        dSet.ReadXml(stream)
                    End If
                    stream.Dispose()
                    For Each dRow As DataRow In dSet.Tables(0).Rows
                        ' Delivery method codes 0 and 1 get localized text from LR, and codes 2 to
                        ' 17 get fixed carrier names. Any other code leaves ISPORUKA_NACIN as it
                        ' came from the service.
                        Select Case dRow.Item("RMZ_ISPORUKA_NACIN")
                            Case 0
                                dRow.Item("ISPORUKA_NACIN") = LR(1150) 'navedeni način
                            Case 1
                                dRow.Item("ISPORUKA_NACIN") = LR(1151) 'partnera
                            Case 2
                                dRow.Item("ISPORUKA_NACIN") = "Lagermax"
                            Case 3
                                dRow.Item("ISPORUKA_NACIN") = "ExpressOne"
                            Case 4
                                dRow.Item("ISPORUKA_NACIN") = "CITY Express"
                            Case 5
                                dRow.Item("ISPORUKA_NACIN") = "EuroExpress"
                            Case 6
                                dRow.Item("ISPORUKA_NACIN") = "FEDEX"
                            Case 7
                                dRow.Item("ISPORUKA_NACIN") = "DHL International"
                            Case 8
                                dRow.Item("ISPORUKA_NACIN") = "In Time"
                            Case 9
                                dRow.Item("ISPORUKA_NACIN") = "EMS (BHP)"
                            Case 10
                                dRow.Item("ISPORUKA_NACIN") = "Pekar"
                            Case 11
                                dRow.Item("ISPORUKA_NACIN") = "A2B"
                            Case 12
                                dRow.Item("ISPORUKA_NACIN") = "TST"
                            Case 13
                                dRow.Item("ISPORUKA_NACIN") = "Intereuropa"
                            Case 14
                                dRow.Item("ISPORUKA_NACIN") = "X Express"
                            Case 15
                                dRow.Item("ISPORUKA_NACIN") = "BH Pošta"
                            Case 16
                                dRow.Item("ISPORUKA_NACIN") = "AKS"
                            Case 17
                                dRow.Item("ISPORUKA_NACIN") = "Orbico"

                        End Select
                        ' Status text is the code, a dot and a localized label, so code 2 gives
                        ' "2." followed by LR(1154); codes outside 0 to 4 leave ISPORUKA_STATUS
                        ' unchanged.
                        Select Case dRow.Item("RMZ_ISPORUKA_STATUS")
                            Case 0
                                dRow.Item("ISPORUKA_STATUS") = dRow.Item("RMZ_ISPORUKA_STATUS") & "." & LR(1152) 'spreman za otpremu
                            Case 1
                                dRow.Item("ISPORUKA_STATUS") = dRow.Item("RMZ_ISPORUKA_STATUS") & "." & LR(1153) 'otpremljen
                            Case 2
                                dRow.Item("ISPORUKA_STATUS") = dRow.Item("RMZ_ISPORUKA_STATUS") & "." & LR(1154) 'isporučen
                            Case 3
                                dRow.Item("ISPORUKA_STATUS") = dRow.Item("RMZ_ISPORUKA_STATUS") & "." & LR(2343) 'na čekanju
                            Case 4
                                dRow.Item("ISPORUKA_STATUS") = dRow.Item("RMZ_ISPORUKA_STATUS") & "." & LR(1155) 'otkazan
                        End Select
                    Next

                End If

            Catch ex As Exception
                GlobalServiceMessage("classRM-PopulateGridZagSch", ex.ToString())
            Finally
                If flagSaved = False Then
                    c.Abort()
                End If
            End Try

        End If


        ' Offline, or after a warning or a caught exception, dSet has no tables and Nothing is
        ' returned.
        If dSet.Tables.Count > 0 Then
            Return dSet.Tables(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the first table from FaktureSch_CboSifre for the current firm, or Nothing when
    ''' offline or when the call fails.
    ''' </summary>
    Friend Shared Function FaktureSch_CboSifre() As DataTable
        Dim dSet As New DataSet("Grid")

        Dim flagSaved As Boolean = False
        If gOnlineOffLine = OnlineOffLine.OnLine Then

            Dim c As New CloudRM4.CloudRM4Client
            c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            c.ClientCredentials.UserName.Password = gAutoLoginPassword
            c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM4"))

            Try
                dSet = c.FaktureSch_CboSifre(gFirmaGUID)
                c.Close()
                flagSaved = True

            Catch ex As Exception
                GlobalServiceMessage("classRM-FaktureSch_CboSifre", ex.ToString())
            Finally
                If flagSaved = False Then
                    c.Abort()
                End If
            End Try

        End If


        If dSet.Tables.Count > 0 Then
            Return dSet.Tables(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Unlike the other service methods, this runs without checking gOnlineOffLine and uses the
    ''' CloudRMSCH endpoint.
    ''' </summary>
    Friend Shared Sub DeleteSchZag(iID As Int32)
        Dim c As New CloudRMSCH.CloudRMSCHClient
        c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        c.ClientCredentials.UserName.Password = gAutoLoginPassword
        c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMSCH"))

        Dim rq As New CloudRMSCH.SCHBrisiZagReq
        Dim rsp As New CloudRMSCH.SCHBrisanjeOdgovor
        ' The response starts with an empty answer and zero deleted rows, but the service call
        ' replaces it.
        rsp.sOdgovor = ""
        rsp.brojObrisanih = 0
        Dim flagSaved As Boolean = False
        Try
            rq.FirmaID = gFirmaGUID
            rq.zagId = iID
            rsp = c.DeleteSchZag(rq)
            ' A non-empty answer from the service is shown as a warning before the client is
            ' closed; the deleted count is not used here.
            If Not String.IsNullOrEmpty(rsp.sOdgovor) Then
                WarningMessage(rsp.sOdgovor)
            End If
            c.Close()
            flagSaved = True

        Catch ex As Exception
            GlobalServiceMessage("classSchZag-DeleteSchZag", ex.ToString())
        Finally
            If flagSaved = False Then
                c.Abort()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Asks the CloudRMSCH service to build a template from record ZagID; nothing is returned, and
    ''' problems are only reported.
    ''' </summary>
    Friend Shared Sub NapraviFakturaTemplate(ZagID As Integer)
        Dim c As New CloudRMSCH.CloudRMSCHClient
        c.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        c.ClientCredentials.UserName.Password = gAutoLoginPassword
        c.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMSCH"))
        Dim flagSaved As Boolean = False
        Dim rq As New CloudRMSCH.NapraviFakturaTemplateRequest
        Dim rsp As New CloudRMSCH.NapraviFakturaTemplateResponse
        rq.FirmaID = gFirmaGUID
        rq.ZagID = ZagID

        Try
            rsp = c.NapraviFakturaTemplate(rq)

            c.Close()
            flagSaved = True


            ' A non-empty result string is treated as a message and reported under the source tag
            ' "classSCHZag-NapraviFakturaTemplate", the same tag used for exceptions below.
            If rsp.NapraviFakturaTemplateResult <> "" Then
                GlobalServiceMessage("classSCHZag-" & System.Reflection.MethodBase.GetCurrentMethod.Name, rsp.NapraviFakturaTemplateResult)
            End If

        Catch ex As Exception
            GlobalServiceMessage("classSCHZag-" & System.Reflection.MethodBase.GetCurrentMethod.Name, ex.ToString())
        Finally
            If flagSaved = False Then
                c.Abort()
            End If
        End Try
    End Sub

#Region "chemical_Sheduler"
    ''' <summary>
    ''' Receives the twelve pipe-separated job_sch fields in property order, P0 to P11, as Load
    ''' parses them.
    ''' </summary>
    Public Class subSchedule

        ''' <summary>
        ''' Filled from field 0 through CByte, so that field must be numeric and within the Byte
        ''' range.
        ''' </summary>
        Public Property P0_Enabled As Byte
        ''' <summary>
        '''  interval in sql 1 = svakih 1 minuta, 60 = svakih sat vremena, 1440 = svakih 24 sata
        ''' </summary>
        ''' <remarks></remarks>
        Public Property P1_freq_type As Int32
        ''' <summary>
        ''' Filled from field 2 through CInt.
        ''' </summary>
        Public Property P2_freq_interval As Int32
        ''' <summary>
        ''' 1 = Once
        ''' 2= Seconds, 4= Minutes, 8= Hours 
        ''' </summary>
        ''' <remarks></remarks>
        Public Property P3_freq_subday_type As Int32
        ''' <summary>
        ''' broj sec min ili sati
        ''' </summary>
        ''' <remarks></remarks>
        Public Property P4_freq_subday_interval As Int32
        ''' <summary>
        ''' Fields 5 and 6 are converted through CInt like the other numeric fields.
        ''' </summary>
        Public Property P5_freq_relative_interval As Int32
        Public Property P6_freq_recurrence_factor As Int32

        ''' <summary>
        ''' Fields 7 to 10 are kept as the raw text from job_sch, without any date or time parsing.
        ''' </summary>
        Public Property P7_active_start_date As String
        Public Property P8_active_end_date As String
        Public Property P9_active_start_time As String
        Public Property P10_active_end_time As String


        ''' <summary>
        ''' job id
        ''' </summary>
        ''' <remarks></remarks>
        Public Property P11_job_id As String

    End Class
#End Region

    ''' <summary>
    ''' Load skips this property in its first pass because its stripped name is "JOB_SCHEDULER"; it
    ''' is Nothing when job_sch is empty, and DodajDataRow never copies it because the name starts
    ''' with C.
    ''' </summary>
    Public Property COL_JOB_SCHEDULER() As subSchedule
#Region "IDisposable Support"
    ''' <summary>
    ''' Set by Dispose(disposing) so that repeated Dispose calls do nothing further.
    ''' </summary>
    Private disposedValue As Boolean ' To detect redundant calls
#End Region
End Class
